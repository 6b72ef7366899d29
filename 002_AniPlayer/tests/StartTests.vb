<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainFormIsBuiltWithItsControlsAndImages()
        ' My.Forms builds the default MainForm on first access, so this checks the controls and
        ' images that its construction sets up.
        Dim Form As AniPlayer.MainForm = Global.AniPlayer.My.MyProject.Forms.MainForm
        Assert.Equal("AniPlayer", Form.Caption.Text)
        Assert.NotNull(Form.WMP)
        Assert.NotNull(Form.SmartPlaylist)
        Assert.NotNull(Form.Icon)
        Assert.NotNull(Form.PlayButton.Image)
        Assert.NotNull(Form.MusicPicBox.Image)
        ' Gears holds the shared images that other tests compare against by reference.
        Dim Gears As AniPlayer.Gears = Global.AniPlayer.My.MyProject.Forms.Gears
        Assert.NotNull(Gears.NormalPause.Image)
        Assert.NotNull(Gears.RestoreImage.Image)
    End Sub

End Class
