Imports WinKeyFinder

''' <summary>
''' Each test drives a shown Form1 through its buttons and menu items. The values Form1_Load would
''' cache are set by hand, so the Windows view shows known text.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub SystemInfoThenWindowsInfoPutsTheKeyViewBack()
        Using form As New Form1()
            form.Show()
            ' The values that Form1_Load caches on Windows
            form._productKeyValue = "QWXBG-9RBY2-MCG7P-KT6GW-XP4VP"
            form._osPlatformValue = "64 Bit"
            form._productIdValue = "00330-80000-00000-AA123"
            form._servicePackValue = "Not Installed"
            form._registeredOwnerValue = "Owner"
            form._registeredOrgValue = "Org"
            form._cpuName = "Test CPU @ 2.00GHz"

            ' Windows Info, then Home > Windows CD Key, each after System Info
            For Each windowsInfo As Action In New Action() {AddressOf form.Button1.PerformClick, AddressOf form.WindowsCDKeyToolStripMenuItem.PerformClick}
                ' Button3 reuses the same labels for System Info. The asserts check live machine
                ' values, such as a memory size like "15.6 GB" in Label17, and that UpdateInfo is
                ' hidden.
                form.Button3.PerformClick()
                Assert.Equal("System Information", form.GroupBox1.Text)
                Assert.Equal(My.Computer.Info.OSVersion, form.Label4.Text)
                Assert.Equal(Environment.MachineName, form.Label8.Text)
                Assert.Equal("Test CPU @ 2.00GHz", form.Label11.Text)
                Assert.Equal(CStr(Environment.ProcessorCount), form.Label13.Text)
                Assert.Matches("^[0-9.,]+ GB$", form.Label17.Text)
                Assert.False(form.UpdateInfo.Visible)

                ' Each of the two ways back must restore all twelve labels and show UpdateInfo
                ' again, so the System Info checks run twice.
                windowsInfo()
                Assert.Equal(
                    {"Product Key", "QWXBG-9RBY2-MCG7P-KT6GW-XP4VP", "64 Bit", "Product ID", "00330-80000-00000-AA123",
                     "Service Pack", "Not Installed", "Registered Owner", "Owner", "Reg. Organisation", "Org", "Domain name"},
                    {form.Label3.Text, form.Label4.Text, form.Label6.Text, form.Label7.Text, form.Label8.Text,
                     form.Label10.Text, form.Label11.Text, form.Label12.Text, form.Label13.Text, form.Label14.Text, form.Label15.Text, form.Label16.Text})
                Assert.True(form.UpdateInfo.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SaveInfoReplacesAFileChosenToBeOverwritten()
        Dim path As String = IO.Path.GetTempFileName()
        ' A WinForms Timer ticks on the UI thread, so it keeps firing inside the modal dialogs'
        ' own message loops.
        Dim answer As New Timer() With {.Interval = 300}
        ' Answers the open dialog as a user would: the file name and Save, then OK to the overwrite
        ' prompt. The click waits for the tick to end, so that the prompt's own loop ticks too.
        AddHandler answer.Tick,
            Sub()
                ' The most recently opened form is taken to be the dialog on screen at this tick.
                Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                For Each control As Control In dialog.Controls
                    If TypeOf control Is ComboBox AndAlso CType(control, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then control.Text = path
                    ' BeginInvoke queues the click until after the tick handler returns, so a
                    ' modal prompt it opens doesn't block this handler.
                    If control.Text = "Save" OrElse control.Text = "OK" Then dialog.BeginInvoke(New MethodInvoker(AddressOf CType(control, Button).PerformClick))
                Next
            End Sub
        Try
            ' Writing the file first makes the dialog ask about overwriting, which the timer
            ' answers with OK.
            IO.File.WriteAllText(path, "Old text")
            Using form As New Form1()
                form.Show()
                answer.Start()
                form.SystemInfoToolStripMenuItem.PerformClick()
                ' PerformClick returns only after the dialogs close. The saved text must begin
                ' with Label1 and Label2 joined by ": ", and "Old text" must be gone from the
                ' start.
                Assert.StartsWith(form.Label1.Text & ": " & form.Label2.Text, IO.File.ReadAllText(path))
            End Using
        Finally
            answer.Dispose()
            ' Runs in Finally, so the temp file is removed even when an assert fails.
            IO.File.Delete(path)
        End Try
    End Sub

End Class
