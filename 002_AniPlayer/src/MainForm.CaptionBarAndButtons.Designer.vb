Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents CloseTimer As System.Windows.Forms.Timer
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents PlayButton As System.Windows.Forms.PictureBox
    Friend WithEvents FormCaptionBar As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutQuickTimeCloneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenURLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UseDefaultVideoSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MoveTimer As System.Windows.Forms.Timer
    Friend WithEvents OpenFileBox As System.Windows.Forms.PictureBox
    Friend WithEvents ReverseButton As System.Windows.Forms.PictureBox
    Friend WithEvents ForwardButton As System.Windows.Forms.PictureBox
    Friend WithEvents SeekBar As System.Windows.Forms.ProgressBar
    Friend WithEvents DurationTimer As System.Windows.Forms.Timer
    Friend WithEvents Duration As System.Windows.Forms.Label
    Friend WithEvents TotalTimeLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionBarMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaximizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowMoviePropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents PlayNextEpisodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusTimer As System.Windows.Forms.Timer
    Friend WithEvents VolumeBar As System.Windows.Forms.TrackBar
    Friend WithEvents VolumeLabel As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
End Class
