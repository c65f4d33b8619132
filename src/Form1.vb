' Shows this machine's Windows product key and related registry details on one form, and switches
' the same labels between a product-key view and a system-information view. On load, the nested
' decoder reads the DigitalProductId bytes under the HKLM Windows NT CurrentVersion key and turns
' them into a dashed key. Load also reads the product id, service pack, owner, organisation and
' first CPU name, and caches them in public fields. After the System Info button overwrites the
' labels, the product-key button and menu item restore them from those fields. Other handlers save
' label text to a file, copy the key, or open Form2, Form3 and Form4 as dialogs.
Imports System
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Runtime.InteropServices.Marshal
Imports System.IO
Imports Microsoft.Win32

Public Class Form1

    Public Class KeyDecoder
        ''' <summary>
        ''' Load passes Windows as the argument when fetching the id.
        ''' </summary>
        Enum Key
            Windows
            Office10
            Office11
        End Enum

        ''' <summary>
        ''' Returns the raw DigitalProductId bytes, or Nothing when the subkey cannot be opened. The
        ''' view follows the OS bitness, so on 64-bit Windows a 32-bit process reads the native
        ''' 64-bit view.
        ''' </summary>
        Public Shared Function GetRegistryDigitalProductId(ByVal GetKey As Key) As Byte()
            Dim DigitalId As Byte() = Nothing
            Dim WinNTRegistryKey As RegistryKey = Nothing
            Dim regkey As RegistryKey = Nothing

            If Environment.Is64BitOperatingSystem Then
                regkey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64)
                WinNTRegistryKey = regkey.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion", False)
            Else
                regkey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry32)
                WinNTRegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion", False)
            End If

            If WinNTRegistryKey IsNot Nothing Then
                ' TryCast yields Nothing instead of throwing when the value is absent or is not
                ' binary, and Load then shows "Not Found".
                DigitalId = TryCast(WinNTRegistryKey.GetValue("DigitalProductId"), Byte())
                WinNTRegistryKey.Close()
            End If
            ' The base key is closed whether or not the subkey opened.
            regkey.Close()
            Return DigitalId
        End Function


        ''' <summary>
        ''' Reads bytes 52 to 66 of DigitalId as one little-endian base-24 number and returns a
        ''' 29-character key made of five groups of five, joined by dashes. DigitalId must be
        ''' non-null and hold at least 68 bytes, because the copy below reads up to index 67.
        ''' Windows 8 and later mark their ids with bit 3 of byte 66; their key holds an "N".
        ''' </summary>
        Public Shared Function WInnKeyFinder(ByVal DigitalId As Byte()) As String

            Dim i, index, value, keyStartIndex, keyEndIndex As Integer
            ' The alphabet for base 24: a remainder r from 0 to 23 becomes Chars(r).
            Dim Chars As Char() = {"B"c, "C"c, "D"c, "F"c, "G"c, "H"c, "J"c, "K"c, "M"c, "P"c, "Q"c, "R"c, "T"c, "V"c, "W"c, "X"c, "Y"c, "2"c, "3"c, "4"c, "6"c, "7"c, "8"c, "9"c}
            ' Indices 0 to 28 hold 25 key characters plus 4 dashes.
            Dim sKeyOutput(28) As Char
            Dim List As New ArrayList

            keyStartIndex = 52
            keyEndIndex = keyStartIndex + 15
            ' Copies 16 bytes, DigitalId(52) to DigitalId(67). The division uses only List(0) to
            ' List(14), and List(14) is DigitalId(66), the most significant byte.
            For i = keyStartIndex To keyEndIndex
                List.Add(DigitalId(i))
            Next
            ' The Windows 8 flag is not part of the number, so it is cleared before the division.
            Dim isWin8 As Boolean = (DigitalId(66) And 8) <> 0
            ' &HF7 is 11110111, so only bit 3 of the top byte is cleared. Both operands are Byte,
            ' so the result stays a Byte.
            List(14) = CByte(List(14)) And CByte(&HF7)

            ' Fills the key from right to left. Positions where (i + 1) Mod 6 = 0 (5, 11, 17 and
            ' 23) get dashes, for example i = 23 since 24 Mod 6 = 0. Every other position gets one
            ' base-24 digit.
            i = 28
            While i >= 0
                If (i + 1) Mod 6 = 0 Then
                    sKeyOutput(i) = "-"c
                    i -= 1
                Else
                    ' Each pass is one long division of the 15-byte number by 24, starting at the
                    ' top byte. The quotient replaces the number in List for the next digit, and
                    ' the final remainder is the digit.
                    value = 0
                    index = 14
                    While index >= 0
                        ' The carried remainder is below 24, so value stays under 24 * 256 = 6144
                        ' and each quotient fits a Byte. Example: carry 2 and byte 10 give 522,
                        ' quotient 21 and remainder 18.
                        value = (value << 8) Or CByte(List(index))
                        List(index) = CByte((value \ 24))
                        value = value Mod 24
                        ' This runs on every pass, but only the last remainder, after index 0,
                        ' stays in sKeyOutput(i).
                        sKeyOutput(i) = Chars(value)
                        index -= 1
                    End While
                    i -= 1
                End If
            End While

            ' With the flag, the first digit (value, the last remainder) is where the "N" goes
            ' among the other 24, which are then grouped by five again.
            If isWin8 Then
                ' Removing the dashes leaves 25 characters and dropping the first leaves 24.
                ' Inserting "N" at value (0 to 23) brings it back to 25. The dashes go in from the
                ' right (20, 15, 10, 5) so that each insert leaves the earlier positions
                ' unchanged. Example: value 3 puts "N" after the third character.
                Return New String(sKeyOutput).Replace("-", "").Substring(1).Insert(value, "N").Insert(20, "-").Insert(15, "-").Insert(10, "-").Insert(5, "-")
            End If
            Return New String(sKeyOutput)
        End Function



    End Class

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        ' Open the About Box window
        frmAbout.ShowDialog()
    End Sub

    ' a New function to center a window on the screen
    Public Function centerForm(ByVal Form_to_Center As Form) As Point
        ' This function centers a form on the screen
        ' Pass it any window and it will
        '  return a point with the coordinates to
        '  set the window to
        Dim p As Point

        ' The point centres Form_to_Center over this form's bounds. Division is floating-point and
        ' CInt rounds. Example: Left 100, Width 800 and a child Width of 400 give X = 100 + 200 =
        ' 300.
        p.X = CInt(Me.Left + (Me.Width - Form_to_Center.Width) / 2)
        p.Y = CInt(Me.Top + (Me.Height - Form_to_Center.Height) / 2)

        Return p
    End Function

    Dim Regread1 As Microsoft.Win32.RegistryKey = Nothing
    Dim Regread2 As Microsoft.Win32.RegistryKey = Nothing
    Dim reg123 As Microsoft.Win32.RegistryKey = Nothing
    Dim reg1 As Microsoft.Win32.RegistryKey = Nothing
    Dim reg2 As Microsoft.Win32.RegistryKey = Nothing
    ''' <summary>
    ''' Set in Load from Is64BitOperatingSystem and used to open the base key there.
    ''' </summary>
    Public ViewReg As RegistryView    '"Win32 or Win64"
    ''' <summary>
    ''' These fields are filled once in Load and read back by Button1_Click_1 to restore the
    ''' product-key view.
    ''' </summary>
    Public _productKeyValue As String
    Public _productIdValue As String
    Public _servicePackValue As String
    Public _registeredOwnerValue As String
    Public _registeredOrgValue As String
    Public _osPlatformValue As String
    Public _cpuName As String
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MenuStrip1.BackColor = Color.Gainsboro
        MenuStrip1.ForeColor = Color.Black
        GroupBox1.Text = "Windows Product Key Info."
        GroupBox1.ForeColor = Color.Black
        Label2.Text = My.Computer.Info.OSFullName
        Label3.Text = "Product Key"


        ' On any other platform nothing is read, and the labels keep their designer text.
        Select Case Environment.OSVersion.Platform
            ' Win32Windows is the Windows 9x platform family, which keeps its product values under
            ' Windows\CurrentVersion.
            Case PlatformID.Win32Windows
                reg123 = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry32)
                reg123.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion", False)
                Label2.Text = CStr(reg123.GetValue("ProductName"))
                Label4.Text = CStr(reg123.GetValue("ProductKey"))
            Case PlatformID.Win32NT

                ' With no DigitalProductId there is no key to decode.
                Dim DigitalId As Byte() = KeyDecoder.GetRegistryDigitalProductId(KeyDecoder.Key.Windows)
                Dim WindowsProductKey As String = If(DigitalId Is Nothing, "Not Found", KeyDecoder.WInnKeyFinder(DigitalId))
                Label4.Text = WindowsProductKey : _productKeyValue = Label4.Text
                ' Label6 and _osPlatformValue get the same text so that Button1_Click_1 can put it
                ' back later.
                If (Environment.Is64BitOperatingSystem) Then
                    Label6.Text = "64 Bit"
                    _osPlatformValue = "64 Bit"
                    ViewReg = RegistryView.Registry64
                Else
                    Label6.Text = "32 Bit"
                    _osPlatformValue = "32 Bit"
                    ViewReg = RegistryView.Registry32
                End If

                ' If any step throws, the empty catch drops the error and every label and field
                ' after that step keeps its earlier value. For example, a missing subkey returns
                ' Nothing and the next GetValue then throws.
                Try
                    Regread1 = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, ViewReg)
                    Regread2 = Regread1.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion", False)
                    Label8.Text = CStr(Regread2.GetValue("ProductId"))

                    ' CStr(Nothing) gives "", so a missing CSDVersion value shows as "Not
                    ' Installed".
                    Label11.Text = CStr(Regread2.GetValue("CSDVersion"))
                    If Label11.Text = "" Then
                        Label11.Text = "Not Installed"
                    End If
                    Label13.Text = CStr(Regread2.GetValue("RegisteredOwner"))
                    Label15.Text = CStr(Regread2.GetValue("RegisteredOrganization"))
                    Regread2.Close()

                    ' The fields are copied after the labels get their defaults, so the cached
                    ' service pack also holds "Not Installed".
                    _productIdValue = Label8.Text
                    _servicePackValue = Label11.Text
                    _registeredOwnerValue = Label13.Text
                    _registeredOrgValue = Label15.Text
                    Label17.Text = System.Environment.UserDomainName


                    ' The CPU key is opened from Regread1 before Regread1 is closed, and only
                    ' processor 0 is read.
                    reg2 = Regread1.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0", False)
                    Regread1.Close()

                    ' A missing ProcessorNameString makes ToString throw, which is caught below
                    ' and leaves _cpuName Nothing. System Info then shows an empty CPU label.
                    _cpuName = reg2.GetValue("ProcessorNameString").ToString.Trim
                    reg2.Close()

                Catch ex As Exception
                End Try
        End Select


        ' The form cannot be maximised.
        Me.MaximizeBox = False
    End Sub

    ''' <summary>
    ''' This has no Handles clause and nothing calls it; Button1 and the Windows CD Key menu item
    ''' run Button1_Click_1, which also puts the captions back after System Info.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupBox1.Text = "Windows Product Key Info."

        Label3.Text = "Product Key"

        Label4.Text = _productKeyValue
        GroupBox1.ForeColor = Color.DarkCyan
        Label9.Visible = True
        Label8.Text = _productIdValue

        Label11.Text = _servicePackValue

        Label13.Text = _registeredOwnerValue
        Label15.Text = _registeredOrgValue


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        GroupBox1.Text = "System Information"

        GroupBox1.ForeColor = Color.Brown

        Label2.Text = My.Computer.Info.OSFullName

        Label3.Text = "OS Version"
        Label4.Text = My.Computer.Info.OSVersion

        Label6.Text = My.Computer.Info.OSPlatform

        Label8.Text = System.Environment.MachineName
        Label11.Text = CStr(System.Environment.ProcessorCount)
        Label13.Text = My.Computer.Info.InstalledUICulture.ToString


    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            TextBox1.Text = My.Computer.Name
            ' Loading form
            Dim _query = "SOFTWARE\Microsoft\Office"
            Dim form2 As New Form2(_query, TextBox1.Text)
            form2.ShowDialog()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub FAQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAQToolStripMenuItem.Click
        Dim url As String = "http://www.keyinfo.example/faqs/"
        System.Diagnostics.Process.Start(url)
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        'save data

        Try
            Dim saveFileDialog As New SaveFileDialog()
            ' Only the label pairs 1 to 8 are joined, so owner, organisation and the rest are not
            ' saved. The text follows whichever view is on screen.
            Dim str As String = Label1.Text & ": " & Label2.Text & vbCr & vbLf & Label3.Text & ": " & Label4.Text & vbCr & vbLf & vbCr & vbLf & Label5.Text & ": " & Label6.Text & vbCr & vbLf & Label7.Text & ": " & Label8.Text
            saveFileDialog.Filter = "TXT Files (*.txt*)|*.txt"
            If saveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' OverwritePrompt is True by default, so an existing file is deleted first.
                ' Because of that, the append below writes a new file rather than adding to the
                ' old one.
                If saveFileDialog.OverwritePrompt Then
                    If My.Computer.FileSystem.FileExists(saveFileDialog.FileName) Then
                        My.Computer.FileSystem.DeleteFile(saveFileDialog.FileName)
                    End If
                End If
                My.Computer.FileSystem.WriteAllText(saveFileDialog.FileName, str, True)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub MSOfficeCDKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSOfficeCDKeyToolStripMenuItem.Click
        Try
            TextBox1.Text = My.Computer.Name
            ' Loading form
            Dim _query = "SOFTWARE\Microsoft\Office"
            Dim form2 As New Form2(_query, TextBox1.Text)
            form2.ShowDialog()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://forums.keyinfo.example/misc.php?do=donate")


    End Sub

    Private Sub SystemInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemInfoToolStripMenuItem.Click
        Try
            Dim saveFileDialog As New SaveFileDialog()
            ' The same first four label pairs as Label9_Click, taken from whichever view is
            ' showing.
            Dim str As String = Label1.Text & ": " & Label2.Text & vbCr & vbLf & Label3.Text & ": " & Label4.Text & vbCr & vbLf & vbCr & vbLf & Label5.Text & ": " & Label6.Text & vbCr & vbLf & Label7.Text & ": " & Label8.Text
            saveFileDialog.Filter = "TXT Files (*.txt*)|*.txt"
            If saveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' append False: a file chosen to be overwritten is replaced, not added to.
                My.Computer.FileSystem.WriteAllText(saveFileDialog.FileName, str, False)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switches to the system view by reusing the product-key labels with new captions. The copy
    ''' and update buttons are hidden, because Label4 no longer holds the key.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button5.Visible = False
        UpdateInfo.Visible = False
        GroupBox1.Text = "System Information"

        GroupBox1.ForeColor = Color.Brown

        Label10.Text = "CPU"
        Label12.Text = "No. of Cores "

        Label2.Text = My.Computer.Info.OSFullName

        Label3.Text = "OS Version"
        Label4.Text = My.Computer.Info.OSVersion
        Label7.Text = "System Owner"

        Label14.Text = "System Language"
        Label15.Text = My.Computer.Info.InstalledUICulture.ToString

        Label6.Text = My.Computer.Info.OSPlatform
        Label8.Text = System.Environment.MachineName
        ' Comes from Load rather than a fresh read, so it is empty if the CPU lookup failed there.
        Label11.Text = _cpuName
        Label13.Text = CStr(System.Environment.ProcessorCount)

        Label16.Text = "Usable Memory (RAM)"
        ' TotalPhysicalMemory is in bytes, and 1073741824 is 2^30, so the label shows GiB to two
        ' places. Example: 8589934592 bytes shows "8 GB".
        Label17.Text = String.Format("{0} GB", Math.Round((My.Computer.Info.TotalPhysicalMemory / 1073741824), 2))


    End Sub

    ''' <summary>
    ''' Restores every caption and value that System Info overwrote, using the fields cached in
    ''' Load.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        UpdateInfo.Visible = True
        GroupBox1.Text = "Windows Product Key Info."

        Label3.Text = "Product Key"
        Label7.Text = "Product ID"
        Label10.Text = "Service Pack"
        Label12.Text = "Registered Owner"
        Label14.Text = "Reg. Organisation"

        ' _osPlatformValue holds the "32 Bit" or "64 Bit" text set in Load, because System Info
        ' writes over Label6.
        Label6.Text = _osPlatformValue

        Button5.Visible = True
        Label4.Text = _productKeyValue
        GroupBox1.ForeColor = Color.DarkCyan
        Label9.Visible = True
        Label20.Visible = True

        Label8.Text = _productIdValue

        Label11.Text = _servicePackValue

        Label13.Text = _registeredOwnerValue
        Label15.Text = _registeredOrgValue

        ' The domain name is read again here, not cached, because System Info reuses Label17 for
        ' memory.
        Label17.Text = System.Environment.UserDomainName
        Label16.Text = "Domain name"
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            TextBox1.Text = My.Computer.Name
            ' Loading form
            Dim _query = "SOFTWARE\Microsoft\Office"
            ' The dialog receives the Office registry path and this computer's name, also shown in
            ' TextBox1. Any exception is dropped without a message.
            Dim form2 As New Form2(_query, TextBox1.Text)
            form2.ShowDialog()

        Catch ex As Exception
        End Try
    End Sub


    Private Sub WindowsCDKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsCDKeyToolStripMenuItem.Click
        ' Runs the same steps as Button1, so the menu item and the button give the same view.
        Button1_Click_1(sender, e)
        UpdateInfo.Visible = True
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        ' File save function

        Form4.TextBox1.Text = Label1.Text & ": " & Label2.Text & vbCr & vbLf & Label3.Text & ": " & Label4.Text & vbCr & vbLf & vbCr & vbLf & Label5.Text & ": " & Label6.Text & vbCr & vbLf & Label7.Text & ": " & Label8.Text
        ' These set the text and file name on the default Form4 instance before it opens modally.
        ' The two decrypt menu items set the same members with red warning text instead.
        Form4.fileName = "\Winkeyfinder-Encrypted.txt"
        Form4.TextBox1.ForeColor = Color.Black
        Form4.ShowDialog()

    End Sub

    Private Sub DecryptWindowsInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptWindowsInfoToolStripMenuItem.Click
        'File Decrypt
        Form4.TextBox1.ForeColor = Color.Red
        ' The file name passed here matches the one the encrypt path above sets.
        Form4.TextBox1.Text = "Please Make sure that File name Winkeyfinder-Encrypted.txt is present in Documents folder in order for Decryption" & vbCrLf & vbCrLf & "To Proceed Click below Decrypt button"
        Form4.fileName = "\Winkeyfinder-Encrypted.txt"
        Form4.ShowDialog()

    End Sub

    Private Sub DecryptMSOfficeInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptMSOfficeInfoToolStripMenuItem.Click

        Form4.TextBox1.ForeColor = Color.Red
        Form4.TextBox1.Text = "Please Make sure that File name MSOfficeKey-Encrypted.txt is present in Documents folder in order for Decryption" & vbCrLf & vbCrLf & "To Proceed Click below Decrypt button"
        ' Same as the Windows decrypt item, but with the Office file name.
        Form4.fileName = "\MSOfficeKey-Encrypted.txt"
        Form4.ShowDialog()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Clipboard.Clear()
        ' Copies whatever Label4 shows. Button5 is visible only in the product-key view, where
        ' Label4 holds the key.
        Clipboard.SetText(Label4.Text)

    End Sub

    Private Sub UpdateInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateInfo.Click

        ' A new Form3 is created on each click and shown modally.
        Dim form3 As New Form3()
        form3.ShowDialog()

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Opens a web page in the default browser.
        System.Diagnostics.Process.Start("http://forums.keyinfo.example/misc.php?do=donate")
    End Sub

    Private Sub EncryptDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncryptDataToolStripMenuItem.Click

    End Sub
End Class
