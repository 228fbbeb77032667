Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GAMESPC.install
        End Sub
    End Class
End Namespace
