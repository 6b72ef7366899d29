''' <summary>
''' Runs a media player window around the WMP control. OpenMedia is the shared entry for the file
''' dialog, the address box, a drop, a playlist double-click and next/previous: it points WMP at the
''' path, enables the items that act on media, shows the title, lists the folder and starts
''' DurationTimer. WMP.URL is the state most handlers read, and SmartPlaylist, filled from the
''' current file's folder, is where next, previous and double-click find their files. Timers give
''' the status, volume and preview labels a short life and drive the clock, the position display and
''' window dragging. Checked menu items serve as the settings and are read when used.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load pushes the designer's starting choices into the player, so WMP has the bar's
        ' volume, the sizing and the UI mode before any media opens.
        WMP.settings.volume = VolumeBar.Value
        ' Wired in code because the drop-down is reached through a property of the menu item,
        ' which a Handles clause cannot name.
        AddHandler VolumeToolStripMenuItem.DropDown.Closed, AddressOf VolumeToolStripMenuItem_DropDownClosed
        WMP.stretchToFit = Not UseDefaultVideoSizeToolStripMenuItem.Checked
        WMP.uiMode = If(UseDefaultUIToolStripMenuItem.Checked, "full", "none")
        Gears.OSVersionLabel.Text = Environment.OSVersion.Version.ToString()
        UseAeroThemeToolStripMenuItem.Enabled = Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso New Version(Gears.OSVersionLabel.Text).Major >= 6
    End Sub

