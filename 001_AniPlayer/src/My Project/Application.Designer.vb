Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AniPlayer.MainForm
        End Sub

    End Class

End Namespace
