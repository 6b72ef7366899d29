<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MainToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.EpisodeTitle = New System.Windows.Forms.Label
        Me.EpisodeTitleContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DecodeURLSyntaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmartPlaylistButton = New System.Windows.Forms.PictureBox
        Me.StopButton = New System.Windows.Forms.PictureBox
        Me.ForwardButton = New System.Windows.Forms.PictureBox
        Me.ReverseButton = New System.Windows.Forms.PictureBox
        Me.OpenFileBox = New System.Windows.Forms.PictureBox
        Me.Duration = New System.Windows.Forms.Label
        Me.TotalTimeLabel = New System.Windows.Forms.Label
        Me.CurrentTimeLabel = New System.Windows.Forms.Label
        Me.SeekBar = New System.Windows.Forms.ProgressBar
        Me.CloseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SFD = New System.Windows.Forms.SaveFileDialog
        Me.MoveTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DurationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CaptionBarMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaximizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.StatusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.VolumeBar = New System.Windows.Forms.TrackBar
        Me.Caption = New System.Windows.Forms.Label
        Me.FormCaptionBar = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.OpenFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenURLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PlayNextEpisodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayPreviousEpisodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UseDefaultVideoSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FitAniPlayerToVideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ShowSmartPlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowMoviePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlaybackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FastForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FastReverseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReplayFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.VolumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VolumeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.JumpToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UseDefaultUIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UseAeroThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.AlwaysShowTimePreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmartPlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IgnoreFileTypeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectCurrentFileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ChangeFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeSmartPlaylistSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.RefreshToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TurnRepeatOnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DimLightsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GetAdditionalCodecsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutQuickTimeCloneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.VolumeLabel = New System.Windows.Forms.Label
        Me.MainStatusStrip = New System.Windows.Forms.StatusStrip
        Me.VolumeLabelTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolboxButtons = New System.Windows.Forms.ToolStrip
        Me.MinBT = New System.Windows.Forms.ToolStripButton
        Me.ZoomBT = New System.Windows.Forms.ToolStripButton
        Me.CloseBT = New System.Windows.Forms.ToolStripButton
        Me.CurrentTime = New System.Windows.Forms.Timer(Me.components)
        Me.PreviewTimeLabel = New System.Windows.Forms.Label
        Me.PreviewTimeLabelTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SmartPlaylistContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IgnoreFileTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectCurrentFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmartPlaylistPanel = New System.Windows.Forms.Panel
        Me.SmartPlaylist = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.SmartPlaylistStatusStrip = New System.Windows.Forms.StatusStrip
        Me.FileToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.FileNameLabel = New System.Windows.Forms.Label
        Me.MusicPicBox = New System.Windows.Forms.PictureBox
        Me.PlayButton = New System.Windows.Forms.PictureBox
        Me.WMP = New AxWMPLib.AxWindowsMediaPlayer
        Me.EpisodeTitleContextMenuStrip.SuspendLayout()
        CType(Me.SmartPlaylistButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ForwardButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReverseButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenFileBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CaptionBarMenuStrip.SuspendLayout()
        CType(Me.VolumeBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormCaptionBar.SuspendLayout()
        Me.ToolboxButtons.SuspendLayout()
        Me.SmartPlaylistContextMenuStrip.SuspendLayout()
        Me.SmartPlaylistPanel.SuspendLayout()
        Me.SmartPlaylistStatusStrip.SuspendLayout()
        CType(Me.MusicPicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainToolTip
        '
        Me.MainToolTip.BackColor = System.Drawing.Color.Black
        Me.MainToolTip.ForeColor = System.Drawing.Color.White
        '
        'EpisodeTitle
        '
        Me.EpisodeTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EpisodeTitle.AutoSize = True
        Me.EpisodeTitle.ContextMenuStrip = Me.EpisodeTitleContextMenuStrip
        Me.EpisodeTitle.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EpisodeTitle.ForeColor = System.Drawing.Color.White
        Me.EpisodeTitle.Location = New System.Drawing.Point(0, 422)
        Me.EpisodeTitle.Name = "EpisodeTitle"
        Me.EpisodeTitle.Size = New System.Drawing.Size(73, 15)
        Me.EpisodeTitle.TabIndex = 26
        Me.EpisodeTitle.Text = "Jane Doe"
        Me.EpisodeTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MainToolTip.SetToolTip(Me.EpisodeTitle, "Current Episode/Track Number")
        '
        'EpisodeTitleContextMenuStrip
        '
        Me.EpisodeTitleContextMenuStrip.BackColor = System.Drawing.Color.Black
        Me.EpisodeTitleContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DecodeURLSyntaxToolStripMenuItem, Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem})
        Me.EpisodeTitleContextMenuStrip.Name = "EpisodeTitleContextMenuStrip"
        Me.EpisodeTitleContextMenuStrip.Size = New System.Drawing.Size(257, 48)
        '
        'DecodeURLSyntaxToolStripMenuItem
        '
        Me.DecodeURLSyntaxToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DecodeURLSyntaxToolStripMenuItem.Checked = True
        Me.DecodeURLSyntaxToolStripMenuItem.CheckOnClick = True
        Me.DecodeURLSyntaxToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DecodeURLSyntaxToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.DecodeURLSyntaxToolStripMenuItem.Name = "DecodeURLSyntaxToolStripMenuItem"
        Me.DecodeURLSyntaxToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DecodeURLSyntaxToolStripMenuItem.Text = "&Decode URL Syntax"
        '
        'ShowTrackEpisodeNumberOnlyToolStripMenuItem
        '
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem.Checked = True
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem.CheckOnClick = True
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem.Name = "ShowTrackEpisodeNumberOnlyToolStripMenuItem"
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ShowTrackEpisodeNumberOnlyToolStripMenuItem.Text = "&Show Track/Episode Number Only"
        '
        'SmartPlaylistButton
        '
        Me.SmartPlaylistButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SmartPlaylistButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SmartPlaylistButton.Enabled = False
        Me.SmartPlaylistButton.Image = CType(resources.GetObject("SmartPlaylistButton.Image"), System.Drawing.Image)
        Me.SmartPlaylistButton.Location = New System.Drawing.Point(626, 404)
        Me.SmartPlaylistButton.Name = "SmartPlaylistButton"
        Me.SmartPlaylistButton.Size = New System.Drawing.Size(15, 15)
        Me.SmartPlaylistButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SmartPlaylistButton.TabIndex = 29
        Me.SmartPlaylistButton.TabStop = False
        Me.MainToolTip.SetToolTip(Me.SmartPlaylistButton, "Show/Hide SmartPlaylist")
        '
        'StopButton
        '
        Me.StopButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.StopButton.BackColor = System.Drawing.Color.Transparent
        Me.StopButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StopButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopButton.Image = CType(resources.GetObject("StopButton.Image"), System.Drawing.Image)
        Me.StopButton.Location = New System.Drawing.Point(229, 400)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(25, 25)
        Me.StopButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StopButton.TabIndex = 24
        Me.StopButton.TabStop = False
        Me.MainToolTip.SetToolTip(Me.StopButton, "Stop Media Playback")
        '
        'ForwardButton
        '
        Me.ForwardButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ForwardButton.BackColor = System.Drawing.Color.Transparent
        Me.ForwardButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ForwardButton.Image = CType(resources.GetObject("ForwardButton.Image"), System.Drawing.Image)
        Me.ForwardButton.Location = New System.Drawing.Point(352, 400)
        Me.ForwardButton.Name = "ForwardButton"
        Me.ForwardButton.Size = New System.Drawing.Size(30, 25)
        Me.ForwardButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ForwardButton.TabIndex = 16
        Me.ForwardButton.TabStop = False
        Me.MainToolTip.SetToolTip(Me.ForwardButton, "Fast Foward (Right Arrow Key)")
        '
        'ReverseButton
        '
        Me.ReverseButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ReverseButton.BackColor = System.Drawing.Color.Transparent
        Me.ReverseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReverseButton.Image = CType(resources.GetObject("ReverseButton.Image"), System.Drawing.Image)
        Me.ReverseButton.Location = New System.Drawing.Point(260, 400)
        Me.ReverseButton.Name = "ReverseButton"
        Me.ReverseButton.Size = New System.Drawing.Size(30, 25)
        Me.ReverseButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ReverseButton.TabIndex = 15
        Me.ReverseButton.TabStop = False
        Me.MainToolTip.SetToolTip(Me.ReverseButton, "Reverse (Left Arrow Key)")
        '
        'OpenFileBox
        '
        Me.OpenFileBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpenFileBox.BackColor = System.Drawing.Color.Transparent
        Me.OpenFileBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenFileBox.Image = CType(resources.GetObject("OpenFileBox.Image"), System.Drawing.Image)
        Me.OpenFileBox.Location = New System.Drawing.Point(0, 404)
        Me.OpenFileBox.Name = "OpenFileBox"
        Me.OpenFileBox.Size = New System.Drawing.Size(15, 15)
        Me.OpenFileBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.OpenFileBox.TabIndex = 12
        Me.OpenFileBox.TabStop = False
        Me.MainToolTip.SetToolTip(Me.OpenFileBox, "Quick Access Button")
        '
        'Duration
        '
        Me.Duration.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Duration.AutoSize = True
        Me.Duration.BackColor = System.Drawing.Color.Transparent
        Me.Duration.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Duration.ForeColor = System.Drawing.Color.White
        Me.Duration.Location = New System.Drawing.Point(-1, 387)
        Me.Duration.Name = "Duration"
        Me.Duration.Size = New System.Drawing.Size(48, 15)
        Me.Duration.TabIndex = 1
        Me.Duration.Text = "0:00:00"
        Me.Duration.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalTimeLabel
        '
        Me.TotalTimeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalTimeLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTimeLabel.ForeColor = System.Drawing.Color.White
        Me.TotalTimeLabel.Location = New System.Drawing.Point(522, 387)
        Me.TotalTimeLabel.Name = "TotalTimeLabel"
        Me.TotalTimeLabel.Size = New System.Drawing.Size(120, 15)
        Me.TotalTimeLabel.TabIndex = 2
        Me.TotalTimeLabel.Text = "-0:00:00 / 0:00:00"
        Me.TotalTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurrentTimeLabel
        '
        Me.CurrentTimeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.CurrentTimeLabel.Font = New System.Drawing.Font("Candara", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTimeLabel.ForeColor = System.Drawing.Color.Gainsboro
        Me.CurrentTimeLabel.Location = New System.Drawing.Point(572, 419)
        Me.CurrentTimeLabel.Name = "CurrentTimeLabel"
        Me.CurrentTimeLabel.Size = New System.Drawing.Size(70, 18)
        Me.CurrentTimeLabel.TabIndex = 25
        Me.CurrentTimeLabel.Text = "12:59 PM"
        Me.CurrentTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeekBar
        '
        Me.SeekBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SeekBar.Location = New System.Drawing.Point(0, 372)
        Me.SeekBar.Maximum = 1000
        Me.SeekBar.Name = "SeekBar"
        Me.SeekBar.Size = New System.Drawing.Size(642, 15)
        Me.SeekBar.Step = 1
        Me.SeekBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SeekBar.TabIndex = 7
        '
        'CloseTimer
        '
        Me.CloseTimer.Interval = 5
        '
        'SFD
        '
        Me.SFD.RestoreDirectory = True
        '
        'MoveTimer
        '
        Me.MoveTimer.Interval = 10
        '
        'DurationTimer
        '
        Me.DurationTimer.Interval = 500
        '
        'CaptionBarMenuStrip
        '
        Me.CaptionBarMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreToolStripMenuItem, Me.MinimizeToolStripMenuItem, Me.MaximizeToolStripMenuItem, Me.ToolStripSeparator4, Me.CloseToolStripMenuItem})
        Me.CaptionBarMenuStrip.Name = "CaptionBarMenuStrip"
        Me.CaptionBarMenuStrip.Size = New System.Drawing.Size(148, 98)
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Image = CType(resources.GetObject("RestoreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.RestoreToolStripMenuItem.Text = "&Restore"
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.Image = CType(resources.GetObject("MinimizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MinimizeToolStripMenuItem.Text = "Mi&nimize"
        '
        'MaximizeToolStripMenuItem
        '
        Me.MaximizeToolStripMenuItem.Image = CType(resources.GetObject("MaximizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MaximizeToolStripMenuItem.Name = "MaximizeToolStripMenuItem"
        Me.MaximizeToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MaximizeToolStripMenuItem.Text = "Ma&ximize"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(144, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseToolStripMenuItem.Image = CType(resources.GetObject("CloseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoEllipsis = True
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.StatusLabel.Location = New System.Drawing.Point(2, 26)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(51, 21)
        Me.StatusLabel.TabIndex = 17
        Me.StatusLabel.Text = "Ready"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatusLabel.Visible = False
        '
        'StatusTimer
        '
        Me.StatusTimer.Interval = 5000
        '
        'VolumeBar
        '
        Me.VolumeBar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.VolumeBar.AutoSize = False
        Me.VolumeBar.BackColor = System.Drawing.Color.Black
        Me.VolumeBar.Location = New System.Drawing.Point(388, 400)
        Me.VolumeBar.Maximum = 100
        Me.VolumeBar.Name = "VolumeBar"
        Me.VolumeBar.Size = New System.Drawing.Size(100, 25)
        Me.VolumeBar.TabIndex = 18
        Me.VolumeBar.TabStop = False
        Me.VolumeBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.VolumeBar.Value = 50
        '
        'Caption
        '
        Me.Caption.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Caption.BackColor = System.Drawing.Color.Transparent
        Me.Caption.ContextMenuStrip = Me.CaptionBarMenuStrip
        Me.Caption.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Caption.Location = New System.Drawing.Point(287, 0)
        Me.Caption.Name = "Caption"
        Me.Caption.Size = New System.Drawing.Size(69, 21)
        Me.Caption.TabIndex = 10
        Me.Caption.Text = "AniPlayer"
        Me.Caption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormCaptionBar
        '
        Me.FormCaptionBar.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.FormCaptionBar.AutoSize = False
        Me.FormCaptionBar.BackColor = System.Drawing.Color.Transparent
        Me.FormCaptionBar.ContextMenuStrip = Me.CaptionBarMenuStrip
        Me.FormCaptionBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.PlaybackToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.FormCaptionBar.Location = New System.Drawing.Point(0, 0)
        Me.FormCaptionBar.Name = "FormCaptionBar"
        Me.FormCaptionBar.Size = New System.Drawing.Size(642, 22)
        Me.FormCaptionBar.TabIndex = 5
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewPlayerToolStripMenuItem, Me.ToolStripSeparator3, Me.OpenFileToolStripMenuItem, Me.OpenURLToolStripMenuItem, Me.ToolStripSeparator13, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator2, Me.PlayNextEpisodeToolStripMenuItem, Me.PlayPreviousEpisodeToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 18)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewPlayerToolStripMenuItem
        '
        Me.NewPlayerToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NewPlayerToolStripMenuItem.Name = "NewPlayerToolStripMenuItem"
        Me.NewPlayerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewPlayerToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.NewPlayerToolStripMenuItem.Text = "&New Player"
        Me.NewPlayerToolStripMenuItem.ToolTipText = "Open a New Player"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(228, 6)
        '
        'OpenFileToolStripMenuItem
        '
        Me.OpenFileToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OpenFileToolStripMenuItem.Name = "OpenFileToolStripMenuItem"
        Me.OpenFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenFileToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.OpenFileToolStripMenuItem.Text = "&Open File"
        Me.OpenFileToolStripMenuItem.ToolTipText = "Open Media From File"
        '
        'OpenURLToolStripMenuItem
        '
        Me.OpenURLToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OpenURLToolStripMenuItem.Name = "OpenURLToolStripMenuItem"
        Me.OpenURLToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.OpenURLToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.OpenURLToolStripMenuItem.Text = "Open &URL"
        Me.OpenURLToolStripMenuItem.ToolTipText = "Open Media From URL"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(228, 6)
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Enabled = False
        Me.SaveAsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.SaveAsToolStripMenuItem.Text = "&Save Media As..."
        Me.SaveAsToolStripMenuItem.ToolTipText = "Saves Currently Playing Media"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(228, 6)
        '
        'PlayNextEpisodeToolStripMenuItem
        '
        Me.PlayNextEpisodeToolStripMenuItem.Enabled = False
        Me.PlayNextEpisodeToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.PlayNextEpisodeToolStripMenuItem.Name = "PlayNextEpisodeToolStripMenuItem"
        Me.PlayNextEpisodeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.PlayNextEpisodeToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.PlayNextEpisodeToolStripMenuItem.Text = "P&lay Next File"
        Me.PlayNextEpisodeToolStripMenuItem.ToolTipText = "Plays Next File"
        '
        'PlayPreviousEpisodeToolStripMenuItem
        '
        Me.PlayPreviousEpisodeToolStripMenuItem.Enabled = False
        Me.PlayPreviousEpisodeToolStripMenuItem.Name = "PlayPreviousEpisodeToolStripMenuItem"
        Me.PlayPreviousEpisodeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.PlayPreviousEpisodeToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.PlayPreviousEpisodeToolStripMenuItem.Text = "Play &Previous File"
        Me.PlayPreviousEpisodeToolStripMenuItem.ToolTipText = "Plays Previous File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(228, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        Me.ExitToolStripMenuItem.ToolTipText = "Close Window"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullScreenToolStripMenuItem, Me.UseDefaultVideoSizeToolStripMenuItem, Me.FitAniPlayerToVideoToolStripMenuItem, Me.ToolStripSeparator11, Me.ShowSmartPlaylistToolStripMenuItem, Me.ShowMoviePropertiesToolStripMenuItem})
        Me.ViewToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 18)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.Enabled = False
        Me.FullScreenToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        Me.FullScreenToolStripMenuItem.ShortcutKeyDisplayString = "Enter"
        Me.FullScreenToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.FullScreenToolStripMenuItem.Text = "&Full Screen"
        Me.FullScreenToolStripMenuItem.ToolTipText = "Full Screen"
        '
        'UseDefaultVideoSizeToolStripMenuItem
        '
        Me.UseDefaultVideoSizeToolStripMenuItem.CheckOnClick = True
        Me.UseDefaultVideoSizeToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.UseDefaultVideoSizeToolStripMenuItem.Name = "UseDefaultVideoSizeToolStripMenuItem"
        Me.UseDefaultVideoSizeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.UseDefaultVideoSizeToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.UseDefaultVideoSizeToolStripMenuItem.Text = "Use &Default Video Size"
        '
        'FitAniPlayerToVideoToolStripMenuItem
        '
        Me.FitAniPlayerToVideoToolStripMenuItem.Enabled = False
        Me.FitAniPlayerToVideoToolStripMenuItem.Name = "FitAniPlayerToVideoToolStripMenuItem"
        Me.FitAniPlayerToVideoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.FitAniPlayerToVideoToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.FitAniPlayerToVideoToolStripMenuItem.Text = "Fit &AniPlayer to Video"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(265, 6)
        '
        'ShowSmartPlaylistToolStripMenuItem
        '
        Me.ShowSmartPlaylistToolStripMenuItem.Enabled = False
        Me.ShowSmartPlaylistToolStripMenuItem.Name = "ShowSmartPlaylistToolStripMenuItem"
        Me.ShowSmartPlaylistToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.ShowSmartPlaylistToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ShowSmartPlaylistToolStripMenuItem.Text = "&Show SmartPlaylist"
        '
        'ShowMoviePropertiesToolStripMenuItem
        '
        Me.ShowMoviePropertiesToolStripMenuItem.Enabled = False
        Me.ShowMoviePropertiesToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ShowMoviePropertiesToolStripMenuItem.Name = "ShowMoviePropertiesToolStripMenuItem"
        Me.ShowMoviePropertiesToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ShowMoviePropertiesToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ShowMoviePropertiesToolStripMenuItem.Text = "Show Movie &Properties"
        '
        'PlaybackToolStripMenuItem
        '
        Me.PlaybackToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayToolStripMenuItem, Me.StopToolStripMenuItem, Me.FastForwardToolStripMenuItem, Me.FastReverseToolStripMenuItem, Me.ReplayFileToolStripMenuItem, Me.ToolStripSeparator5, Me.VolumeToolStripMenuItem, Me.JumpToToolStripMenuItem})
        Me.PlaybackToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.PlaybackToolStripMenuItem.Name = "PlaybackToolStripMenuItem"
        Me.PlaybackToolStripMenuItem.Size = New System.Drawing.Size(66, 18)
        Me.PlaybackToolStripMenuItem.Text = "&Playback"
        '
        'PlayToolStripMenuItem
        '
        Me.PlayToolStripMenuItem.Enabled = False
        Me.PlayToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayToolStripMenuItem.Name = "PlayToolStripMenuItem"
        Me.PlayToolStripMenuItem.ShortcutKeyDisplayString = "Spacebar"
        Me.PlayToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.PlayToolStripMenuItem.Text = "&Play"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Enabled = False
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.StopToolStripMenuItem.Text = "&Stop"
        '
        'FastForwardToolStripMenuItem
        '
        Me.FastForwardToolStripMenuItem.Enabled = False
        Me.FastForwardToolStripMenuItem.Name = "FastForwardToolStripMenuItem"
        Me.FastForwardToolStripMenuItem.ShortcutKeyDisplayString = "Right"
        Me.FastForwardToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.FastForwardToolStripMenuItem.Text = "Fast &Forward"
        '
        'FastReverseToolStripMenuItem
        '
        Me.FastReverseToolStripMenuItem.Enabled = False
        Me.FastReverseToolStripMenuItem.Name = "FastReverseToolStripMenuItem"
        Me.FastReverseToolStripMenuItem.ShortcutKeyDisplayString = "Left"
        Me.FastReverseToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.FastReverseToolStripMenuItem.Text = "Fast &Reverse"
        '
        'ReplayFileToolStripMenuItem
        '
        Me.ReplayFileToolStripMenuItem.Enabled = False
        Me.ReplayFileToolStripMenuItem.Name = "ReplayFileToolStripMenuItem"
        Me.ReplayFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ReplayFileToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ReplayFileToolStripMenuItem.Text = "Replay &File"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(229, 6)
        '
        'VolumeToolStripMenuItem
        '
        Me.VolumeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VolumeToolStripTextBox})
        Me.VolumeToolStripMenuItem.Name = "VolumeToolStripMenuItem"
        Me.VolumeToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.VolumeToolStripMenuItem.Text = "&Volume"
        '
        'VolumeToolStripTextBox
        '
        Me.VolumeToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolumeToolStripTextBox.MaxLength = 3
        Me.VolumeToolStripTextBox.Name = "VolumeToolStripTextBox"
        Me.VolumeToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VolumeToolStripTextBox.Text = "50"
        Me.VolumeToolStripTextBox.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'JumpToToolStripMenuItem
        '
        Me.JumpToToolStripMenuItem.Enabled = False
        Me.JumpToToolStripMenuItem.Name = "JumpToToolStripMenuItem"
        Me.JumpToToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.JumpToToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.JumpToToolStripMenuItem.Text = "Jump To Specific &Time"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UseDefaultUIToolStripMenuItem, Me.UseAeroThemeToolStripMenuItem, Me.ToolStripSeparator10, Me.AlwaysShowTimePreviewToolStripMenuItem, Me.OnTopToolStripMenuItem, Me.SmartPlaylistToolStripMenuItem, Me.ToolStripSeparator7, Me.TurnRepeatOnToolStripMenuItem, Me.DimLightsToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 18)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'UseDefaultUIToolStripMenuItem
        '
        Me.UseDefaultUIToolStripMenuItem.CheckOnClick = True
        Me.UseDefaultUIToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.UseDefaultUIToolStripMenuItem.Name = "UseDefaultUIToolStripMenuItem"
        Me.UseDefaultUIToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.UseDefaultUIToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.UseDefaultUIToolStripMenuItem.Text = "Use &Microsoft's UI"
        '
        'UseAeroThemeToolStripMenuItem
        '
        Me.UseAeroThemeToolStripMenuItem.CheckOnClick = True
        Me.UseAeroThemeToolStripMenuItem.Enabled = False
        Me.UseAeroThemeToolStripMenuItem.Name = "UseAeroThemeToolStripMenuItem"
        Me.UseAeroThemeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.UseAeroThemeToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.UseAeroThemeToolStripMenuItem.Text = "Use &Aero Theme"
        Me.UseAeroThemeToolStripMenuItem.ToolTipText = "Note: This feature is only available with computers that have DWM 1.1 or above"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(216, 6)
        '
        'AlwaysShowTimePreviewToolStripMenuItem
        '
        Me.AlwaysShowTimePreviewToolStripMenuItem.CheckOnClick = True
        Me.AlwaysShowTimePreviewToolStripMenuItem.Name = "AlwaysShowTimePreviewToolStripMenuItem"
        Me.AlwaysShowTimePreviewToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.AlwaysShowTimePreviewToolStripMenuItem.Text = "Always Show &Time Preview"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeverToolStripMenuItem, Me.AlwaysToolStripMenuItem})
        Me.OnTopToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.OnTopToolStripMenuItem.Text = "&On Top..."
        '
        'NeverToolStripMenuItem
        '
        Me.NeverToolStripMenuItem.Checked = True
        Me.NeverToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NeverToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NeverToolStripMenuItem.Name = "NeverToolStripMenuItem"
        Me.NeverToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.NeverToolStripMenuItem.Text = "&Never"
        '
        'AlwaysToolStripMenuItem
        '
        Me.AlwaysToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AlwaysToolStripMenuItem.Name = "AlwaysToolStripMenuItem"
        Me.AlwaysToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.AlwaysToolStripMenuItem.Text = "&Always"
        '
        'SmartPlaylistToolStripMenuItem
        '
        Me.SmartPlaylistToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IgnoreFileTypeToolStripMenuItem1, Me.SelectCurrentFileToolStripMenuItem1, Me.ToolStripSeparator14, Me.ChangeFontToolStripMenuItem, Me.ChangeSmartPlaylistSizeToolStripMenuItem, Me.ToolStripSeparator15, Me.RefreshToolStripMenuItem1})
        Me.SmartPlaylistToolStripMenuItem.Name = "SmartPlaylistToolStripMenuItem"
        Me.SmartPlaylistToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SmartPlaylistToolStripMenuItem.Text = "&SmartPlaylist..."
        '
        'IgnoreFileTypeToolStripMenuItem1
        '
        Me.IgnoreFileTypeToolStripMenuItem1.CheckOnClick = True
        Me.IgnoreFileTypeToolStripMenuItem1.Enabled = False
        Me.IgnoreFileTypeToolStripMenuItem1.Name = "IgnoreFileTypeToolStripMenuItem1"
        Me.IgnoreFileTypeToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.IgnoreFileTypeToolStripMenuItem1.Text = "Show &All Files"
        '
        'SelectCurrentFileToolStripMenuItem1
        '
        Me.SelectCurrentFileToolStripMenuItem1.Enabled = False
        Me.SelectCurrentFileToolStripMenuItem1.Name = "SelectCurrentFileToolStripMenuItem1"
        Me.SelectCurrentFileToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.SelectCurrentFileToolStripMenuItem1.Text = "&Select Current File"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(166, 6)
        '
        'ChangeFontToolStripMenuItem
        '
        Me.ChangeFontToolStripMenuItem.Name = "ChangeFontToolStripMenuItem"
        Me.ChangeFontToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ChangeFontToolStripMenuItem.Text = "Change &Font"
        '
        'ChangeSmartPlaylistSizeToolStripMenuItem
        '
        Me.ChangeSmartPlaylistSizeToolStripMenuItem.Name = "ChangeSmartPlaylistSizeToolStripMenuItem"
        Me.ChangeSmartPlaylistSizeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ChangeSmartPlaylistSizeToolStripMenuItem.Text = "&Change Size"
        Me.ChangeSmartPlaylistSizeToolStripMenuItem.ToolTipText = "Set SmartPlaylist's Size (width)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(166, 6)
        '
        'RefreshToolStripMenuItem1
        '
        Me.RefreshToolStripMenuItem1.Name = "RefreshToolStripMenuItem1"
        Me.RefreshToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.RefreshToolStripMenuItem1.Text = "&Refresh"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(216, 6)
        '
        'TurnRepeatOnToolStripMenuItem
        '
        Me.TurnRepeatOnToolStripMenuItem.CheckOnClick = True
        Me.TurnRepeatOnToolStripMenuItem.Enabled = False
        Me.TurnRepeatOnToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.TurnRepeatOnToolStripMenuItem.Name = "TurnRepeatOnToolStripMenuItem"
        Me.TurnRepeatOnToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TurnRepeatOnToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.TurnRepeatOnToolStripMenuItem.Text = "&Repeat Media"
        '
        'DimLightsToolStripMenuItem
        '
        Me.DimLightsToolStripMenuItem.CheckOnClick = True
        Me.DimLightsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DimLightsToolStripMenuItem.Name = "DimLightsToolStripMenuItem"
        Me.DimLightsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DimLightsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.DimLightsToolStripMenuItem.Text = "Dim &Lights"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetAdditionalCodecsToolStripMenuItem, Me.HelpMeToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutQuickTimeCloneToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 18)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'GetAdditionalCodecsToolStripMenuItem
        '
        Me.GetAdditionalCodecsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.GetAdditionalCodecsToolStripMenuItem.Name = "GetAdditionalCodecsToolStripMenuItem"
        Me.GetAdditionalCodecsToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.GetAdditionalCodecsToolStripMenuItem.Text = "&Get Additional Codecs"
        Me.GetAdditionalCodecsToolStripMenuItem.ToolTipText = "If you cannot play a media file, click here to download the Combined Community Co" & _
            "dec Pack"
        '
        'HelpMeToolStripMenuItem
        '
        Me.HelpMeToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.HelpMeToolStripMenuItem.Name = "HelpMeToolStripMenuItem"
        Me.HelpMeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpMeToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.HelpMeToolStripMenuItem.Text = "&Help Me!!"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(189, 6)
        '
        'AboutQuickTimeCloneToolStripMenuItem
        '
        Me.AboutQuickTimeCloneToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AboutQuickTimeCloneToolStripMenuItem.Name = "AboutQuickTimeCloneToolStripMenuItem"
        Me.AboutQuickTimeCloneToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AboutQuickTimeCloneToolStripMenuItem.Text = "&About AniPlayer"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(195, 6)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(195, 6)
        '
        'VolumeLabel
        '
        Me.VolumeLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.VolumeLabel.AutoSize = True
        Me.VolumeLabel.BackColor = System.Drawing.Color.Transparent
        Me.VolumeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VolumeLabel.Font = New System.Drawing.Font("Kristen ITC", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolumeLabel.ForeColor = System.Drawing.Color.White
        Me.VolumeLabel.Location = New System.Drawing.Point(494, 402)
        Me.VolumeLabel.Name = "VolumeLabel"
        Me.VolumeLabel.Size = New System.Drawing.Size(32, 19)
        Me.VolumeLabel.TabIndex = 19
        Me.VolumeLabel.Text = "50%"
        Me.VolumeLabel.Visible = False
        '
        'MainStatusStrip
        '
        Me.MainStatusStrip.AutoSize = False
        Me.MainStatusStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainStatusStrip.Location = New System.Drawing.Point(0, 387)
        Me.MainStatusStrip.Name = "MainStatusStrip"
        Me.MainStatusStrip.Size = New System.Drawing.Size(642, 50)
        Me.MainStatusStrip.SizingGrip = False
        Me.MainStatusStrip.TabIndex = 4
        '
        'VolumeLabelTimer
        '
        Me.VolumeLabelTimer.Interval = 5000
        '
        'ToolboxButtons
        '
        Me.ToolboxButtons.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ToolboxButtons.AutoSize = False
        Me.ToolboxButtons.BackColor = System.Drawing.Color.Transparent
        Me.ToolboxButtons.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolboxButtons.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolboxButtons.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinBT, Me.ZoomBT, Me.CloseBT})
        Me.ToolboxButtons.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolboxButtons.Location = New System.Drawing.Point(572, 1)
        Me.ToolboxButtons.Name = "ToolboxButtons"
        Me.ToolboxButtons.Size = New System.Drawing.Size(70, 22)
        Me.ToolboxButtons.TabIndex = 22
        '
        'MinBT
        '
        Me.MinBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MinBT.Image = CType(resources.GetObject("MinBT.Image"), System.Drawing.Image)
        Me.MinBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MinBT.Name = "MinBT"
        Me.MinBT.Size = New System.Drawing.Size(23, 20)
        Me.MinBT.ToolTipText = "Minimize Window"
        '
        'ZoomBT
        '
        Me.ZoomBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ZoomBT.Image = CType(resources.GetObject("ZoomBT.Image"), System.Drawing.Image)
        Me.ZoomBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ZoomBT.Name = "ZoomBT"
        Me.ZoomBT.Size = New System.Drawing.Size(23, 20)
        Me.ZoomBT.ToolTipText = "Maximize Window"
        '
        'CloseBT
        '
        Me.CloseBT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseBT.Image = CType(resources.GetObject("CloseBT.Image"), System.Drawing.Image)
        Me.CloseBT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseBT.Name = "CloseBT"
        Me.CloseBT.Size = New System.Drawing.Size(23, 20)
        Me.CloseBT.ToolTipText = "Close Window"
        '
        'CurrentTime
        '
        Me.CurrentTime.Enabled = True
        Me.CurrentTime.Interval = 500
        '
        'PreviewTimeLabel
        '
        Me.PreviewTimeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PreviewTimeLabel.AutoSize = True
        Me.PreviewTimeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewTimeLabel.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewTimeLabel.ForeColor = System.Drawing.Color.White
        Me.PreviewTimeLabel.Location = New System.Drawing.Point(293, 345)
        Me.PreviewTimeLabel.Name = "PreviewTimeLabel"
        Me.PreviewTimeLabel.Size = New System.Drawing.Size(57, 22)
        Me.PreviewTimeLabel.TabIndex = 27
        Me.PreviewTimeLabel.Text = "0:00:00"
        Me.PreviewTimeLabel.Visible = False
        '
        'PreviewTimeLabelTimer
        '
        Me.PreviewTimeLabelTimer.Interval = 900
        '
        'SmartPlaylistContextMenuStrip
        '
        Me.SmartPlaylistContextMenuStrip.BackColor = System.Drawing.Color.Black
        Me.SmartPlaylistContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IgnoreFileTypeToolStripMenuItem, Me.SelectCurrentFileToolStripMenuItem, Me.ToolStripSeparator12, Me.RefreshToolStripMenuItem})
        Me.SmartPlaylistContextMenuStrip.Name = "SmartPlaylistContextMenuStrip"
        Me.SmartPlaylistContextMenuStrip.Size = New System.Drawing.Size(170, 76)
        '
        'IgnoreFileTypeToolStripMenuItem
        '
        Me.IgnoreFileTypeToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.IgnoreFileTypeToolStripMenuItem.CheckOnClick = True
        Me.IgnoreFileTypeToolStripMenuItem.Enabled = False
        Me.IgnoreFileTypeToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.IgnoreFileTypeToolStripMenuItem.Name = "IgnoreFileTypeToolStripMenuItem"
        Me.IgnoreFileTypeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.IgnoreFileTypeToolStripMenuItem.Text = "Show &All Files"
        '
        'SelectCurrentFileToolStripMenuItem
        '
        Me.SelectCurrentFileToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.SelectCurrentFileToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.SelectCurrentFileToolStripMenuItem.Name = "SelectCurrentFileToolStripMenuItem"
        Me.SelectCurrentFileToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.SelectCurrentFileToolStripMenuItem.Text = "&Select Current File"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(166, 6)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.RefreshToolStripMenuItem.Text = "&Refresh"
        '
        'SmartPlaylistPanel
        '
        Me.SmartPlaylistPanel.Controls.Add(Me.SmartPlaylist)
        Me.SmartPlaylistPanel.Controls.Add(Me.SmartPlaylistStatusStrip)
        Me.SmartPlaylistPanel.Controls.Add(Me.FileNameLabel)
        Me.SmartPlaylistPanel.Controls.Add(Me.MusicPicBox)
        Me.SmartPlaylistPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.SmartPlaylistPanel.Location = New System.Drawing.Point(432, 22)
        Me.SmartPlaylistPanel.Name = "SmartPlaylistPanel"
        Me.SmartPlaylistPanel.Size = New System.Drawing.Size(210, 350)
        Me.SmartPlaylistPanel.TabIndex = 31
        '
        'SmartPlaylist
        '
        Me.SmartPlaylist.BackColor = System.Drawing.Color.Black
        Me.SmartPlaylist.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SmartPlaylist.ContextMenuStrip = Me.SmartPlaylistContextMenuStrip
        Me.SmartPlaylist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SmartPlaylist.Font = New System.Drawing.Font("Candara", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmartPlaylist.ForeColor = System.Drawing.Color.AliceBlue
        Me.SmartPlaylist.FormattingEnabled = True
        Me.SmartPlaylist.HorizontalScrollbar = True
        Me.SmartPlaylist.IntegralHeight = False
        Me.SmartPlaylist.Location = New System.Drawing.Point(0, 93)
        Me.SmartPlaylist.Name = "SmartPlaylist"
        Me.SmartPlaylist.Pattern = "*.*"
        Me.SmartPlaylist.Size = New System.Drawing.Size(210, 235)
        Me.SmartPlaylist.TabIndex = 32
        '
        'SmartPlaylistStatusStrip
        '
        Me.SmartPlaylistStatusStrip.AutoSize = False
        Me.SmartPlaylistStatusStrip.BackColor = System.Drawing.Color.Transparent
        Me.SmartPlaylistStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripStatusLabel})
        Me.SmartPlaylistStatusStrip.Location = New System.Drawing.Point(0, 328)
        Me.SmartPlaylistStatusStrip.Name = "SmartPlaylistStatusStrip"
        Me.SmartPlaylistStatusStrip.Size = New System.Drawing.Size(210, 22)
        Me.SmartPlaylistStatusStrip.SizingGrip = False
        Me.SmartPlaylistStatusStrip.TabIndex = 35
        '
        'FileToolStripStatusLabel
        '
        Me.FileToolStripStatusLabel.ForeColor = System.Drawing.Color.White
        Me.FileToolStripStatusLabel.Name = "FileToolStripStatusLabel"
        Me.FileToolStripStatusLabel.Size = New System.Drawing.Size(195, 17)
        Me.FileToolStripStatusLabel.Spring = True
        Me.FileToolStripStatusLabel.Text = "File 1 of 1"
        '
        'FileNameLabel
        '
        Me.FileNameLabel.AutoEllipsis = True
        Me.FileNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.FileNameLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FileNameLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameLabel.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.FileNameLabel.Location = New System.Drawing.Point(0, 70)
        Me.FileNameLabel.Name = "FileNameLabel"
        Me.FileNameLabel.Size = New System.Drawing.Size(210, 23)
        Me.FileNameLabel.TabIndex = 34
        Me.FileNameLabel.Text = "Jane Doe"
        Me.FileNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MusicPicBox
        '
        Me.MusicPicBox.BackColor = System.Drawing.Color.Transparent
        Me.MusicPicBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.MusicPicBox.Image = CType(resources.GetObject("MusicPicBox.Image"), System.Drawing.Image)
        Me.MusicPicBox.Location = New System.Drawing.Point(0, 0)
        Me.MusicPicBox.Name = "MusicPicBox"
        Me.MusicPicBox.Size = New System.Drawing.Size(210, 70)
        Me.MusicPicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MusicPicBox.TabIndex = 33
        Me.MusicPicBox.TabStop = False
        '
        'PlayButton
        '
        Me.PlayButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PlayButton.BackColor = System.Drawing.Color.Transparent
        Me.PlayButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayButton.Image = CType(resources.GetObject("PlayButton.Image"), System.Drawing.Image)
        Me.PlayButton.Location = New System.Drawing.Point(296, 387)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(50, 50)
        Me.PlayButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PlayButton.TabIndex = 6
        Me.PlayButton.TabStop = False
        '
        'WMP
        '
        Me.WMP.AllowDrop = True
        Me.WMP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WMP.Enabled = True
        Me.WMP.Location = New System.Drawing.Point(0, 22)
        Me.WMP.Name = "WMP"
        Me.WMP.OcxState = CType(resources.GetObject("WMP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WMP.Size = New System.Drawing.Size(432, 350)
        Me.WMP.TabIndex = 30
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(642, 437)
        Me.ControlBox = False
        Me.Controls.Add(Me.Duration)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.PreviewTimeLabel)
        Me.Controls.Add(Me.WMP)
        Me.Controls.Add(Me.SmartPlaylistPanel)
        Me.Controls.Add(Me.ToolboxButtons)
        Me.Controls.Add(Me.SmartPlaylistButton)
        Me.Controls.Add(Me.EpisodeTitle)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.VolumeLabel)
        Me.Controls.Add(Me.PlayButton)
        Me.Controls.Add(Me.ForwardButton)
        Me.Controls.Add(Me.ReverseButton)
        Me.Controls.Add(Me.VolumeBar)
        Me.Controls.Add(Me.TotalTimeLabel)
        Me.Controls.Add(Me.CurrentTimeLabel)
        Me.Controls.Add(Me.SeekBar)
        Me.Controls.Add(Me.OpenFileBox)
        Me.Controls.Add(Me.MainStatusStrip)
        Me.Controls.Add(Me.Caption)
        Me.Controls.Add(Me.FormCaptionBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.FormCaptionBar
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainToolTip.SetToolTip(Me, "Show/Hide SmartPlaylist")
        Me.EpisodeTitleContextMenuStrip.ResumeLayout(False)
        CType(Me.SmartPlaylistButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ForwardButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReverseButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenFileBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CaptionBarMenuStrip.ResumeLayout(False)
        CType(Me.VolumeBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FormCaptionBar.ResumeLayout(False)
        Me.FormCaptionBar.PerformLayout()
        Me.ToolboxButtons.ResumeLayout(False)
        Me.ToolboxButtons.PerformLayout()
        Me.SmartPlaylistContextMenuStrip.ResumeLayout(False)
        Me.SmartPlaylistPanel.ResumeLayout(False)
        Me.SmartPlaylistStatusStrip.ResumeLayout(False)
        Me.SmartPlaylistStatusStrip.PerformLayout()
        CType(Me.MusicPicBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShowSmartPlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlaybackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FastForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FastReverseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplayFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VolumeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolumeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents JumpToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmartPlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IgnoreFileTypeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectCurrentFileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangeFontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeSmartPlaylistSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmartPlaylistStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents FileToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MusicPicBox As System.Windows.Forms.PictureBox
End Class