#Region "Open, Save and New Player"

    ''' <summary>Plays the media at FilePath, enables what needs media, shows its title and lists its folder.</summary>
    Friend Sub OpenMedia(ByVal FilePath As String)
        ' The URL goes first: everything below reads WMP.URL or WMP.currentMedia, which follows
        ' it.
        WMP.URL = FilePath
        ' Items that act on media are enabled on every open.
        For Each Item As ToolStripItem In New ToolStripItem() {PlayNextEpisodeToolStripMenuItem, PlayPreviousEpisodeToolStripMenuItem, FullScreenToolStripMenuItem, FitAniPlayerToVideoToolStripMenuItem, ShowSmartPlaylistToolStripMenuItem, ShowMoviePropertiesToolStripMenuItem, PlayToolStripMenuItem, StopToolStripMenuItem, FastForwardToolStripMenuItem, FastReverseToolStripMenuItem, ReplayFileToolStripMenuItem, JumpToToolStripMenuItem, TurnRepeatOnToolStripMenuItem, IgnoreFileTypeToolStripMenuItem, IgnoreFileTypeToolStripMenuItem1, SelectCurrentFileToolStripMenuItem1}
            Item.Enabled = True
        Next
        ' Save As is offered only for a file that exists on disk; an address or a missing path
        ' leaves it disabled.
        SaveAsToolStripMenuItem.Enabled = File.Exists(WMP.URL)
        SmartPlaylistButton.Enabled = True
        ShowTitle()
        ' ListFolder returns without change for anything that is not an existing file, so an
        ' address keeps the previous listing.
        ListFolder()
        ShowStatus("Opening " & WMP.currentMedia.name)
        ' Starting a timer that is already running leaves it running, so repeated opens need no
        ' check.
        DurationTimer.Start()
    End Sub

    Private Sub OpenFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileToolStripMenuItem.Click, OpenFileBox.Click
        Using OFD As New OpenFileDialog
            ' Cancel leaves the current media as it was.
            If OFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then OpenMedia(OFD.FileName)
        End Using
    End Sub

    Private Sub OpenURLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenURLToolStripMenuItem.Click
        Dim Address As String = InputBox("Enter the address of the media:", "Open URL")
        ' InputBox returns an empty string on Cancel, so Cancel and a blank answer both open
        ' nothing.
        If Address <> "" Then OpenMedia(Address)
    End Sub

    Private Sub WMP_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WMP.DragEnter
        ' Only file drops get the Copy effect; anything else keeps None and cannot be dropped.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub WMP_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles WMP.DragDrop
        ' When several files are dropped together, only the first path is opened.
        OpenMedia(CType(e.Data.GetData(DataFormats.FileDrop), String())(0))
    End Sub

    Private Sub NewPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewPlayerToolStripMenuItem.Click
        ' Starts the same executable again as a separate process with no arguments, so the new
        ' window opens empty.
        Process.Start(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' The dialog offers the current file's name; the copy itself is left to SaveMedia.
        SFD.FileName = Path.GetFileName(WMP.URL)
        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then SaveMedia(WMP, SFD.FileName)
    End Sub

#End Region

#Region "Playback"

    Private Sub PlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayToolStripMenuItem.Click, PlayButton.Click
        ' Only playing pauses; paused, stopped, scanning or any other state starts play, so a scan
        ' returns to normal speed.
        If WMP.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            WMP.Ctlcontrols.pause()
        Else
            WMP.Ctlcontrols.play()
        End If
    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click, StopButton.Click
        WMP.Ctlcontrols.stop()
    End Sub

    Private Sub FastForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastForwardToolStripMenuItem.Click, ForwardButton.Click
        WMP.Ctlcontrols.fastForward()
    End Sub

    Private Sub FastReverseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastReverseToolStripMenuItem.Click, ReverseButton.Click
        WMP.Ctlcontrols.fastReverse()
    End Sub

    Private Sub ReplayFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplayFileToolStripMenuItem.Click
        ' Seeking to 0 before play makes the replay start from the beginning even when the media
        ' was paused or stopped.
        WMP.Ctlcontrols.currentPosition = 0
        WMP.Ctlcontrols.play()
    End Sub

    Private Sub TurnRepeatOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnRepeatOnToolStripMenuItem.Click
        ' The loop mode takes the item's Checked state as it stands when Click runs.
        WMP.settings.setMode("loop", TurnRepeatOnToolStripMenuItem.Checked)
    End Sub

    ''' <summary>The window's keys, whichever control has the focus.</summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' ProcessCmdKey sees keys before the focused control does; returning True for these five
        ' keeps them from that control, and every other key goes on to the base handling.
        Select Case keyData
            Case Keys.Space : PlayToolStripMenuItem.PerformClick()
            Case Keys.Right : FastForwardToolStripMenuItem.PerformClick()
            Case Keys.Left : FastReverseToolStripMenuItem.PerformClick()
            Case Keys.Enter : FullScreenToolStripMenuItem.PerformClick()
            ' Enter toggles full screen both ways, while Escape only leaves it.
            Case Keys.Escape : WMP.fullScreen = False
            Case Else : Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
        Return True
    End Function

    Private Sub WMP_PlayStateChange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles WMP.PlayStateChange
        ' Any state but playing, scanning included, shows the play image.
        If e.newState = WMPLib.WMPPlayState.wmppsPlaying Then
            PlayButton.Image = Gears.NormalPause.Image
        Else
            PlayButton.Image = Gears.NormalPlay.Image
        End If
        ' Only pause and stop post a status message; other states leave the last one showing.
        If e.newState = WMPLib.WMPPlayState.wmppsPaused Then ShowStatus("Paused")
        If e.newState = WMPLib.WMPPlayState.wmppsStopped Then ShowStatus("Stopped")
    End Sub

    ''' <summary>
    ''' Stop then Start restarts the countdown, so the label stays a full interval after the latest
    ''' message even if an earlier one was still showing.
    ''' </summary>
    Friend Sub ShowStatus(ByVal Message As String)
        StatusLabel.Text = Message
        StatusLabel.Visible = True
        StatusTimer.Stop()
        StatusTimer.Start()
    End Sub

    Private Sub StatusTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusTimer.Tick
        ' The timer stops itself, so each message hides after one tick.
        StatusLabel.Visible = False
        StatusTimer.Stop()
    End Sub

#End Region

