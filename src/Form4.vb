Public Class Form4

    ' The file's name, put after the Documents folder, e.g. "\Winkeyfinder-Encrypted.txt"
    Public fileName As String

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = Form1.centerForm(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Encrypt and Save: the text is protected for the current user, so no key is kept in the code,
        ' and an older file is replaced.
        Dim data As Byte() = System.Text.Encoding.UTF8.GetBytes(TextBox1.Text)
        My.Computer.FileSystem.WriteAllBytes(My.Computer.FileSystem.SpecialDirectories.MyDocuments & fileName, ProtectedData.Protect(data, Nothing, DataProtectionScope.CurrentUser), False)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Decrypt the file back into the text box
        Dim path As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & fileName
        If Not My.Computer.FileSystem.FileExists(path) Then
            TextBox1.Text = "File not found: " & path
            Return
        End If
        Dim data As Byte() = ProtectedData.Unprotect(My.Computer.FileSystem.ReadAllBytes(path), Nothing, DataProtectionScope.CurrentUser)
        TextBox1.ForeColor = Color.Black
        TextBox1.Text = System.Text.Encoding.UTF8.GetString(data)
    End Sub

End Class
