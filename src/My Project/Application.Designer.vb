Namespace My

    ' The compiler supplies the rest of MyApplication and its Sub Main for MyType WindowsForms.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.HLServerRates.FormMain
        End Sub

    End Class

End Namespace