#Region "Time"

    ''' <summary>Seconds as h:mm:ss, through RemoveZero.</summary>
    Private Function FormatTime(ByVal Seconds As Double) As String
        ' Int drops the fraction, so 5.9 seconds shows as 00:00:05; hh holds only the hours within
        ' a day, so 25 hours would read 01:00:00; the colons are escaped as a custom TimeSpan
        ' format requires.
        Return RemoveZero(TimeSpan.FromSeconds(Int(Seconds)).ToString("hh\:mm\:ss"))
    End Function

    Private Sub DurationTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DurationTimer.Tick
        Dim Position As Double = WMP.Ctlcontrols.currentPosition
        Dim Total As Double = WMP.currentMedia.duration
        Duration.Text = FormatTime(Position)
        ' The remaining time is clamped at 0, so a position past the end never shows negative; at
        ' 5 of 20 seconds it reads 00:00:15 left of 00:00:20 before RemoveZero.
        TotalTimeLabel.Text = "-" & FormatTime(Math.Max(0, Total - Position)) & " / " & FormatTime(Total)
        ' The Total > 0 guard skips media of unknown length and avoids dividing by zero; Min keeps
        ' the value within the bar. Example: 5 / 20 × 1000 = 250.
        If Total > 0 Then SeekBar.Value = CInt(Math.Min(SeekBar.Maximum, Position / Total * SeekBar.Maximum))
    End Sub

    Private Sub SeekBar_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SeekBar.MouseClick
        ' The click's share of the bar's width becomes the same share of the duration: 100 of 200
        ' pixels on a 20-second file seeks to 10 seconds.
        If WMP.currentMedia IsNot Nothing Then WMP.Ctlcontrols.currentPosition = e.X / SeekBar.Width * WMP.currentMedia.duration
    End Sub

    Private Sub SeekBar_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SeekBar.MouseMove
        If WMP.currentMedia Is Nothing Then Return
        PreviewTimeLabel.Text = FormatTime(e.X / SeekBar.Width * WMP.currentMedia.duration)
        ' The label is centred on the cursor but never placed left of 0: with the bar at 10, the
        ' cursor at 5 and a 60-pixel label, 10 + 5 − 30 = −15 becomes 0.
        PreviewTimeLabel.Left = Math.Max(0, SeekBar.Left + e.X - PreviewTimeLabel.Width \ 2)
        PreviewTimeLabel.Visible = True
        ' Restarting on every move keeps the label up while the mouse moves and hides it one
        ' interval after it stops.
        PreviewTimeLabelTimer.Stop()
        PreviewTimeLabelTimer.Start()
    End Sub

    Private Sub PreviewTimeLabelTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewTimeLabelTimer.Tick
        PreviewTimeLabelTimer.Stop()
        ' The label stays visible when Always Show Time Preview is checked.
        If Not AlwaysShowTimePreviewToolStripMenuItem.Checked Then PreviewTimeLabel.Visible = False
    End Sub

    Private Sub AlwaysShowTimePreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlwaysShowTimePreviewToolStripMenuItem.Click
        PreviewTimeLabel.Visible = AlwaysShowTimePreviewToolStripMenuItem.Checked
    End Sub

    Private Sub JumpToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JumpToToolStripMenuItem.Click
        ' The box starts at the current position; Cancel passes an empty string on to JumpTo
        ' unchanged.
        JumpTo(WMP, InputBox("Jump to (h:mm:ss):", "Jump To Specific Time", FormatTime(WMP.Ctlcontrols.currentPosition)))
    End Sub

#End Region

#Region "SmartPlaylist"

    Private Sub ShowSmartPlaylistToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowSmartPlaylistToolStripMenuItem.Click, SmartPlaylistButton.Click
        SmartPlaylistPanel.Visible = Not SmartPlaylistPanel.Visible
    End Sub

    ''' <summary>Lists the current file's folder: files with its extension, or all with Show All Files.</summary>
    Private Sub ListFolder()
        ' Addresses and missing files are not listed; SmartPlaylist keeps whatever it showed
        ' before.
        If Not File.Exists(WMP.URL) Then Return
        ' GetFullPath resolves a relative URL before the folder is taken.
        SmartPlaylist.Path = Path.GetDirectoryName(Path.GetFullPath(WMP.URL))
        ' A file "a.wav" gives the pattern "*.wav"; with Ignore File Type checked, every file
        ' matches.
        SmartPlaylist.Pattern = If(IgnoreFileTypeToolStripMenuItem.Checked, "*.*", "*" & Path.GetExtension(WMP.URL))
        SelectCurrentFile()
    End Sub

    Private Sub SelectCurrentFile()
        ' IndexOf gives -1 when the file is not listed, which clears the selection and makes the
        ' label read "File 0 of N"; a file at index 1 of 3 reads "File 2 of 3".
        SmartPlaylist.SelectedIndex = SmartPlaylist.Items.IndexOf(Path.GetFileName(WMP.URL))
        FileToolStripStatusLabel.Text = "File " & (SmartPlaylist.SelectedIndex + 1) & " of " & SmartPlaylist.Items.Count
        FileNameLabel.Text = Path.GetFileName(WMP.URL)
    End Sub

    Private Sub IgnoreFileTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IgnoreFileTypeToolStripMenuItem.Click, IgnoreFileTypeToolStripMenuItem1.Click
        ' The two Ignore File Type items mirror each other: the clicked one's state goes to the
        ' first, then to the second, and the folder is listed again with the new pattern.
        IgnoreFileTypeToolStripMenuItem.Checked = CType(sender, ToolStripMenuItem).Checked
        IgnoreFileTypeToolStripMenuItem1.Checked = IgnoreFileTypeToolStripMenuItem.Checked
        ListFolder()
    End Sub

    Private Sub SelectCurrentFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectCurrentFileToolStripMenuItem.Click, SelectCurrentFileToolStripMenuItem1.Click
        SelectCurrentFile()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click, RefreshToolStripMenuItem1.Click
        ' The current file is selected again afterwards, so the selection and "File N of M" match
        ' the refreshed list.
        SmartPlaylist.Refresh()
        SelectCurrentFile()
    End Sub

    Private Sub SmartPlaylist_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmartPlaylist.DoubleClick
        ' Without a selection nothing opens; the selected name is joined to the listed folder.
        If SmartPlaylist.SelectedIndex >= 0 Then OpenMedia(Path.Combine(SmartPlaylist.Path, SmartPlaylist.SelectedItem))
    End Sub

    Private Sub ChangeFontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeFontToolStripMenuItem.Click
        Using FD As New FontDialog With {.Font = SmartPlaylist.Font}
            If FD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then SmartPlaylist.Font = FD.Font
        End Using
    End Sub

    Private Sub ChangeSmartPlaylistSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeSmartPlaylistSizeToolStripMenuItem.Click
        ' The current width is the default answer; Cancel returns an empty string, which
        ' ChangeSmartPlaylistSize ignores.
        ChangeSmartPlaylistSize(InputBox("SmartPlaylist's width:", "Change Size", SmartPlaylistPanel.Width))
    End Sub

    Friend Sub ChangeSmartPlaylistSize(ByVal Answer As String)
        Dim Width As Integer
        ' TryParse rejects words, decimals and values beyond Integer range such as 99999999999,
        ' leaving the width as it was.
        If Integer.TryParse(Answer, Width) Then SmartPlaylistPanel.Width = Width
    End Sub

    ''' <summary>Plays the file Offset places away in SmartPlaylist; nothing past either end.</summary>
    Private Sub PlayNeighbour(ByVal Offset As Integer)
        ' Index is the playing file's position plus Offset; when the playing file is not listed,
        ' IndexOf gives -1, so an Offset of 1 lands on the first item.
        Dim Index As Integer = SmartPlaylist.Items.IndexOf(Path.GetFileName(WMP.URL)) + Offset
        ' With two items and the second playing, next gives index 2, equal to Count, so nothing
        ' opens.
        If Index >= 0 AndAlso Index < SmartPlaylist.Items.Count Then OpenMedia(Path.Combine(SmartPlaylist.Path, SmartPlaylist.Items(Index)))
    End Sub

    Private Sub PlayNextEpisodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayNextEpisodeToolStripMenuItem.Click
        PlayNeighbour(1)
    End Sub

    Private Sub PlayPreviousEpisodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayPreviousEpisodeToolStripMenuItem.Click
        PlayNeighbour(-1)
    End Sub

#End Region

#Region "Title, Properties and Volume"

    ''' <summary>The media's title: decoded or raw, and only its last number where Show Track/Episode Number Only is checked.</summary>
    Private Sub ShowTitle()
        ' With Decode URL Syntax checked, the whole URL goes through ConvertHTML; otherwise the
        ' player's media name is used.
        Dim Title As String = If(DecodeURLSyntaxToolStripMenuItem.Checked, ConvertHTML(WMP.URL), WMP.currentMedia.name)
        Dim Numbers As MatchCollection = Regex.Matches(Title, "\d+")
        ' The last run of digits wins: "Show Episode 04" becomes "04", and a title without digits
        ' stays whole.
        If ShowTrackEpisodeNumberOnlyToolStripMenuItem.Checked AndAlso Numbers.Count > 0 Then Title = Numbers(Numbers.Count - 1).Value
        EpisodeTitle.Text = Title
    End Sub

    Private Sub DecodeURLSyntaxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecodeURLSyntaxToolStripMenuItem.Click, ShowTrackEpisodeNumberOnlyToolStripMenuItem.Click
        ' No media is loaded at start-up, so toggling these options then changes nothing until a
        ' file opens.
        If WMP.currentMedia IsNot Nothing Then ShowTitle()
    End Sub

    Friend Function MovieProperties() As String
        ' The fields are joined by CR LF: name, then duration through FormatTime, then size and
        ' location taken from the current URL.
        Return "Name: " & WMP.currentMedia.name & vbCrLf & "Duration: " & FormatTime(WMP.currentMedia.duration) & vbCrLf & "Size: " & GetFileSize(WMP.URL, 2) & vbCrLf & "Location: " & GetFileLocation(WMP.URL)
    End Function

    Private Sub ShowMoviePropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMoviePropertiesToolStripMenuItem.Click
        MsgBox(MovieProperties(), MsgBoxStyle.Information, "Movie Properties")
    End Sub

    Private Sub VolumeBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeBar.ValueChanged
        ' One change updates the player, the menu's text box and the percent label, then shows the
        ' label for one VolumeLabelTimer interval.
        WMP.settings.volume = VolumeBar.Value
        VolumeToolStripTextBox.Text = VolumeBar.Value
        VolumeLabel.Text = VolumeBar.Value & "%"
        VolumeLabel.Visible = True
        VolumeLabelTimer.Stop()
        VolumeLabelTimer.Start()
    End Sub

    ''' <summary>On KeyUp: Mono gives the text box no KeyDown for Enter.</summary>
    Private Sub VolumeToolStripTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VolumeToolStripTextBox.KeyUp
        If e.KeyCode <> Keys.Enter Then Return
        ' IsNumeric runs first, and AndAlso stops there for text like "loud", so the
        ' string-to-number comparisons only see numbers; "101" fails the upper bound.
        If IsNumeric(VolumeToolStripTextBox.Text) AndAlso VolumeToolStripTextBox.Text >= 0 AndAlso VolumeToolStripTextBox.Text <= 100 Then
            VolumeBar.Value = CInt(VolumeToolStripTextBox.Text)
        End If
        ' The box is rewritten from the bar, so rejected text reverts to the current volume.
        VolumeToolStripTextBox.Text = VolumeBar.Value
        ' Focus returns the keyboard to the window after Enter.
        Focus()
    End Sub

    ''' <summary>Mono leaves the keyboard in the closed drop-down's text box: the window takes it back, after Enter's KeyUp where Enter closed it.</summary>
    Private Sub VolumeToolStripMenuItem_DropDownClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        If e.CloseReason <> ToolStripDropDownCloseReason.ItemClicked Then Focus()
    End Sub

    Private Sub VolumeLabelTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeLabelTimer.Tick
        VolumeLabel.Visible = False
        VolumeLabelTimer.Stop()
    End Sub

