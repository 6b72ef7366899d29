''' <summary>Open, play and list media, through the window the program starts.</summary>
Public Class PlayerTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets the folder from
    ''' its own NewFolder call and only the files it writes there.
    ''' </summary>
    Private ReadOnly Folder As String = NewFolder()

    ''' <summary>
    ''' The name is built with a literal "0" in front of the number, so Episode(1) is
    ''' "Show_Episode_01.wav" while 10 would give "Show_Episode_010.wav". The media is 20 seconds
    ''' long unless Seconds says otherwise, with title "Episode N" and artist "The Band". Calling it
    ''' again for the same number writes the same path again, so tests use it both to create a file
    ''' and to name it in assertions.
    ''' </summary>
    Private Function Episode(ByVal Number As Integer, Optional ByVal Seconds As Integer = 20) As String
        Return WriteWav(Path.Combine(Folder, "Show_Episode_0" & Number & ".wav"), Seconds, "Episode " & Number, "The Band")
    End Function

    <Fact>
    Public Sub OpenFilePlaysEnablesTheButtonsAndItemsAndListsTheFolder()
        Dim Form = NewMainForm()
        ' With no media open yet, the stop button shows its disabled image.
        Assert.Same(Gears.DisabledStop.Image, Form.StopButton.Image)
        ' Episode 02 and a text file exist before the open, so the listing has a neighbour to
        ' include and a file of another type to leave out; the count of 2 below holds only the two
        ' .wav files.
        Episode(2)
        File.WriteAllText(Path.Combine(Folder, "notes.txt"), "")
        Form.OpenMedia(Episode(1))
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        Assert.Same(Gears.NormalStop.Image, Form.StopButton.Image)
        Assert.Same(Gears.NormalPause.Image, Form.PlayButton.Image)
        Assert.True(Form.SeekBar.Enabled AndAlso Form.TogglePlaylistButton.Enabled AndAlso Form.SaveMediaAsToolStripMenuItem.Enabled AndAlso Form.NextToolStripMenuItem.Enabled AndAlso Form.SortPlaylistToolStripMenuItem.Enabled)
        ' The status shows the file name without its extension and with its underscores as spaces.
        Assert.Equal("Show Episode 01", Form.StatusLabel.Text)
        Assert.Equal(2, Form.SmartPlaylist.Items.Count)
        ' 00:00:20 is the 20-second default length that Episode writes.
        Assert.Equal("Now Playing (00:00:20)", Form.NowPlayingToolStripMenuItem.Text)
        ' Title and artist items are indented by two spaces beneath their heading.
        Assert.Equal("  Episode 1", Form.TitleToolStripMenuItem.Text)
        Assert.Equal("  The Band", Form.ArtistToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub AFileDroppedOnTheWindowPlays()
        Dim Form = NewMainForm()
        Dim Data As New DataObject(DataFormats.FileDrop, New String() {Episode(3)})
        ' The drop is raised on the window itself rather than on the player control.
        Raise(Form, "OnDragDrop", New DragEventArgs(Data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        Assert.Equal(Episode(3), Form.WMP.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
    End Sub

    <Fact>
    Public Sub AnAddressPlaysWithoutAListOfItsFolder()
        Dim Form = NewMainForm()
        ' An address is not a file on disk, so it plays but gives no folder to list and nothing to
        ' save.
        Form.OpenMedia("http://localhost/Show%20Episode%2004.mp3")
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        Assert.Equal("Show Episode 04", Form.StatusLabel.Text)
        Assert.Empty(Form.SmartPlaylist.Items)
        Assert.False(Form.SaveMediaAsToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub ADrivePlaysItsRootAndAnythingButOneLetterChangesNothing()
        Dim Form = NewMainForm()
        ' The E menu item and OpenDrive("f") both give an upper-case drive root, so the letter's
        ' case does not matter.
        Form.DriveEToolStripMenuItem.PerformClick()
        Assert.Equal("E:\", Form.WMP.URL)
        Form.OpenDrive("f")
        Assert.Equal("F:\", Form.WMP.URL)
        ' Two letters, a digit and an empty string are each rejected, so the URL stays at the last
        ' valid drive.
        Form.OpenDrive("FG")
        Form.OpenDrive("1")
        Form.OpenDrive("")
        Assert.Equal("F:\", Form.WMP.URL)
    End Sub

    <Fact>
    Public Sub NewPlayerStartsAnotherProcess()
        ' Exactly one AniPlayerX.exe process must result from one click; it is killed so it does
        ' not outlive the test.
        Dim Started = ProcessesStartedBy(AddressOf NewMainForm().NewPlayerToolStripMenuItem.PerformClick, "AniPlayerX.exe")
        Assert.Single(Started)
        Started(0).Kill()
    End Sub

    <Fact>
    Public Sub SaveMediaCopiesTheFile()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        AniPlayer.SaveMedia(Form.WMP, Path.Combine(Folder, "copy.wav"))
        Assert.Equal(File.ReadAllBytes(Episode(1)), File.ReadAllBytes(Path.Combine(Folder, "copy.wav")))
        ' Saving the media onto its own path must leave its bytes as they were, checked against
        ' the copy made just before.
        AniPlayer.SaveMedia(Form.WMP, Form.WMP.URL)
        Assert.Equal(File.ReadAllBytes(Path.Combine(Folder, "copy.wav")), File.ReadAllBytes(Form.WMP.URL))
    End Sub

    <Fact>
    Public Sub PlayPauseStopAndScanFromButtonsMenusTrayAndSpace()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        ' Space pauses, and the pause swaps both the window's button and the tray item back to
        ' their play images.
        Raise(Form, "OnKeyDown", New KeyEventArgs(Keys.Space))
        Assert.Equal(WMPPlayState.wmppsPaused, Form.WMP.playState)
        Assert.Same(Gears.NormalPlay.Image, Form.PlayButton.Image)
        Assert.Same(Gears.SmallPlayImage.Image, Form.PlayToolStripMenuItem1.Image)
        Form.PlayToolStripMenuItem1.PerformClick()
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        Assert.Same(Gears.SmallPauseImage.Image, Form.PlayToolStripMenuItem1.Image)
        ' With the search box focused, Space is typing rather than a command, so the state stays
        ' playing.
        Form.ActiveControl = Form.SearchTextBox
        Raise(Form, "OnKeyDown", New KeyEventArgs(Keys.Space))
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        Raise(Form.ForwardButton, "OnClick", EventArgs.Empty)
        Assert.Equal(WMPPlayState.wmppsScanForward, Form.WMP.playState)
        Form.FastReverseToolStripMenuItem.PerformClick()
        Assert.Equal(WMPPlayState.wmppsScanReverse, Form.WMP.playState)
        ' Pressing and releasing the stop button swaps it between its pressed and normal images.
        Raise(Form.StopButton, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.Same(Gears.DownStop.Image, Form.StopButton.Image)
        Raise(Form.StopButton, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.Same(Gears.NormalStop.Image, Form.StopButton.Image)
        Form.StopToolStripMenuItem1.PerformClick()
        Assert.Equal(WMPPlayState.wmppsStopped, Form.WMP.playState)
    End Sub

    ''' <summary>Lets the media run to its end.</summary>
    Private Sub PlayToTheEnd(ByVal Form As AniPlayer.MainForm)
        ' Jumping to the duration ends the media; the wait gives the player time to reach its end
        ' and the form time to choose what plays next before the caller asserts.
        Form.WMP.Ctlcontrols.currentPosition = Form.WMP.currentMedia.duration
        Wait(500)
    End Sub

    <Fact>
    Public Sub PlayOrderChecksOneAndDecidesWhatPlaysAtTheMediasEnd()
        Dim Form = NewMainForm()
        ' Sorting puts Episode 01 before 02, so in-order play has a defined next file.
        Form.SortPlaylistToolStripMenuItem1.PerformClick()
        Episode(2)
        Form.OpenMedia(Episode(1))
        ' In order, the end of 01 opens and plays 02.
        PlayToTheEnd(Form)
        Assert.Equal(Episode(2), Form.WMP.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        ' The play-order items are exclusive: checking Repeat File unchecks Play In Order.
        Form.RepeatFileToolStripMenuItem.PerformClick()
        Assert.False(Form.PlayInOrderToolStripMenuItem.Checked)
        PlayToTheEnd(Form)
        Assert.Equal(Episode(2), Form.WMP.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
        ' Repeat restarts the same file, so its position is back within the first second.
        Assert.InRange(Form.WMP.Ctlcontrols.currentPosition, 0, 1)
        Form.SinglePlayToolStripMenuItem.PerformClick()
        ' Single play stops at the end instead of opening anything.
        PlayToTheEnd(Form)
        Assert.Equal(WMPPlayState.wmppsStopped, Form.WMP.playState)
        Form.ShuffleToolStripMenuItem.PerformClick()
        ' The order is in order, shuffle, repeat file, single play; only shuffle may be checked.
        Assert.Equal({False, True, False, False}, {Form.PlayInOrderToolStripMenuItem.Checked, Form.ShuffleToolStripMenuItem.Checked, Form.RepeatFileToolStripMenuItem.Checked, Form.SinglePlayToolStripMenuItem.Checked})
        ' Single play left the media stopped, so it is started again before running it to the end.
        Form.WMP.Ctlcontrols.play()
        PlayToTheEnd(Form)
        ' Shuffle may choose either file, the one that just ended included.
        Assert.Contains(Form.WMP.URL, {Episode(1), Episode(2)})
        Assert.Equal(WMPPlayState.wmppsPlaying, Form.WMP.playState)
    End Sub

    <Fact>
    Public Sub NextAndPreviousFromMenuAndTrayStopAtEitherEnd()
        Dim Form = NewMainForm()
        Form.SortPlaylistToolStripMenuItem1.PerformClick()
        Episode(2)
        Form.OpenMedia(Episode(1))
        ' At the first file Previous stays put, and at the last file Next from the tray menu stays
        ' put too.
        Form.PreviousToolStripMenuItem.PerformClick()
        Assert.Equal(Episode(1), Form.WMP.URL)
        Form.NextToolStripMenuItem.PerformClick()
        Assert.Equal(Episode(2), Form.WMP.URL)
        Form.PlayNextFileToolStripMenuItem.PerformClick()
        Assert.Equal(Episode(2), Form.WMP.URL)
        Form.PlayPreviousFileToolStripMenuItem.PerformClick()
        Assert.Equal(Episode(1), Form.WMP.URL)
    End Sub

    <Fact>
    Public Sub TimeLabelsAndDraggingTheSeekBar()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        ' Worked numbers: 5 s of 20 gives 00:00:05 elapsed, 15 s left shown with a minus, and 5 /
        ' 20 × 1000 = 250 on the seek bar.
        Form.WMP.Ctlcontrols.currentPosition = 5
        ' Raising Tick by hand updates the labels at once instead of waiting for the timer's
        ' interval.
        Raise(Form.DurationTimer, "OnTick", EventArgs.Empty)
        Assert.Equal("00:00:05", Form.DurationLabel.Text)
        Assert.Equal("-00:00:15", Form.TimeLeftLabel.Text)
        Assert.Equal(250, Form.SeekBar.Value)
        ' A press at half the bar's width seeks to about half of 20 s; 1000 steps over 20 s make
        ' 50 steps a second, so the position equals Value / 50 to three places.
        Raise(Form.SeekBar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, Form.SeekBar.Width \ 2, 1, 0))
        Assert.Equal(Form.SeekBar.Value / 50, Form.WMP.Ctlcontrols.currentPosition, 3)
        Assert.InRange(Form.WMP.Ctlcontrols.currentPosition, 9, 11)
    End Sub

    <Fact>
    Public Sub VolumeBarAndBothTextBoxesStayInStep()
        Dim Form = NewMainForm()
        ' Moving the bar sets the player's volume and writes the value into the tray menu's text
        ' box.
        Form.VolumeBar.Value = 30
        Assert.Equal(30, Form.WMP.settings.volume)
        Assert.Equal("30", Form.VolumeToolStripTextBox1.Text)
        ' Enter in the tray box applies 70 on KeyUp and copies it into the other menu's box, so
        ' the bar, the player and both boxes agree.
        Form.VolumeToolStripTextBox1.Text = "70"
        Raise(Form.VolumeToolStripTextBox1, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        Assert.Equal(70, Form.WMP.settings.volume)
        Assert.Equal("70", Form.VolumeToolStripTextBox.Text)
        ' Text that is not a number and a number above 100 are both rejected, and the box is
        ' rewritten with the last valid volume.
        For Each Typed As String In {"loud", "101"}
            Form.VolumeToolStripTextBox.Text = Typed
            ' Closing the drop-down by an item click leaves the keyboard in the box, so Enter's
            ' KeyUp still reaches it and then hands focus back to the window.
            CloseDropDownOf(Form.VolumeToolStripTextBox, ToolStripDropDownCloseReason.ItemClicked)
            Assert.True(Form.VolumeToolStripTextBox.Focused)
            Raise(Form.VolumeToolStripTextBox, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            Assert.Equal("70", Form.VolumeToolStripTextBox.Text)
            Assert.True(Form.ContainsFocus)
        Next
        Assert.Equal(70, Form.VolumeBar.Value)
        ' Closing the tray menu's drop-down by a click elsewhere in the program gives focus
        ' straight back to the window.
        Form.NotifyIconContextMenuStrip.Show(Form, Point.Empty)
        CloseDropDownOf(Form.VolumeToolStripTextBox1, ToolStripDropDownCloseReason.AppClicked)
        Assert.True(Form.ContainsFocus)
        Form.NotifyIconContextMenuStrip.Close()
    End Sub

    <Fact>
    Public Sub PlaylistShowsAllSortsSearchesPlaysADoubleClickedFileAndReadsTheFolderAgain()
        Dim Form = NewMainForm()
        ' Episode 02 and a text file give the folder three files, one of them of another type.
        Episode(2)
        File.WriteAllText(Path.Combine(Folder, "notes.txt"), "")
        Form.OpenMedia(Episode(1))
        ' The playlist panel is visible after opening, so one toggle hides it.
        Form.TogglePlaylistButton.PerformClick()
        Assert.False(Form.SmartPlaylistPanel.Visible)
        ' Show All Files lists the text file too, and sorting orders the names, so the open
        ' Episode 01 is second of three.
        Form.ShowAllFilesToolStripMenuItem1.PerformClick()
        Form.SortPlaylistToolStripMenuItem.PerformClick()
        Assert.True(Form.ShowAllFilesToolStripMenuItem.Checked And Form.SortPlaylistToolStripMenuItem1.Checked)
        Assert.Equal({"notes.txt", "Show_Episode_01.wav", "Show_Episode_02.wav"}, Form.SmartPlaylist.Items.Cast(Of String)())
        Assert.Equal("File 2 of 3", Form.FileIndexLabel.Text)
        ' The search ignores case and drops notes.txt, leaving the two episodes.
        Form.SearchTextBox.Text = "EPISODE"
        Assert.Equal(2, Form.SmartPlaylist.Items.Count)
        ' A file added after listing appears only once the folder is read again; with the search
        ' still applied the three episodes remain and the open file is first.
        Episode(3)
        Form.RefreshPlaylistToolStripMenuItem1.PerformClick()
        Assert.Equal("File 1 of 3", Form.FileIndexLabel.Text)
        ' A double-click opens the selected name from the listed folder.
        Form.SmartPlaylist.SelectedIndex = 2
        Raise(Form.SmartPlaylist, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(Episode(3), Form.WMP.URL)
        ' Select Current File moves the selection from 0 back to the playing file, now at index 2.
        Form.SmartPlaylist.SelectedIndex = 0
        Form.SelectCurrentFileToolStripMenuItem1.PerformClick()
        Assert.Equal(2, Form.SmartPlaylist.SelectedIndex)
        ' A word and a number beyond Integer range leave the width unchanged; a valid number sets
        ' it.
        Dim Width As Integer = Form.SmartPlaylistPanel.Width
        Form.ChangePlaylistSize("wide")
        Form.ChangePlaylistSize("99999999999")
        Assert.Equal(Width, Form.SmartPlaylistPanel.Width)
        Form.ChangePlaylistSize("300")
        Assert.Equal(300, Form.SmartPlaylistPanel.Width)
    End Sub

    <Fact>
    Public Sub MediaInformationNamesTheMediaItsDurationSizeAndLocation()
        Dim Form = NewMainForm()
        Form.OpenMedia(Episode(1))
        ' The lines are joined by CR LF in the order name, duration, size, location; a file on the
        ' local disk is described as in this computer.
        Assert.Equal("Name: Show_Episode_01" & vbCrLf & "Duration: 00:00:20" & vbCrLf & "Size: 156.34 kB" & vbCrLf & "Location: In This Computer", Form.MediaInformation())
    End Sub

End Class
