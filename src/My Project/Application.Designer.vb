Namespace My

    Partial Friend Class MyApplication

        ' The compiler's Sub Main runs this application, which opens Form1 as the main window.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WinKeyFinder.Form1
        End Sub

    End Class

End Namespace