#End Region

#Region "Window, View, Options and Help"

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, CloseToolStripMenuItem.Click, CloseBT.Click
        ' The Close and Exit items and the caption's close button all close the form.
        Close()
    End Sub

    Private Sub MinimizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click, MinBT.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub MaximizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaximizeToolStripMenuItem.Click
        Zoom(FormWindowState.Maximized)
    End Sub

    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        Zoom(FormWindowState.Normal)
    End Sub

    ''' <summary>ZoomBT's image tells the state it was last given (Mono reads no maximized state back).</summary>
    Private Sub ZoomBT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomBT.Click
        ' The images are compared by reference: the restore image means the window was last
        ' maximized, so this click restores it.
        Zoom(If(ZoomBT.Image Is Gears.RestoreImage.Image, FormWindowState.Normal, FormWindowState.Maximized))
    End Sub

    Private Sub Zoom(ByVal State As FormWindowState)
        WindowState = State
        ' The image shows what the next click will do: restore while maximized, maximize
        ' otherwise.
        ZoomBT.Image = If(State = FormWindowState.Maximized, Gears.RestoreImage.Image, Gears.MaximizeImage.Image)
    End Sub

    ''' <summary>
    ''' Cursor position minus window location at the press, kept while dragging: a cursor at
    ''' (500,300) over a window at (400,250) stores (100,50), so a cursor at (520,310) places the
    ''' window at (420,260).
    ''' </summary>
    Private MoveOffset As Point

    Private Sub FormCaptionBar_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FormCaptionBar.MouseDown, Caption.MouseDown
        ' And binds tighter than Or: a press returns if it is not the left button, or if it lands
        ' on an item of FormCaptionBar itself; a left press on Caption always starts a drag.
        If e.Button <> MouseButtons.Left OrElse FormCaptionBar.GetItemAt(e.Location) IsNot Nothing AndAlso sender Is FormCaptionBar Then Return
        MoveOffset = Cursor.Position - New Size(Location)
        ' The drag follows the cursor by polling on MoveTimer until the button is released over
        ' either bar.
        MoveTimer.Start()
    End Sub

    Private Sub FormCaptionBar_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FormCaptionBar.MouseUp, Caption.MouseUp
        MoveTimer.Stop()
    End Sub

    Private Sub MoveTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveTimer.Tick
        Location = Cursor.Position - New Size(MoveOffset)
    End Sub

    Private Sub FullScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullScreenToolStripMenuItem.Click
        WMP.fullScreen = Not WMP.fullScreen
    End Sub

    Private Sub UseDefaultVideoSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseDefaultVideoSizeToolStripMenuItem.Click
        ' An unchecked default video size means the video is stretched to fit.
        WMP.stretchToFit = Not UseDefaultVideoSizeToolStripMenuItem.Checked
    End Sub

    Private Sub FitAniPlayerToVideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FitAniPlayerToVideoToolStripMenuItem.Click
        FitToVideo(Me, WMP)
    End Sub

    Private Sub NeverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeverToolStripMenuItem.Click, AlwaysToolStripMenuItem.Click
        ' The sender decides: Always turns on-top on, Never turns it off, and both check marks
        ' follow.
        TopMost = sender Is AlwaysToolStripMenuItem
        AlwaysToolStripMenuItem.Checked = TopMost
        NeverToolStripMenuItem.Checked = Not TopMost
    End Sub

    Private Sub UseDefaultUIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseDefaultUIToolStripMenuItem.Click
        WMP.uiMode = If(UseDefaultUIToolStripMenuItem.Checked, "full", "none")
    End Sub

    ''' <summary>
    ''' The fields are in the order left, right, top, bottom, matching the native MARGINS layout the
    ''' call expects.
    ''' </summary>
    Private Structure Margins
        Public Left, Right, Top, Bottom As Integer
    End Structure

    ''' <summary>
    ''' Returns an HRESULT; dwmapi.dll is loaded only when the function is first called.
    ''' </summary>
    <DllImport("dwmapi.dll")> _
    Private Shared Function DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, ByRef pMarInset As Margins) As Integer
    End Function

    ''' <summary>Glass over the whole window (margins of -1), or back (margins of 0).</summary>
    Private Sub UseAeroThemeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseAeroThemeToolStripMenuItem.Click
        Dim Glass As Integer = If(UseAeroThemeToolStripMenuItem.Checked, -1, 0)
        DwmExtendFrameIntoClientArea(Handle, New Margins With {.Left = Glass, .Right = Glass, .Top = Glass, .Bottom = Glass})
    End Sub

    ''' <summary>
    ''' Holds the dimming form between the check that creates it and the uncheck that disposes it.
    ''' </summary>
    Private LightsDimmer As Form

    Private Sub DimLightsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DimLightsToolStripMenuItem.Click
        ' Checking creates a dimmer through DimLights; unchecking disposes the one made last.
        If DimLightsToolStripMenuItem.Checked Then
            LightsDimmer = DimLights(Me)
        Else
            LightsDimmer.Dispose()
        End If
    End Sub

    Private Sub GetAdditionalCodecsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetAdditionalCodecsToolStripMenuItem.Click
        OpenInBrowser("http://www.cccp-project.net/")
    End Sub

    Friend Const HelpText As String = "Open a file (Ctrl+O), an address (Ctrl+U) or drop a file on the player." & vbCrLf & _
        "Spacebar: Play/Pause    Right/Left: Fast Forward/Reverse    Ctrl+S: Stop" & vbCrLf & _
        "Ctrl+Right/Ctrl+Left: Next/Previous File    Ctrl+J: Jump To Time" & vbCrLf & _
        "Enter: Full Screen (Enter or Escape returns)    Ctrl+Z: SmartPlaylist" & vbCrLf & _
        "Drag the caption bar to move the window; click the seek bar to seek."

    Private Sub HelpMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMeToolStripMenuItem.Click
        MsgBox(HelpText, MsgBoxStyle.Information, "Help Me!!")
    End Sub

    Private Sub AboutQuickTimeCloneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutQuickTimeCloneToolStripMenuItem.Click
        MsgBox(AboutText(), MsgBoxStyle.Information, "About AniPlayer")
    End Sub

    Private Sub CurrentTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentTime.Tick
        ' "h:mm tt" gives hours without a leading zero and the culture's AM/PM mark, as in 3:07
        ' PM.
        CurrentTimeLabel.Text = Date.Now.ToString("h:mm tt")
    End Sub

#End Region

End Class
