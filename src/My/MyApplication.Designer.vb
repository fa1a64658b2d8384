Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.cyvoVia.TestForm
        End Sub

    End Class

End Namespace
