''' <summary>Open, play and list media, through the window the program starts.</summary>
Public Class PlayerTests

    ''' <summary>
    ''' Each test gets its own temporary folder, so the folder listings below hold only the files
    ''' that test writes.
    ''' </summary>
    Private ReadOnly Folder As String = NewFolder()

    ''' <summary>
    ''' Calling this again with the same number rewrites the same file and returns the same path.
    ''' That lets Episode(n) serve both as a setup step and as the expected URL. The default 20
    ''' seconds gives 160000 data bytes.
    ''' </summary>
    Private Function Episode(ByVal Number As Integer, Optional ByVal Seconds As Integer = 20) As String
        Return WriteWav(Path.Combine(Folder, "Show_Episode_0" & Number & ".wav"), Seconds)
    End Function

    <Fact>
    Public Sub OpenFilePlaysEnablesTheMediaItemsAndListsTheFolder()
        Dim Form = NewMainForm()
        ' A second episode and a text file sit in the folder before the first is opened. Only the
        ' two .wav files appear in the list, so files of another type are left out.
        Episode(2)
        File.WriteAllText(Path.Combine(Folder, "notes.txt"), "")
        Form.OpenMedia(Episode(1))
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        Assert.True(Form.SaveAsToolStripMenuItem.Enabled AndAlso Form.JumpToToolStripMenuItem.Enabled AndAlso Form.SmartPlaylistButton.Enabled AndAlso Form.IgnoreFileTypeToolStripMenuItem1.Enabled)
        ' The title is cut down to the last number in the name, so Show_Episode_01 shows as "01".
        Assert.Equal("01", Form.EpisodeTitle.Text)
        Assert.Equal({"Show_Episode_01.wav", "Show_Episode_02.wav"}, Form.SmartPlaylist.Items.Cast(Of String)())
        Assert.Equal("File 1 of 2", Form.FileToolStripStatusLabel.Text)
        Assert.Equal("Opening Show_Episode_01", Form.StatusLabel.Text)
    End Sub

    <Fact>
    Public Sub AFileDroppedOnThePlayerPlays()
        Dim Form = NewMainForm()
        ' A FileDrop carries an array of paths, here just one.
        Dim Data As New DataObject(DataFormats.FileDrop, New String() {Episode(3)})
        ' OnDragDrop is protected, so it is called through reflection, as a real drop would call
        ' it.
        Raise(Form.WMP, "OnDragDrop", New DragEventArgs(Data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        Assert.Equal(Episode(3), Form.WMP.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
    End Sub

    <Fact>
    Public Sub AnAddressPlaysWithoutAListOfItsFolder()
        Dim Form = NewMainForm()
        Form.OpenMedia("http://localhost/Show%20Episode%2004.mp3")
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        Assert.Equal("04", Form.EpisodeTitle.Text)
        ' An address has no local folder to read, so the list stays empty and Save As stays off.
        Assert.Empty(Form.SmartPlaylist.Items)
        Assert.False(Form.SaveAsToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub NewPlayerStartsAnotherProcess()
        ' New processes are found by comparing process ids before and after the click and reading
        ' each one's /proc command line. The one found is killed so it does not outlive the test.
        Dim Started = ProcessesStartedBy(AddressOf NewMainForm().NewPlayerToolStripMenuItem.PerformClick, "AniPlayer.exe")
        Assert.Single(Started)
        Started(0).Kill()
    End Sub

    <Fact>
    Public Sub SaveMediaCopiesTheFile()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        SaveMedia(Form.WMP, Path.Combine(Folder, "copy.wav"))
        Assert.Equal(File.ReadAllBytes(Episode(1)), File.ReadAllBytes(Path.Combine(Folder, "copy.wav")))
        ' Saving the media onto its own path must leave its bytes the same as the copy made above.
        SaveMedia(Form.WMP, Form.WMP.URL)
        Assert.Equal(File.ReadAllBytes(Path.Combine(Folder, "copy.wav")), File.ReadAllBytes(Form.WMP.URL))
    End Sub

    <Fact>
    Public Sub PlayPausesStopsAndScansFromButtonsMenusAndKeys()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        ' While playing, the button shows the pause image taken from the Gears form, compared as
        ' the same object.
        Assert.Same(Gears.NormalPause.Image, Form.PlayButton.Image)
        ' ProcessCmdKey returns True when the form handles the key.
        Assert.True(PressKey(Form, Keys.Space))
        Assert.Equal(WMPPlayState.wmppsPaused, Form.WMP.playState)
        Assert.Same(Gears.NormalPlay.Image, Form.PlayButton.Image)
        Assert.Equal("Paused", Form.StatusLabel.Text)
        Raise(Form.PlayButton, "OnClick", EventArgs.Empty)
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        PressKey(Form, Keys.Right)
        Assert.Equal(WMPPlayState.wmppsScanForward, Form.WMP.playState)
        Raise(Form.ReverseButton, "OnClick", EventArgs.Empty)
        Assert.Equal(WMPPlayState.wmppsScanReverse, Form.WMP.playState)
        ' The position is moved away from zero first, so that Stop and Replay can be seen to reset
        ' it to 0.
        Form.WMP.Ctlcontrols.currentPosition = 7
        Form.StopToolStripMenuItem.PerformClick()
        Assert.Equal(WMPPlayState.wmppsStopped, Form.WMP.playState)
        Assert.Equal(0, Form.WMP.Ctlcontrols.currentPosition)
        Assert.Equal("Stopped", Form.StatusLabel.Text)
        Form.WMP.Ctlcontrols.currentPosition = 7
        Form.ReplayFileToolStripMenuItem.PerformClick()
        Assert.Equal(0, Form.WMP.Ctlcontrols.currentPosition)
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
    End Sub

    <Fact>
    Public Sub TimeLabelsSeekBarAndJumpTo()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        ' 5 of 20 seconds gives 5 elapsed, 15 left, and a bar value of 5 / 20 × 1000 = 250. So the
        ' bar spans 0 to 1000 over the whole media.
        Form.WMP.Ctlcontrols.currentPosition = 5
        Raise(Form.DurationTimer, "OnTick", EventArgs.Empty)
        Assert.Equal("0:00:05", Form.Duration.Text)
        Assert.Equal("-0:00:15 / 0:00:20", Form.TotalTimeLabel.Text)
        Assert.Equal(250, Form.SeekBar.Value)
        ' A click at half the bar's width seeks to 20 / 2 = 10 seconds, checked to one decimal
        ' place.
        Raise(Form.SeekBar, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, Form.SeekBar.Width \ 2, 1, 0))
        Assert.Equal(10, Form.WMP.Ctlcontrols.currentPosition, 1)
        AniPlayer.JumpTo(Form.WMP, "0:00:12")
        Assert.Equal(12, Form.WMP.Ctlcontrols.currentPosition)
        ' 21 seconds lies past the 20-second end and "twelve" is not a time. Neither call may move
        ' the position from 12.
        AniPlayer.JumpTo(Form.WMP, "0:00:21")
        AniPlayer.JumpTo(Form.WMP, "twelve")
        Assert.Equal(12, Form.WMP.Ctlcontrols.currentPosition)
    End Sub

    <Fact>
    Public Sub PreviewTimeShowsTheTimeUnderThePointerAndHidesUnlessAlwaysShown()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        ' The expected text is built with the same formula. For example, a width of 401 gives X =
        ' 100 and Int(100 / 401 × 20) = 4, so the text is "0:00:04". A quarter of 20 seconds stays
        ' a single digit.
        Dim X As Integer = Form.SeekBar.Width \ 4
        Raise(Form.SeekBar, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, X, 1, 0))
        Assert.True(Form.PreviewTimeLabel.Visible)
        Assert.Equal("0:00:0" & Int(X / Form.SeekBar.Width * 20), Form.PreviewTimeLabel.Text)
        ' Without the always-show option, one timer tick hides the preview. With it, the same tick
        ' leaves the preview showing.
        Raise(Form.PreviewTimeLabelTimer, "OnTick", EventArgs.Empty)
        Assert.False(Form.PreviewTimeLabel.Visible)
        Form.AlwaysShowTimePreviewToolStripMenuItem.PerformClick()
        Assert.True(Form.PreviewTimeLabel.Visible)
        Raise(Form.PreviewTimeLabelTimer, "OnTick", EventArgs.Empty)
        Assert.True(Form.PreviewTimeLabel.Visible)
        Form.AlwaysShowTimePreviewToolStripMenuItem.PerformClick()
        Assert.False(Form.PreviewTimeLabel.Visible)
    End Sub

    <Fact>
    Public Sub SmartPlaylistShowsAllFilesPlaysADoubleClickedOneAndReadsTheFolderAgain()
        Dim Form = NewMainForm()
        Episode(2)
        File.WriteAllText(Path.Combine(Folder, "notes.txt"), "")
        Form.OpenMedia(Episode(1))
        Form.ShowSmartPlaylistToolStripMenuItem.PerformClick()
        Assert.False(Form.SmartPlaylistPanel.Visible)
        ' Both Ignore File Type items must stay in step. The list then also holds notes.txt,
        ' making 3 items.
        Form.IgnoreFileTypeToolStripMenuItem.PerformClick()
        Assert.True(Form.IgnoreFileTypeToolStripMenuItem1.Checked)
        Assert.Equal(3, Form.SmartPlaylist.Items.Count)
        Episode(3)
        Form.RefreshToolStripMenuItem1.PerformClick()
        ' After Episode 3 is added, 2 of 4 means one name sorts ahead of Show_Episode_01.wav, and
        ' of these four names that can only be notes.txt.
        Assert.Equal("File 2 of 4", Form.FileToolStripStatusLabel.Text)
        Form.SmartPlaylist.SelectedItem = "Show_Episode_03.wav"
        Raise(Form.SmartPlaylist, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(Episode(3), Form.WMP.URL)
        Assert.Equal("Show_Episode_03.wav", Form.FileNameLabel.Text)
        ' Moving the selection away first shows that Select Current File brings it back to the
        ' file now playing.
        Form.SmartPlaylist.SelectedIndex = 0
        Form.SelectCurrentFileToolStripMenuItem.PerformClick()
        Assert.Equal("Show_Episode_03.wav", Form.SmartPlaylist.SelectedItem)
        Dim Width As Integer = Form.SmartPlaylistPanel.Width
        Form.ChangeSmartPlaylistSize("wide")
        ' "wide" is not a number and 99999999999 is larger than an Integer can hold, so neither
        ' may change the width.
        Form.ChangeSmartPlaylistSize("99999999999")
        Assert.Equal(Width, Form.SmartPlaylistPanel.Width)
        Form.ChangeSmartPlaylistSize("300")
        Assert.Equal(300, Form.SmartPlaylistPanel.Width)
    End Sub

    <Fact>
    Public Sub NextAndPreviousFilePlayTheNeighbourAndStopAtEitherEnd()
        Dim Form = NewMainForm()
        Episode(2)
        Form.OpenMedia(Episode(1))
        ' At the first file, Previous stays on it. At the last file, Next stays on it.
        Form.PlayPreviousEpisodeToolStripMenuItem.PerformClick()
        Assert.Equal(Episode(1), Form.WMP.URL)
        Form.PlayNextEpisodeToolStripMenuItem.PerformClick()
        Assert.Equal(Episode(2), Form.WMP.URL)
        Form.PlayNextEpisodeToolStripMenuItem.PerformClick()
        Assert.Equal(Episode(2), Form.WMP.URL)
    End Sub

    <Fact>
    Public Sub TitleIsDecodedAndShortenedToItsLastNumberAsTheItemsSay()
        Dim Form = NewMainForm()
        ' %20 decodes to a space, so the last number in the name is "07".
        Form.OpenMedia(WriteWav(Path.Combine(Folder, "Show_Season%202_Part%2007.wav"), 1))
        Assert.Equal("07", Form.EpisodeTitle.Text)
        Form.ShowTrackEpisodeNumberOnlyToolStripMenuItem.PerformClick()
        Assert.Equal("Show Season 2 Part 07", Form.EpisodeTitle.Text)
        Form.DecodeURLSyntaxToolStripMenuItem.PerformClick()
        ' With decoding off, the raw name is shown without its extension.
        Assert.Equal("Show_Season%202_Part%2007", Form.EpisodeTitle.Text)
        Form.ShowTrackEpisodeNumberOnlyToolStripMenuItem.PerformClick()
        ' Episode-number-only is back on, but "Pilot" has no number, so the whole name is shown.
        Form.OpenMedia(WriteWav(Path.Combine(Folder, "Pilot.wav"), 1))
        Assert.Equal("Pilot", Form.EpisodeTitle.Text)
    End Sub

    <Fact>
    Public Sub MoviePropertiesNameTheMediaItsDurationSizeAndLocation()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        ' The file is 12 bytes of RIFF header, 24 of fmt, 42 of LIST INFO and 160008 of data,
        ' which is 160086 bytes. 160086 / 1024 = 156.33 kB.
        Assert.Equal("Name: Show_Episode_01" & vbCrLf & "Duration: 0:00:20" & vbCrLf & "Size: 156.33 kB" & vbCrLf & "Location: In This Computer", Form.MovieProperties())
    End Sub

    <Fact>
    Public Sub VolumeBarAndTextBoxSetTheVolumeAndStayInStep()
        Dim Form = NewMainForm()
        ' Setting the bar alone must update the player, the text box and the percent label.
        Form.VolumeBar.Value = 30
        Assert.Equal(30, Form.WMP.settings.volume)
        Assert.Equal("30", Form.VolumeToolStripTextBox.Text)
        Assert.Equal("30%", Form.VolumeLabel.Text)
        Assert.True(Form.VolumeLabel.Visible)
        ' "70" sets the volume. "loud" is not a number and "150" lies past the bar's range, so
        ' after them the bar and box must still read 70.
        For Each Typed As String In {"70", "loud", "150"}
            Form.VolumeToolStripTextBox.Text = Typed
            ' The drop-down is closed the way Enter closes it, leaving the keyboard in the box,
            ' before the Enter key-up is sent.
            CloseDropDownOf(Form.VolumeToolStripTextBox, ToolStripDropDownCloseReason.ItemClicked)
            Assert.True(Form.VolumeToolStripTextBox.Focused)
            Raise(Form.VolumeToolStripTextBox, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            Assert.Equal(70, Form.VolumeBar.Value)
            Assert.Equal("70", Form.VolumeToolStripTextBox.Text)
            Assert.True(Form.ContainsFocus)
        Next
        ' Closing by a click elsewhere must also hand focus back to the form without changing the
        ' volume.
        CloseDropDownOf(Form.VolumeToolStripTextBox, ToolStripDropDownCloseReason.AppClicked)
        Assert.True(Form.ContainsFocus)
        Assert.Equal(70, Form.WMP.settings.volume)
        Raise(Form.VolumeLabelTimer, "OnTick", EventArgs.Empty)
        Assert.False(Form.VolumeLabel.Visible)
    End Sub

    <Fact>
    Public Sub RepeatMediaStartsTheMediaAgainAtItsEnd()
        Dim Form = NewMainForm()
        ' A one-second file ends well inside the 1.5-second waits. Wait pumps messages, so the
        ' player's end of media is handled.
        Form.OpenMedia(Episode(1, 1))
        Form.TurnRepeatOnToolStripMenuItem.PerformClick()
        Wait(1500)
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        Form.TurnRepeatOnToolStripMenuItem.PerformClick()
        Wait(1500)
        Assert.Equal(WMPPlayState.wmppsStopped, Form.WMP.playState)
    End Sub

    <Fact>
    Public Sub StatusLabelHidesAfterItsTimer()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        Assert.True(Form.StatusLabel.Visible)
        ' One tick of the status timer hides the label that opening the media showed.
        Raise(Form.StatusTimer, "OnTick", EventArgs.Empty)
        Assert.False(Form.StatusLabel.Visible)
    End Sub

End Class
