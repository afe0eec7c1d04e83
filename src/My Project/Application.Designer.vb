Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.StateGame.frmStartForm
        End Sub

    End Class

End Namespace
