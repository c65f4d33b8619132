Imports WinKeyFinder

Public Class Form4Tests

    ''' <summary>
    ''' The text holds a product key so the test can check that the saved file doesn't contain it in
    ''' plain form.
    ''' </summary>
    Private Const Text As String = "Windows OS: Unix" & vbCrLf & "Product Key: QWXBG-9RBY2-MCG7P-KT6GW-XP4VP"

    <Fact>
    Public Sub EncryptAndSaveThenDecryptGivesTheTextBack()
        ' A GUID keeps the name unique in the real Documents folder. The leading backslash matches
        ' how Form4 joins fileName to that folder.
        Dim fileName As String = "\WinKeyFinder-Test-" & Guid.NewGuid().ToString() & ".txt"
        Dim path As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & fileName
        Try
            Using form As New Form4()
                form.Show()
                form.fileName = fileName
                form.TextBox1.Text = Text
                form.Button1.PerformClick()
            End Using
            ' Reading the raw bytes as UTF-8 shows the key isn't stored as readable text.
            Assert.DoesNotContain("QWXBG", System.Text.Encoding.UTF8.GetString(IO.File.ReadAllBytes(path)))

            Using form As New Form4()
                form.Show()
                form.fileName = fileName
                ' Placeholder text proves that Button2 replaced the box's contents.
                form.TextBox1.Text = "Please Make sure ..."
                form.Button2.PerformClick()
                Assert.Equal(Text, form.TextBox1.Text)
            End Using
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub DecryptWithNoFileSaysSo()
        Using form As New Form4()
            form.Show()
            ' A fresh GUID name makes sure no such file exists.
            form.fileName = "\WinKeyFinder-Missing-" & Guid.NewGuid().ToString() & ".txt"
            form.Button2.PerformClick()
            Assert.StartsWith("File not found", form.TextBox1.Text)
        End Using
    End Sub

End Class
