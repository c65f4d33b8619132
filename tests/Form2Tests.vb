Imports WinKeyFinder

''' <summary>
''' Each test builds an Office tree in the test registry, opens Form2 on it, and deletes the whole
''' tree in Finally.
''' </summary>
Public Class Form2Tests

    Private Const Office As String = "SOFTWARE\Microsoft\Office"

    <Fact>
    Public Sub EachOfficeRegistrationIsShownWithItsKey()
        Try
            ' The 2003 id carries all 15 key bytes. The 2010 id carries only three, which
            ' DigitalProductId pads with zeros.
            Dim office2003 = Registry.LocalMachine.CreateSubKey(Office & "\11.0\Registration\{90110409-6000-11D3-8CFE-0150048383C9}")
            office2003.SetValue("ProductName", "Microsoft Office 2003")
            office2003.SetValue("DigitalProductId", DigitalProductId({1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 6}), RegistryValueKind.Binary)
            Dim office2010 = Registry.LocalMachine.CreateSubKey(Office & "\14.0\Registration\{90140000-0011-0000-0000-0000000FF1CE}")
            office2010.SetValue("ProductName", "Microsoft Office 2010")
            ' 0x563412: the key's last five digits, worked out by hand in base 24, are 2BYB3
            office2010.SetValue("DigitalProductId", DigitalProductId({&H12, &H34, &H56}), RegistryValueKind.Binary)
            ' A Common subkey has no Registration child, so the walk must pass over it.
            Registry.LocalMachine.CreateSubKey(Office & "\14.0\Common")

            Using form As New Form2(Office, "TESTPC")
                Assert.Contains("TESTPC", form.Label1.Text)
                Assert.Contains("Microsoft Office 2003: 9V2Q4-FT669-GMTBX-73MP2-7XFVP", form.TextBox1.Text)
                ' The zero high digits decode to B, the first symbol, so only the last group
                ' varies.
                Assert.Contains("Microsoft Office 2010: BBBBB-BBBBB-BBBBB-BBBBB-2BYB3", form.TextBox1.Text)
            End Using
        Finally
            DeleteKey(Office)
        End Try
    End Sub

    <Fact>
    Public Sub OfficeWithNoRegistrationSaysNoneFound()
        Try
            ' With only Common under 14.0 there is no product, so the fallback message is the
            ' entire text.
            Registry.LocalMachine.CreateSubKey(Office & "\14.0\Common")
            Using form As New Form2(Office, "TESTPC")
                Assert.Equal("No MS Office product key was found on this machine.", form.TextBox1.Text)
            End Using
        Finally
            DeleteKey(Office)
        End Try
    End Sub

End Class
