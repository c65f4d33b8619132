Imports WinKeyFinder

Public Class Form1Tests

    <Fact>
    Public Sub SystemInfoThenWindowsInfoPutsTheKeyViewBack()
        Using form As New Form1()
            form.Show()
            ' The values that Form1_Load caches on Windows
            form.keystore = "QWXBG-9RBY2-MCG7P-KT6GW-XP4VP"
            form.tmphold1 = "64 Bit"
            form._productIdValue = "00330-80000-00000-AA123"
            form._servicePackValue = "Not Installed"
            form._registeredOwnerValue = "Owner"
            form._registeredOrgValue = "Org"
            form._cpuName = "Test CPU @ 2.00GHz"

            form.Button3.PerformClick()
            Assert.Equal("System Information", form.GroupBox1.Text)
            Assert.Equal(My.Computer.Info.OSVersion, form.Label4.Text)
            Assert.Equal(Environment.MachineName, form.Label8.Text)
            Assert.Equal("Test CPU @ 2.00GHz", form.Label11.Text)
            Assert.Equal(CStr(Environment.ProcessorCount), form.Label13.Text)
            Assert.Matches("^[0-9.,]+ GB$", form.Label17.Text)
            Assert.False(form.UpdateInfo.Visible)

            form.Button1.PerformClick()
            Assert.Equal(
                {"Product Key", "QWXBG-9RBY2-MCG7P-KT6GW-XP4VP", "64 Bit", "Product ID", "00330-80000-00000-AA123",
                 "Service Pack", "Not Installed", "Registered Owner", "Owner", "Reg. Organisation", "Org", "Domain name"},
                {form.Label3.Text, form.Label4.Text, form.Label6.Text, form.Label7.Text, form.Label8.Text,
                 form.Label10.Text, form.Label11.Text, form.Label12.Text, form.Label13.Text, form.Label14.Text, form.Label15.Text, form.Label16.Text})
            Assert.True(form.UpdateInfo.Visible)
        End Using
    End Sub

End Class
