Imports WinKeyFinder

Public Class KeyDecoderTests

    ' The first is the number 0x060E0D...0201; its lowest 25 base-24 digits, written in
    ' BCDFGHJKMPQRTVWXY2346789 and grouped by five, were worked out with big-integer arithmetic.
    ' The second sets bit 3 of byte 66, as Windows 8 and later do: its first digit, 4, puts the N.
    <Theory>
    <InlineData(New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 6}, "9V2Q4-FT669-GMTBX-73MP2-7XFVP")>
    <InlineData(New Byte() {239, 12, 16, 0, 0, 0, 52, 61, 197, 57, 78, 189, 110, 47, 9}, "W269N-WFGWX-YVC9B-4J6C9-T83GX")>
    Public Sub WindowsKeyIsDecodedFromTheRegistry(ByVal keyBytes As Byte(), ByVal expectedKey As String)
        Try
            Registry.LocalMachine.CreateSubKey(CurrentVersion).SetValue("DigitalProductId", DigitalProductId(keyBytes), RegistryValueKind.Binary)

            Dim id As Byte() = Form1.KeyDecoder.GetRegistryDigitalProductId(Form1.KeyDecoder.Key.Windows)

            Assert.Equal(expectedKey, Form1.KeyDecoder.WInnKeyFinder(id))
        Finally
            DeleteKey(CurrentVersion)
        End Try
    End Sub

    <Fact>
    Public Sub MissingDigitalProductIdGivesNothing()
        Registry.LocalMachine.CreateSubKey(CurrentVersion).SetValue("ProductName", "Windows")
        Try
            Assert.Null(Form1.KeyDecoder.GetRegistryDigitalProductId(Form1.KeyDecoder.Key.Windows))
        Finally
            DeleteKey(CurrentVersion)
        End Try
    End Sub

End Class
