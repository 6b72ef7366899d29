Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents GetAdditionalCodecsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VolumeLabelTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolboxButtons As System.Windows.Forms.ToolStrip
    Friend WithEvents MinBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloseBT As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlwaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TurnRepeatOnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopButton As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CurrentTimeLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentTime As System.Windows.Forms.Timer
    Friend WithEvents HelpMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UseDefaultUIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DimLightsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EpisodeTitle As System.Windows.Forms.Label
    Friend WithEvents FitAniPlayerToVideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EpisodeTitleContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DecodeURLSyntaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTrackEpisodeNumberOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UseAeroThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewTimeLabel As System.Windows.Forms.Label
    Friend WithEvents PreviewTimeLabelTimer As System.Windows.Forms.Timer
    Friend WithEvents SmartPlaylistButton As System.Windows.Forms.PictureBox
    Friend WithEvents SmartPlaylistContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IgnoreFileTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectCurrentFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlayPreviousEpisodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlwaysShowTimePreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WMP As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents SmartPlaylistPanel As System.Windows.Forms.Panel
    Friend WithEvents SmartPlaylist As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
End Class
