''' <summary>Window, view, options and help, through the window the program starts.</summary>
Public Class WindowTests

    ''' <summary>
    ''' Each test gets its own temporary folder for the media files it writes.
    ''' </summary>
    Private ReadOnly Folder As String = NewFolder()

    <Fact>
    Public Sub ExitAndCloseBTCloseTheWindow()
        Dim Form = NewMainForm()
        Form.ExitToolStripMenuItem.PerformClick()
        Assert.True(Form.IsDisposed)
        ' The first form is disposed by then, so a new one is needed before trying the close
        ' button.
        Form = NewMainForm()
        Form.CloseBT.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub MaximizeRestoreAndZoomBTShowTheImageOfEachState()
        Dim Form = NewMainForm()
        ' The zoom button shows the image of the state it would switch to: restore while
        ' maximized, maximize otherwise.
        Form.MaximizeToolStripMenuItem.PerformClick()
        Assert.Same(Gears.RestoreImage.Image, Form.ZoomBT.Image)
        Form.ZoomBT.PerformClick()
        Assert.Same(Gears.MaximizeImage.Image, Form.ZoomBT.Image)
        Form.ZoomBT.PerformClick()
        Assert.Same(Gears.RestoreImage.Image, Form.ZoomBT.Image)
        Form.RestoreToolStripMenuItem.PerformClick()
        Assert.Same(Gears.MaximizeImage.Image, Form.ZoomBT.Image)
    End Sub

    <Fact>
    Public Sub MinBTMinimizesTheWindow()
        Dim Form = NewMainForm()
        Form.MinBT.PerformClick()
        ' Wait pumps messages so that the minimize can take effect before the state is read.
        Wait(500)
        Assert.Equal(FormWindowState.Minimized, Form.WindowState)
    End Sub

    <Fact>
    Public Sub DraggingTheCaptionMovesTheWindowButAMenuDoesNot()
        Dim Form = NewMainForm()
        ' The press lands just inside the File menu's bounds on the caption bar, so it must not
        ' start moving the window.
        Raise(Form.FormCaptionBar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, Form.FileToolStripMenuItem.Bounds.X + 2, 5, 0))
        Assert.False(Form.MoveTimer.Enabled)
        ' The cursor starts 40 by 5 pixels from the form's corner. Each tick keeps that offset: a
        ' form at (100, 100) with the cursor moved from (140, 105) to (170, 125) goes to (130,
        ' 120).
        Cursor.Position = Form.Location + New Size(40, 5)
        Raise(Form.Caption, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.True(Form.MoveTimer.Enabled)
        Cursor.Position += New Size(30, 20)
        Raise(Form.MoveTimer, "OnTick", EventArgs.Empty)
        Assert.Equal(Cursor.Position - New Size(40, 5), Form.Location)
        ' Releasing the button stops the timer, so later cursor moves leave the window where it
        ' is.
        Raise(Form.Caption, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.False(Form.MoveTimer.Enabled)
    End Sub

    <Fact>
    Public Sub EnterFillsTheScreenWithTheVideoAndEnterOrEscapeReturns()
        Dim Form = NewMainForm()
        Form.OpenMedia(WriteWav(Path.Combine(Folder, "a.wav"), 5))
        Dim Bounds As Rectangle = Form.Bounds
        PressKey(Form, Keys.Enter)
        Assert.True(Form.WMP.fullScreen)
        ' In full screen, the form takes the whole screen and the player fills the form's client
        ' area.
        Assert.Equal(Screen.FromControl(Form).Bounds, Form.Bounds)
        Assert.Equal(Form.ClientRectangle, Form.WMP.Bounds)
        PressKey(Form, Keys.Escape)
        Assert.False(Form.WMP.fullScreen)
        ' Escape must put the form back at the bounds it had before.
        Assert.Equal(Bounds, Form.Bounds)
        PressKey(Form, Keys.Enter)
        Wait(500)
        ' After half a second, the pixel where the caption bar sits must be black, so the
        ' full-screen video covers the caption.
        Assert.Equal(Color.Black.ToArgb(), ScreenColor(Form.FormCaptionBar.PointToScreen(New Point(5, 5))).ToArgb())
        PressKey(Form, Keys.Enter)
        Assert.False(Form.WMP.fullScreen)
    End Sub

    <Fact>
    Public Sub UseDefaultVideoSizeAndMicrosoftsUISetThePlayer()
        Dim Form = NewMainForm()
        Assert.True(Form.WMP.stretchToFit)
        Assert.Equal("none", Form.WMP.uiMode)
        Form.UseDefaultVideoSizeToolStripMenuItem.PerformClick()
        Form.UseDefaultUIToolStripMenuItem.PerformClick()
        Assert.False(Form.WMP.stretchToFit)
        Assert.Equal("full", Form.WMP.uiMode)
    End Sub

    <Fact>
    Public Sub FitToVideoGivesThePlayerTheFrameSizeAndMediaWithNoFrameChangesNothing()
        Dim Form = NewMainForm()
        ' 250 frames of 40000 microseconds make 10 seconds at 320 by 240. A WAVE file has no frame
        ' size, so fitting to it keeps that size.
        Form.OpenMedia(WriteAvi(Path.Combine(Folder, "movie.avi"), 250, 40000, 320, 240))
        Form.FitAniPlayerToVideoToolStripMenuItem.PerformClick()
        Assert.Equal(New Size(320, 240), Form.WMP.Size)
        Form.OpenMedia(WriteWav(Path.Combine(Folder, "a.wav"), 1))
        Form.FitAniPlayerToVideoToolStripMenuItem.PerformClick()
        Assert.Equal(New Size(320, 240), Form.WMP.Size)
    End Sub

    <Fact>
    Public Sub OnTopChecksOnlyTheChosenOne()
        Dim Form = NewMainForm()
        Form.AlwaysToolStripMenuItem.PerformClick()
        Assert.True(Form.TopMost)
        ' Choosing one option must clear the check on the other.
        Assert.True(Form.AlwaysToolStripMenuItem.Checked And Not Form.NeverToolStripMenuItem.Checked)
        Form.NeverToolStripMenuItem.PerformClick()
        Assert.False(Form.TopMost)
        Assert.True(Form.NeverToolStripMenuItem.Checked And Not Form.AlwaysToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub AeroThemeStaysDisabledWithoutWindowsNT6()
        Dim Form = NewMainForm()
        Assert.Equal(Environment.OSVersion.Version.ToString(), Gears.OSVersionLabel.Text)
        ' The Aero item stays off on a system that is not Windows NT 6.
        Assert.False(Form.UseAeroThemeToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub DimLightsCoversTheScreenAndGoesAgain()
        Dim Form = NewMainForm()
        Form.DimLightsToolStripMenuItem.PerformClick()
        ' Single fails unless exactly one open form is borderless and black, so the dimmer must be
        ' one window.
        Dim Dimmer As Form = Application.OpenForms.Cast(Of Form)().Single(Function(F) F.FormBorderStyle = FormBorderStyle.None AndAlso F.BackColor = Color.Black)
        Assert.Equal(Screen.FromControl(Form).Bounds, Dimmer.Bounds)
        Form.DimLightsToolStripMenuItem.PerformClick()
        Assert.True(Dimmer.IsDisposed)
    End Sub

    <Fact>
    Public Sub GetAdditionalCodecsOpensTheCodecPackPageInTheBrowser()
        Dim Form = NewMainForm()
        ' The browser call is caught by a recording xdg-open placed first on the PATH.
        Assert.Equal("http://www.cccp-project.net/", OpenedInBrowser(AddressOf Form.GetAdditionalCodecsToolStripMenuItem.PerformClick))
    End Sub

    <Fact>
    Public Sub HelpAndAboutTellTheKeysAndTheProgram()
        ' HelpText is read from the class itself, without any window being built.
        Assert.Contains("Spacebar: Play/Pause", AniPlayer.MainForm.HelpText)
        Assert.Equal("AniPlayer 1.0.0.0" & vbCrLf & "Copyright © AniPlayer developers", AniPlayer.AboutText())
    End Sub

    <Fact>
    Public Sub CurrentTimeShowsTheTimeOfDay()
        Dim Form = NewMainForm()
        Raise(Form.CurrentTime, "OnTick", EventArgs.Empty)
        Assert.Equal(Date.Now.ToString("h:mm tt"), Form.CurrentTimeLabel.Text)
    End Sub

End Class
