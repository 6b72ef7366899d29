<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gears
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gears))
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.SmallPlayImage = New System.Windows.Forms.PictureBox
        Me.NotExistsImage = New System.Windows.Forms.PictureBox
        Me.SmallPauseImage = New System.Windows.Forms.PictureBox
        Me.ExistsImage = New System.Windows.Forms.PictureBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.DownPause = New System.Windows.Forms.PictureBox
        Me.DisabledPause = New System.Windows.Forms.PictureBox
        Me.NormalPause = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DisabledDotPicBox = New System.Windows.Forms.PictureBox
        Me.BuffImage = New System.Windows.Forms.PictureBox
        Me.DefaultBuffImage = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DisabledPlay = New System.Windows.Forms.PictureBox
        Me.DownPlay = New System.Windows.Forms.PictureBox
        Me.NormalPlay = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DownStop = New System.Windows.Forms.PictureBox
        Me.DisabledStop = New System.Windows.Forms.PictureBox
        Me.NormalStop = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DownForward = New System.Windows.Forms.PictureBox
        Me.DisabledForward = New System.Windows.Forms.PictureBox
        Me.NormalForward = New System.Windows.Forms.PictureBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.DownReverse = New System.Windows.Forms.PictureBox
        Me.DisabledReverse = New System.Windows.Forms.PictureBox
        Me.NormalReverse = New System.Windows.Forms.PictureBox
        Me.GroupBox8.SuspendLayout()
        CType(Me.SmallPlayImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotExistsImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPauseImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistsImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DownPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisabledPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalPause, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DisabledDotPicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuffImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultBuffImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DisabledPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DownPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DownStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisabledStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalStop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DownForward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisabledForward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalForward, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DownReverse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisabledReverse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalReverse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.SmallPlayImage)
        Me.GroupBox8.Controls.Add(Me.NotExistsImage)
        Me.GroupBox8.Controls.Add(Me.SmallPauseImage)
        Me.GroupBox8.Controls.Add(Me.ExistsImage)
        Me.GroupBox8.Location = New System.Drawing.Point(189, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(102, 77)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Images"
        '
        'SmallPlayImage
        '
        Me.SmallPlayImage.Image = CType(resources.GetObject("SmallPlayImage.Image"), System.Drawing.Image)
        Me.SmallPlayImage.Location = New System.Drawing.Point(7, 51)
        Me.SmallPlayImage.Name = "SmallPlayImage"
        Me.SmallPlayImage.Size = New System.Drawing.Size(16, 16)
        Me.SmallPlayImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SmallPlayImage.TabIndex = 13
        Me.SmallPlayImage.TabStop = False
        '
        'NotExistsImage
        '
        Me.NotExistsImage.Image = CType(resources.GetObject("NotExistsImage.Image"), System.Drawing.Image)
        Me.NotExistsImage.Location = New System.Drawing.Point(39, 19)
        Me.NotExistsImage.Name = "NotExistsImage"
        Me.NotExistsImage.Size = New System.Drawing.Size(27, 27)
        Me.NotExistsImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NotExistsImage.TabIndex = 1
        Me.NotExistsImage.TabStop = False
        '
        'SmallPauseImage
        '
        Me.SmallPauseImage.Image = CType(resources.GetObject("SmallPauseImage.Image"), System.Drawing.Image)
        Me.SmallPauseImage.Location = New System.Drawing.Point(29, 51)
        Me.SmallPauseImage.Name = "SmallPauseImage"
        Me.SmallPauseImage.Size = New System.Drawing.Size(16, 16)
        Me.SmallPauseImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SmallPauseImage.TabIndex = 12
        Me.SmallPauseImage.TabStop = False
        '
        'ExistsImage
        '
        Me.ExistsImage.Image = CType(resources.GetObject("ExistsImage.Image"), System.Drawing.Image)
        Me.ExistsImage.Location = New System.Drawing.Point(6, 19)
        Me.ExistsImage.Name = "ExistsImage"
        Me.ExistsImage.Size = New System.Drawing.Size(27, 27)
        Me.ExistsImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ExistsImage.TabIndex = 0
        Me.ExistsImage.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Black
        Me.GroupBox5.Controls.Add(Me.DownPause)
        Me.GroupBox5.Controls.Add(Me.DisabledPause)
        Me.GroupBox5.Controls.Add(Me.NormalPause)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(12, 95)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(148, 70)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pause Button"
        '
        'DownPause
        '
        Me.DownPause.Image = CType(resources.GetObject("DownPause.Image"), System.Drawing.Image)
        Me.DownPause.Location = New System.Drawing.Point(98, 19)
        Me.DownPause.Name = "DownPause"
        Me.DownPause.Size = New System.Drawing.Size(40, 40)
        Me.DownPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DownPause.TabIndex = 7
        Me.DownPause.TabStop = False
        '
        'DisabledPause
        '
        Me.DisabledPause.Image = CType(resources.GetObject("DisabledPause.Image"), System.Drawing.Image)
        Me.DisabledPause.Location = New System.Drawing.Point(6, 19)
        Me.DisabledPause.Name = "DisabledPause"
        Me.DisabledPause.Size = New System.Drawing.Size(40, 40)
        Me.DisabledPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DisabledPause.TabIndex = 6
        Me.DisabledPause.TabStop = False
        '
        'NormalPause
        '
        Me.NormalPause.Image = CType(resources.GetObject("NormalPause.Image"), System.Drawing.Image)
        Me.NormalPause.Location = New System.Drawing.Point(52, 19)
        Me.NormalPause.Name = "NormalPause"
        Me.NormalPause.Size = New System.Drawing.Size(40, 40)
        Me.NormalPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NormalPause.TabIndex = 5
        Me.NormalPause.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.DisabledDotPicBox)
        Me.GroupBox2.Controls.Add(Me.BuffImage)
        Me.GroupBox2.Controls.Add(Me.DefaultBuffImage)
        Me.GroupBox2.Location = New System.Drawing.Point(166, 95)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(125, 70)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dots"
        '
        'DisabledDotPicBox
        '
        Me.DisabledDotPicBox.Image = CType(resources.GetObject("DisabledDotPicBox.Image"), System.Drawing.Image)
        Me.DisabledDotPicBox.Location = New System.Drawing.Point(59, 19)
        Me.DisabledDotPicBox.Name = "DisabledDotPicBox"
        Me.DisabledDotPicBox.Size = New System.Drawing.Size(24, 24)
        Me.DisabledDotPicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DisabledDotPicBox.TabIndex = 0
        Me.DisabledDotPicBox.TabStop = False
        '
        'BuffImage
        '
        Me.BuffImage.Image = CType(resources.GetObject("BuffImage.Image"), System.Drawing.Image)
        Me.BuffImage.Location = New System.Drawing.Point(31, 19)
        Me.BuffImage.Name = "BuffImage"
        Me.BuffImage.Size = New System.Drawing.Size(22, 22)
        Me.BuffImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BuffImage.TabIndex = 1
        Me.BuffImage.TabStop = False
        '
        'DefaultBuffImage
        '
        Me.DefaultBuffImage.Image = CType(resources.GetObject("DefaultBuffImage.Image"), System.Drawing.Image)
        Me.DefaultBuffImage.Location = New System.Drawing.Point(6, 19)
        Me.DefaultBuffImage.Name = "DefaultBuffImage"
        Me.DefaultBuffImage.Size = New System.Drawing.Size(24, 24)
        Me.DefaultBuffImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DefaultBuffImage.TabIndex = 0
        Me.DefaultBuffImage.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.DisabledPlay)
        Me.GroupBox1.Controls.Add(Me.DownPlay)
        Me.GroupBox1.Controls.Add(Me.NormalPlay)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(171, 77)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Play Button"
        '
        'DisabledPlay
        '
        Me.DisabledPlay.Image = CType(resources.GetObject("DisabledPlay.Image"), System.Drawing.Image)
        Me.DisabledPlay.Location = New System.Drawing.Point(6, 19)
        Me.DisabledPlay.Name = "DisabledPlay"
        Me.DisabledPlay.Size = New System.Drawing.Size(48, 48)
        Me.DisabledPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DisabledPlay.TabIndex = 4
        Me.DisabledPlay.TabStop = False
        '
        'DownPlay
        '
        Me.DownPlay.Image = CType(resources.GetObject("DownPlay.Image"), System.Drawing.Image)
        Me.DownPlay.Location = New System.Drawing.Point(114, 19)
        Me.DownPlay.Name = "DownPlay"
        Me.DownPlay.Size = New System.Drawing.Size(48, 48)
        Me.DownPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DownPlay.TabIndex = 2
        Me.DownPlay.TabStop = False
        '
        'NormalPlay
        '
        Me.NormalPlay.Image = CType(resources.GetObject("NormalPlay.Image"), System.Drawing.Image)
        Me.NormalPlay.Location = New System.Drawing.Point(60, 19)
        Me.NormalPlay.Name = "NormalPlay"
        Me.NormalPlay.Size = New System.Drawing.Size(48, 48)
        Me.NormalPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NormalPlay.TabIndex = 3
        Me.NormalPlay.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Black
        Me.GroupBox3.Controls.Add(Me.DownStop)
        Me.GroupBox3.Controls.Add(Me.DisabledStop)
        Me.GroupBox3.Controls.Add(Me.NormalStop)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(12, 247)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(148, 70)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Stop Button"
        '
        'DownStop
        '
        Me.DownStop.Image = CType(resources.GetObject("DownStop.Image"), System.Drawing.Image)
        Me.DownStop.Location = New System.Drawing.Point(98, 19)
        Me.DownStop.Name = "DownStop"
        Me.DownStop.Size = New System.Drawing.Size(40, 40)
        Me.DownStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DownStop.TabIndex = 7
        Me.DownStop.TabStop = False
        '
        'DisabledStop
        '
        Me.DisabledStop.Image = CType(resources.GetObject("DisabledStop.Image"), System.Drawing.Image)
        Me.DisabledStop.Location = New System.Drawing.Point(6, 19)
        Me.DisabledStop.Name = "DisabledStop"
        Me.DisabledStop.Size = New System.Drawing.Size(40, 40)
        Me.DisabledStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DisabledStop.TabIndex = 6
        Me.DisabledStop.TabStop = False
        '
        'NormalStop
        '
        Me.NormalStop.Image = CType(resources.GetObject("NormalStop.Image"), System.Drawing.Image)
        Me.NormalStop.Location = New System.Drawing.Point(52, 19)
        Me.NormalStop.Name = "NormalStop"
        Me.NormalStop.Size = New System.Drawing.Size(40, 40)
        Me.NormalStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NormalStop.TabIndex = 5
        Me.NormalStop.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Black
        Me.GroupBox4.Controls.Add(Me.DownForward)
        Me.GroupBox4.Controls.Add(Me.DisabledForward)
        Me.GroupBox4.Controls.Add(Me.NormalForward)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(166, 171)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(148, 70)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Forward Button"
        '
        'DownForward
        '
        Me.DownForward.Image = CType(resources.GetObject("DownForward.Image"), System.Drawing.Image)
        Me.DownForward.Location = New System.Drawing.Point(98, 19)
        Me.DownForward.Name = "DownForward"
        Me.DownForward.Size = New System.Drawing.Size(40, 40)
        Me.DownForward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DownForward.TabIndex = 7
        Me.DownForward.TabStop = False
        '
        'DisabledForward
        '
        Me.DisabledForward.Image = CType(resources.GetObject("DisabledForward.Image"), System.Drawing.Image)
        Me.DisabledForward.Location = New System.Drawing.Point(6, 19)
        Me.DisabledForward.Name = "DisabledForward"
        Me.DisabledForward.Size = New System.Drawing.Size(40, 40)
        Me.DisabledForward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DisabledForward.TabIndex = 6
        Me.DisabledForward.TabStop = False
        '
        'NormalForward
        '
        Me.NormalForward.Image = CType(resources.GetObject("NormalForward.Image"), System.Drawing.Image)
        Me.NormalForward.Location = New System.Drawing.Point(52, 19)
        Me.NormalForward.Name = "NormalForward"
        Me.NormalForward.Size = New System.Drawing.Size(40, 40)
        Me.NormalForward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NormalForward.TabIndex = 5
        Me.NormalForward.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Black
        Me.GroupBox6.Controls.Add(Me.DownReverse)
        Me.GroupBox6.Controls.Add(Me.DisabledReverse)
        Me.GroupBox6.Controls.Add(Me.NormalReverse)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(12, 171)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(148, 70)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Reverse Button"
        '
        'DownReverse
        '
        Me.DownReverse.Image = CType(resources.GetObject("DownReverse.Image"), System.Drawing.Image)
        Me.DownReverse.Location = New System.Drawing.Point(98, 19)
        Me.DownReverse.Name = "DownReverse"
        Me.DownReverse.Size = New System.Drawing.Size(40, 40)
        Me.DownReverse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DownReverse.TabIndex = 7
        Me.DownReverse.TabStop = False
        '
        'DisabledReverse
        '
        Me.DisabledReverse.Image = CType(resources.GetObject("DisabledReverse.Image"), System.Drawing.Image)
        Me.DisabledReverse.Location = New System.Drawing.Point(6, 19)
        Me.DisabledReverse.Name = "DisabledReverse"
        Me.DisabledReverse.Size = New System.Drawing.Size(40, 40)
        Me.DisabledReverse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DisabledReverse.TabIndex = 6
        Me.DisabledReverse.TabStop = False
        '
        'NormalReverse
        '
        Me.NormalReverse.Image = CType(resources.GetObject("NormalReverse.Image"), System.Drawing.Image)
        Me.NormalReverse.Location = New System.Drawing.Point(52, 19)
        Me.NormalReverse.Name = "NormalReverse"
        Me.NormalReverse.Size = New System.Drawing.Size(40, 40)
        Me.NormalReverse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NormalReverse.TabIndex = 5
        Me.NormalReverse.TabStop = False
        '
        'Gears
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 336)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Gears"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Gears"
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.SmallPlayImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotExistsImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPauseImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistsImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DownPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisabledPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalPause, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DisabledDotPicBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuffImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultBuffImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DisabledPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DownPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalPlay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DownStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisabledStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalStop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DownForward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisabledForward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalForward, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DownReverse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisabledReverse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalReverse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents NotExistsImage As System.Windows.Forms.PictureBox
    Friend WithEvents ExistsImage As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DownPause As System.Windows.Forms.PictureBox
    Friend WithEvents DisabledPause As System.Windows.Forms.PictureBox
    Friend WithEvents NormalPause As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DisabledDotPicBox As System.Windows.Forms.PictureBox
    Friend WithEvents BuffImage As System.Windows.Forms.PictureBox
    Friend WithEvents DefaultBuffImage As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DisabledPlay As System.Windows.Forms.PictureBox
    Friend WithEvents NormalPlay As System.Windows.Forms.PictureBox
    Friend WithEvents DownPlay As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DownStop As System.Windows.Forms.PictureBox
    Friend WithEvents DisabledStop As System.Windows.Forms.PictureBox
    Friend WithEvents NormalStop As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DownForward As System.Windows.Forms.PictureBox
    Friend WithEvents DisabledForward As System.Windows.Forms.PictureBox
    Friend WithEvents NormalForward As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents DownReverse As System.Windows.Forms.PictureBox
    Friend WithEvents DisabledReverse As System.Windows.Forms.PictureBox
    Friend WithEvents NormalReverse As System.Windows.Forms.PictureBox
    Friend WithEvents SmallPlayImage As System.Windows.Forms.PictureBox
    Friend WithEvents SmallPauseImage As System.Windows.Forms.PictureBox
End Class
