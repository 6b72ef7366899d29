<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainFormIsBuiltWithItsControlsAndImages()
        ' My.Forms builds the default instance on first use, so this reads the form the program
        ' itself would show.
        Dim Form As AniPlayer.MainForm = Global.AniPlayer.My.MyProject.Forms.MainForm
        Assert.Equal("AniPlayer X", Form.Text)
        Assert.NotNull(Form.WMP)
        Assert.NotNull(Form.Icon)
        Assert.NotNull(Form.MainNotifyIcon.Icon)
        Assert.NotNull(Form.QuickButton.Image)
        ' The seek bar's 1000 steps are the scale the time tests compute with.
        Assert.Equal(1000, Form.SeekBar.Maximum)
        Dim Gears As AniPlayer.Gears = Global.AniPlayer.My.MyProject.Forms.Gears
        Assert.NotNull(Gears.NormalPause.Image)
        Assert.NotNull(Gears.SmallPlayImage.Image)
    End Sub

End Class
