''' <summary>Window, options, tray, clock and about, through the window the program starts.</summary>
Public Class WindowTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test writes into a folder of its own.
    ''' </summary>
    Private ReadOnly Folder As String = NewFolder()

    <Fact>
    Public Sub CloseAndTheTraysExitEndTheWindowAndHideTheIcon()
        ' Each item runs on a fresh window; either must dispose it and leave no tray icon behind.
        For Each Item As Func(Of AniPlayer.MainForm, ToolStripMenuItem) In {Function(F As AniPlayer.MainForm) F.CloseToolStripMenuItem, Function(F As AniPlayer.MainForm) F.ExitToolStripMenuItem}
            Dim Form = NewMainForm()
            Item(Form).PerformClick()
            Assert.True(Form.IsDisposed)
            Assert.False(Form.MainNotifyIcon.Visible)
        Next
    End Sub

    <Fact>
    Public Sub EnterFillsTheScreenEscapeReturnsAndFitToVideoTakesTheFrameSize()
        Dim Form = NewMainForm()
        ' The 320 × 240 video gives the frame size that Fit To Video must copy to the player.
        Form.OpenMedia(WriteAvi(Path.Combine(Folder, "movie.avi"), 250, 40000, 320, 240))
        Raise(Form, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.True(Form.WMP.fullScreen)
        ' In full screen the whole window covers the screen it is on, not only the player.
        Assert.Equal(Screen.FromControl(Form).Bounds, Form.Bounds)
        Raise(Form, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.False(Form.WMP.fullScreen)
        Form.FitAniPlayerXToInputToolStripMenuItem.PerformClick()
        Assert.Equal(New Size(320, 240), Form.WMP.Size)
    End Sub

    <Fact>
    Public Sub OnTopAlwaysOnlyWhilePlayingOrNever()
        Dim Form = NewMainForm()
        Assert.False(Form.TopMost)
        Form.AlwaysToolStripMenuItem.PerformClick()
        Assert.True(Form.TopMost)
        ' When Playing unchecks Always and drops on-top until media plays; pausing through the
        ' Play item drops it again.
        Form.WhenPlayingToolStripMenuItem.PerformClick()
        Assert.Equal({False, True, False}, {Form.AlwaysToolStripMenuItem.Checked, Form.WhenPlayingToolStripMenuItem.Checked, Form.NeverToolStripMenuItem.Checked})
        Assert.False(Form.TopMost)
        Form.OpenMedia(WriteWav(Path.Combine(Folder, "a.wav"), 5))
        Assert.True(Form.TopMost)
        Form.PlayToolStripMenuItem.PerformClick()
        Assert.False(Form.TopMost)
        ' The second click resumes play, so Never is seen to win over media that is playing.
        Form.PlayToolStripMenuItem.PerformClick()
        Form.NeverToolStripMenuItem.PerformClick()
        Assert.False(Form.TopMost)
    End Sub

    <Fact>
    Public Sub DimLightsCoversTheScreenAndGoesAgain()
        Dim Form = NewMainForm()
        Form.DimDesktopToolStripMenuItem.PerformClick()
        ' The dimmer is found as the only open borderless black form and must match the screen's
        ' bounds.
        Dim Dimmer As Form = Application.OpenForms.Cast(Of Form)().Single(Function(F) F.FormBorderStyle = FormBorderStyle.None AndAlso F.BackColor = Color.Black)
        Assert.Equal(Screen.FromControl(Form).Bounds, Dimmer.Bounds)
        Dimmer.BringToFront()
        ' After a click on the dimmer the search box's white shows through at that point, so the
        ' dimmer no longer covers the window.
        Raise(Dimmer, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Wait(500)
        Assert.Equal(Color.White.ToArgb(), ScreenColor(Form.SearchTextBox.PointToScreen(New Point(5, 5))).ToArgb())
        Form.DimDesktopToolStripMenuItem.PerformClick()
        Assert.True(Dimmer.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheTrayIconShowsAndHidesAndShowAniPlayerXBringsTheWindowBack()
        Dim Form = NewMainForm()
        ' Hiding the tray icon is its own option; minimising to the tray hides the window and
        ' shows the icon anyway.
        Form.ShowIconInSystemTrayToolStripMenuItem.PerformClick()
        Assert.False(Form.MainNotifyIcon.Visible)
        Form.MinimizeToSystemTrayToolStripMenuItem.PerformClick()
        Dim Location As Point = Form.Location
        Form.WindowState = FormWindowState.Minimized
        Wait(500)
        Assert.False(Form.Visible)
        Assert.True(Form.MainNotifyIcon.Visible)
        ' Show brings the window back in the normal state at the same place and hides the icon
        ' again.
        Form.ShowAniPlayerXToolStripMenuItem.PerformClick()
        Wait(500)
        Assert.True(Form.Visible)
        Assert.Equal(FormWindowState.Normal, Form.WindowState)
        Assert.Equal(Location, Form.Location)
        Assert.False(Form.MainNotifyIcon.Visible)
    End Sub

    <Fact>
    Public Sub TheClockShowsAndSaysTheTimeAndNoLowBatteryWithoutOne()
        Dim Form = NewMainForm()
        ' The clock item reads hours without a leading zero, minutes and the AM/PM mark.
        Raise(Form.CurrentTime, "OnTick", EventArgs.Empty)
        Assert.Equal(Date.Now.ToString("h:mm tt"), Form.TimeToolStripMenuItem.Text)
        Assert.False(Form.LowBatteryToolStripMenuItem.Visible)
        Dim Said As New StringWriter
        Dim Output As TextWriter = Console.Out
        ' Console output is caught so the spoken text can be checked; Finally puts the old writer
        ' back even if the click throws, so later tests keep the normal console.
        Console.SetOut(Said)
        Try
            Form.TimeToolStripMenuItem.PerformClick()
        Finally
            Console.SetOut(Output)
        End Try
        Assert.Equal("The time is " & Form.TimeToolStripMenuItem.Text, Said.ToString().Trim())
    End Sub

    <Fact>
    Public Sub GetAdditionalCodecsAndAboutAniPlayerX()
        Dim Form = NewMainForm()
        Assert.Equal("http://www.cccp-project.net/", OpenedInBrowser(AddressOf Form.GetAdditionalCodecsToolStripMenuItem.PerformClick))
        Assert.Equal("AniPlayer X 1.0.0.0" & vbCrLf & "Copyright © AniPlayer developers", AniPlayer.AboutText())
    End Sub

End Class
