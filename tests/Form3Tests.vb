Imports WinKeyFinder

Public Class Form3Tests

    <Fact>
    Public Sub UpdateWritesOwnerAndOrganisation()
        ' Form3 reaches Form1 through its default instance, so this is the instance whose fields
        ' and labels change.
        Dim main As Form1 = Global.WinKeyFinder.My.MyProject.Forms.Form1
        Try
            ' Creating the key gives Button1 a CurrentVersion key it can open for writing.
            Registry.LocalMachine.CreateSubKey(CurrentVersion).SetValue("RegisteredOwner", "Old Owner")
            Using form As New Form3()
                form.Show()
                form.TextBox1.Text = "New Owner"
                form.TextBox2.Text = "New Org"
                form.Button1.PerformClick()
            End Using

            Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey(CurrentVersion)
            Assert.Equal("New Owner", key.GetValue("RegisteredOwner"))
            Assert.Equal("New Org", key.GetValue("RegisteredOrganization"))
            ' The default Form1's two fields and its two labels must all carry the new text.
            Assert.Equal({"New Owner", "New Org", "New Owner", "New Org"}, {main._registeredOwnerValue, main._registeredOrgValue, main.Label13.Text, main.Label15.Text})
        Finally
            DeleteKey(CurrentVersion)
        End Try
    End Sub

    <Fact>
    Public Sub FailedWriteLeavesForm1AsItWas()
        Dim main As Form1 = Global.WinKeyFinder.My.MyProject.Forms.Form1
        main._registeredOwnerValue = "Owner"
        ' No CurrentVersion key to write into
        DeleteKey(CurrentVersion)
        Using form As New Form3()
            form.Show()
            form.TextBox1.Text = "New Owner"
            form.Button1.PerformClick()
            Assert.StartsWith("Could not update the registry", form.Label1.Text)
        End Using
        ' The field is unchanged because the Return comes before the copy into Form1.
        Assert.Equal("Owner", main._registeredOwnerValue)
    End Sub

End Class
