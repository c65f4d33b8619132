' Helpers for the tests: the registry is Mono's file store, moved by MONO_REGISTRY_PATH.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestRegistry

    Public Const CurrentVersion As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion"

    ' A DigitalProductId of 80 bytes: every byte is &HAA but bytes 52 to 66, which hold keyBytes
    ' (least significant first), so a decoder that reads the wrong bytes gives another key.
    Public Function DigitalProductId(ByVal keyBytes As Byte()) As Byte()
        Dim id(79) As Byte
        For i As Integer = 0 To 79
            id(i) = &HAA
        Next
        For i As Integer = 0 To 14
            id(52 + i) = If(i < keyBytes.Length, keyBytes(i), CByte(0))
        Next
        Return id
    End Function

    Public Sub DeleteKey(ByVal path As String)
        Registry.LocalMachine.DeleteSubKeyTree(path, False)
    End Sub

End Module
