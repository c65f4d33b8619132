Imports WinKeyFinder

Public Class KeyDecoderTests

    ' Bytes 1 to 15 are the number 0x0F0E...0201; its lowest 25 base-24 digits, written in
    ' BCDFGHJKMPQRTVWXY2346789 and grouped by five, were worked out with big-integer arithmetic.
    Private Shared ReadOnly KeyBytes As Byte() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15}
    Private Const ExpectedKey As String = "QWXBG-9RBY2-MCG7P-KT6GW-XP4VP"

    <Fact>
    Public Sub WindowsKeyIsDecodedFromTheRegistry()
        Try
            Registry.LocalMachine.CreateSubKey(CurrentVersion).SetValue("DigitalProductId", DigitalProductId(KeyBytes), RegistryValueKind.Binary)

            Dim id As Byte() = Form1.KeyDecoder.GetRegistryDigitalProductId(Form1.KeyDecoder.Key.Windows)

            Assert.Equal(ExpectedKey, Form1.KeyDecoder.WInnKeyFinder(id))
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
