''' <summary>
''' Edits the registered owner and organisation, starting from the values Form1 has cached. Button1
''' writes both values to CurrentVersion under LocalMachine. Only if that works does it copy them
''' into Form1's fields and Labels 13 and 15, then close. Any exception puts its message in Label1
''' and leaves Form1 as it was.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = Form1.centerForm(Me)
        TextBox1.Text = Form1._registeredOwnerValue
        TextBox2.Text = Form1._registeredOrgValue
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Write both values first; Form1 only takes them once the registry holds them.
        Try
            Dim regKey As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, Form1.ViewReg).OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion", True)
            regKey.SetValue("RegisteredOwner", TextBox1.Text)
            regKey.SetValue("RegisteredOrganization", TextBox2.Text)
            regKey.Close()
        Catch ex As Exception
            Label1.Text = "Could not update the registry: " & ex.Message
            ' Returning keeps this form open with the error showing.
            Return
        End Try

        Form1._registeredOwnerValue = TextBox1.Text
        Form1._registeredOrgValue = TextBox2.Text
        Form1.Label13.Text = TextBox1.Text
        Form1.Label15.Text = TextBox2.Text
        Me.Close()
    End Sub

End Class
