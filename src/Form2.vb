''' <summary>
''' Shows the product keys of Office installs found under a LocalMachine registry path, in a window
''' labelled with the machine name. The constructor walks each version subkey of query, then each
''' product under that version's Registration key. It decodes every binary DigitalProductId with
''' Form1.KeyDecoder.WInnKeyFinder and adds one "ProductName: key" line per product. Label20 hands
''' the text to Form4 so it can be saved encrypted.
''' </summary>
Public Class Form2

    ' Lists every Office product under LocalMachine\query that holds a DigitalProductId, with its key.
    Public Sub New(ByVal query As String, ByVal machineName As String)
        InitializeComponent()
        Label1.Text = "Machine: " & machineName

        Dim info As String = ""
        ' Form1.ViewReg chooses the registry view. If the query key is missing, info stays empty
        ' and the fallback message is shown.
        Dim officeKey As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, Form1.ViewReg).OpenSubKey(query, False)
        If officeKey IsNot Nothing Then
            ' Each version, such as 11.0 or 14.0, keeps its products under Registration
            For Each version As String In officeKey.GetSubKeyNames()
                Dim registration As RegistryKey = officeKey.OpenSubKey(version & "\Registration", False)
                If registration IsNot Nothing Then
                    For Each product As String In registration.GetSubKeyNames()
                        Dim productKey As RegistryKey = registration.OpenSubKey(product, False)
                        ' TryCast gives Nothing when the value is missing or isn't binary, so that
                        ' product is skipped.
                        Dim DigitalId As Byte() = TryCast(productKey.GetValue("DigitalProductId"), Byte())
                        If DigitalId IsNot Nothing Then
                            info &= CStr(productKey.GetValue("ProductName")) & ": " & Form1.KeyDecoder.WInnKeyFinder(DigitalId) & vbCrLf
                        End If
                    Next
                End If
            Next
        End If
        ' Info stays empty when no product has a binary id, as when 14.0 holds only a Common
        ' subkey.
        If info = "" Then
            info = "No MS Office product key was found on this machine."
        End If
        TextBox1.Text = info
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = Form1.centerForm(Me)
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        ' Options > Decrypt MS Office Info reads this file back
        Form4.TextBox1.Text = TextBox1.Text
        Form4.fileName = "\MSOfficeKey-Encrypted.txt"
        Form4.TextBox1.ForeColor = Color.Black
        Form4.ShowDialog()
    End Sub

End Class
