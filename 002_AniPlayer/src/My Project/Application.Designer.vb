Namespace My

    Partial Friend Class MyApplication

        ' Mono draws no text in an auto-sized label with a border (StatusLabel, VolumeLabel,
        ' PreviewTimeLabel) unless the text rendering is the compatible one.
        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(True)
            Return MyBase.OnInitialize(commandLineArgs)
        End Function

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AniPlayer.MainForm
        End Sub

    End Class

End Namespace
