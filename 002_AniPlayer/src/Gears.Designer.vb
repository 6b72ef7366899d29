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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DisabledPlay = New System.Windows.Forms.PictureBox
        Me.MDownPlay = New System.Windows.Forms.PictureBox
        Me.RedPlay = New System.Windows.Forms.PictureBox
        Me.MOverPlay = New System.Windows.Forms.PictureBox
        Me.NormalPlay = New System.Windows.Forms.PictureBox
        Me.NormalPause = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DisabledDotPicBox = New System.Windows.Forms.PictureBox
        Me.BuffImage = New System.Windows.Forms.PictureBox
        Me.DefaultBuffImage = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.BlueBox = New System.Windows.Forms.PictureBox
        Me.BlackBox = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.OSVersionLabel = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.MDownPause = New System.Windows.Forms.PictureBox
        Me.MOverPause = New System.Windows.Forms.PictureBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.MaximizeImage = New System.Windows.Forms.PictureBox
        Me.RestoreImage = New System.Windows.Forms.PictureBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.LightWood = New System.Windows.Forms.PictureBox
        Me.DarkWood = New System.Windows.Forms.PictureBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.NotExistsImage = New System.Windows.Forms.PictureBox
        Me.ExistsImage = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.DisabledPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MDownPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOverPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalPause, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DisabledDotPicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuffImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultBuffImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.BlueBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlackBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MDownPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOverPause, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.MaximizeImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RestoreImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.LightWood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DarkWood, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NotExistsImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistsImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.DisabledPlay)
        Me.GroupBox1.Controls.Add(Me.MDownPlay)
        Me.GroupBox1.Controls.Add(Me.RedPlay)
        Me.GroupBox1.Controls.Add(Me.MOverPlay)
        Me.GroupBox1.Controls.Add(Me.NormalPlay)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(279, 77)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Play Buttons"
        '
        'DisabledPlay
        '
        Me.DisabledPlay.Image = CType(resources.GetObject("DisabledPlay.Image"), System.Drawing.Image)
        Me.DisabledPlay.Location = New System.Drawing.Point(222, 19)
        Me.DisabledPlay.Name = "DisabledPlay"
        Me.DisabledPlay.Size = New System.Drawing.Size(48, 48)
        Me.DisabledPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DisabledPlay.TabIndex = 4
        Me.DisabledPlay.TabStop = False
        '
        'MDownPlay
        '
        Me.MDownPlay.Image = CType(resources.GetObject("MDownPlay.Image"), System.Drawing.Image)
        Me.MDownPlay.Location = New System.Drawing.Point(114, 19)
        Me.MDownPlay.Name = "MDownPlay"
        Me.MDownPlay.Size = New System.Drawing.Size(48, 48)
        Me.MDownPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MDownPlay.TabIndex = 3
        Me.MDownPlay.TabStop = False
        '
        'RedPlay
        '
        Me.RedPlay.Image = CType(resources.GetObject("RedPlay.Image"), System.Drawing.Image)
        Me.RedPlay.Location = New System.Drawing.Point(168, 19)
        Me.RedPlay.Name = "RedPlay"
        Me.RedPlay.Size = New System.Drawing.Size(48, 48)
        Me.RedPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.RedPlay.TabIndex = 2
        Me.RedPlay.TabStop = False
        '
        'MOverPlay
        '
        Me.MOverPlay.Image = CType(resources.GetObject("MOverPlay.Image"), System.Drawing.Image)
        Me.MOverPlay.Location = New System.Drawing.Point(60, 19)
        Me.MOverPlay.Name = "MOverPlay"
        Me.MOverPlay.Size = New System.Drawing.Size(48, 48)
        Me.MOverPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MOverPlay.TabIndex = 1
        Me.MOverPlay.TabStop = False
        '
        'NormalPlay
        '
        Me.NormalPlay.Image = CType(resources.GetObject("NormalPlay.Image"), System.Drawing.Image)
        Me.NormalPlay.Location = New System.Drawing.Point(6, 19)
        Me.NormalPlay.Name = "NormalPlay"
        Me.NormalPlay.Size = New System.Drawing.Size(48, 48)
        Me.NormalPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NormalPlay.TabIndex = 0
        Me.NormalPlay.TabStop = False
        '
        'NormalPause
        '
        Me.NormalPause.Image = CType(resources.GetObject("NormalPause.Image"), System.Drawing.Image)
        Me.NormalPause.Location = New System.Drawing.Point(6, 19)
        Me.NormalPause.Name = "NormalPause"
        Me.NormalPause.Size = New System.Drawing.Size(40, 40)
        Me.NormalPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NormalPause.TabIndex = 5
        Me.NormalPause.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.DisabledDotPicBox)
        Me.GroupBox2.Controls.Add(Me.BuffImage)
        Me.GroupBox2.Controls.Add(Me.DefaultBuffImage)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 171)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(108, 55)
        Me.GroupBox2.TabIndex = 1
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
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.BlueBox)
        Me.GroupBox3.Controls.Add(Me.BlackBox)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 232)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(279, 91)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Themes"
        '
        'BlueBox
        '
        Me.BlueBox.Image = CType(resources.GetObject("BlueBox.Image"), System.Drawing.Image)
        Me.BlueBox.Location = New System.Drawing.Point(6, 52)
        Me.BlueBox.Name = "BlueBox"
        Me.BlueBox.Size = New System.Drawing.Size(267, 26)
        Me.BlueBox.TabIndex = 1
        Me.BlueBox.TabStop = False
        '
        'BlackBox
        '
        Me.BlackBox.Image = CType(resources.GetObject("BlackBox.Image"), System.Drawing.Image)
        Me.BlackBox.Location = New System.Drawing.Point(6, 19)
        Me.BlackBox.Name = "BlackBox"
        Me.BlackBox.Size = New System.Drawing.Size(267, 27)
        Me.BlackBox.TabIndex = 0
        Me.BlackBox.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.OSVersionLabel)
        Me.GroupBox4.Location = New System.Drawing.Point(126, 171)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(165, 55)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Saved Strings and Integers"
        '
        'OSVersionLabel
        '
        Me.OSVersionLabel.AutoSize = True
        Me.OSVersionLabel.Location = New System.Drawing.Point(7, 19)
        Me.OSVersionLabel.Name = "OSVersionLabel"
        Me.OSVersionLabel.Size = New System.Drawing.Size(83, 13)
        Me.OSVersionLabel.TabIndex = 1
        Me.OSVersionLabel.Text = "OSVersionLabel"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.MDownPause)
        Me.GroupBox5.Controls.Add(Me.MOverPause)
        Me.GroupBox5.Controls.Add(Me.NormalPause)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 95)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(148, 70)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pause Buttons"
        '
        'MDownPause
        '
        Me.MDownPause.Image = CType(resources.GetObject("MDownPause.Image"), System.Drawing.Image)
        Me.MDownPause.Location = New System.Drawing.Point(98, 19)
        Me.MDownPause.Name = "MDownPause"
        Me.MDownPause.Size = New System.Drawing.Size(40, 40)
        Me.MDownPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MDownPause.TabIndex = 7
        Me.MDownPause.TabStop = False
        '
        'MOverPause
        '
        Me.MOverPause.Image = CType(resources.GetObject("MOverPause.Image"), System.Drawing.Image)
        Me.MOverPause.Location = New System.Drawing.Point(52, 19)
        Me.MOverPause.Name = "MOverPause"
        Me.MOverPause.Size = New System.Drawing.Size(40, 40)
        Me.MOverPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MOverPause.TabIndex = 6
        Me.MOverPause.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.MaximizeImage)
        Me.GroupBox6.Controls.Add(Me.RestoreImage)
        Me.GroupBox6.Location = New System.Drawing.Point(166, 95)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(125, 70)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Max/Restore Button"
        '
        'MaximizeImage
        '
        Me.MaximizeImage.Image = CType(resources.GetObject("MaximizeImage.Image"), System.Drawing.Image)
        Me.MaximizeImage.Location = New System.Drawing.Point(44, 27)
        Me.MaximizeImage.Name = "MaximizeImage"
        Me.MaximizeImage.Size = New System.Drawing.Size(32, 32)
        Me.MaximizeImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MaximizeImage.TabIndex = 1
        Me.MaximizeImage.TabStop = False
        '
        'RestoreImage
        '
        Me.RestoreImage.Image = CType(resources.GetObject("RestoreImage.Image"), System.Drawing.Image)
        Me.RestoreImage.Location = New System.Drawing.Point(6, 27)
        Me.RestoreImage.Name = "RestoreImage"
        Me.RestoreImage.Size = New System.Drawing.Size(32, 32)
        Me.RestoreImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.RestoreImage.TabIndex = 0
        Me.RestoreImage.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.LightWood)
        Me.GroupBox7.Controls.Add(Me.DarkWood)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 329)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(119, 88)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Background Skins"
        '
        'LightWood
        '
        Me.LightWood.Image = CType(resources.GetObject("LightWood.Image"), System.Drawing.Image)
        Me.LightWood.Location = New System.Drawing.Point(62, 19)
        Me.LightWood.Name = "LightWood"
        Me.LightWood.Size = New System.Drawing.Size(50, 60)
        Me.LightWood.TabIndex = 1
        Me.LightWood.TabStop = False
        '
        'DarkWood
        '
        Me.DarkWood.Image = CType(resources.GetObject("DarkWood.Image"), System.Drawing.Image)
        Me.DarkWood.Location = New System.Drawing.Point(6, 19)
        Me.DarkWood.Name = "DarkWood"
        Me.DarkWood.Size = New System.Drawing.Size(50, 60)
        Me.DarkWood.TabIndex = 0
        Me.DarkWood.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NotExistsImage)
        Me.GroupBox8.Controls.Add(Me.ExistsImage)
        Me.GroupBox8.Location = New System.Drawing.Point(136, 329)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(68, 88)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "File Exists"
        '
        'NotExistsImage
        '
        Me.NotExistsImage.Image = CType(resources.GetObject("NotExistsImage.Image"), System.Drawing.Image)
        Me.NotExistsImage.Location = New System.Drawing.Point(6, 52)
        Me.NotExistsImage.Name = "NotExistsImage"
        Me.NotExistsImage.Size = New System.Drawing.Size(27, 27)
        Me.NotExistsImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NotExistsImage.TabIndex = 1
        Me.NotExistsImage.TabStop = False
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
        'Gears
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(305, 429)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.DarkOrchid
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Gears"
        Me.Opacity = 0.01
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gears"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DisabledPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MDownPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOverPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalPause, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DisabledDotPicBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuffImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultBuffImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.BlueBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlackBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.MDownPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOverPause, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.MaximizeImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RestoreImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.LightWood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DarkWood, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.NotExistsImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistsImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MOverPlay As System.Windows.Forms.PictureBox
    Friend WithEvents NormalPlay As System.Windows.Forms.PictureBox
    Friend WithEvents DisabledPlay As System.Windows.Forms.PictureBox
    Friend WithEvents MDownPlay As System.Windows.Forms.PictureBox
    Friend WithEvents RedPlay As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BuffImage As System.Windows.Forms.PictureBox
    Friend WithEvents DefaultBuffImage As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents BlueBox As System.Windows.Forms.PictureBox
    Friend WithEvents BlackBox As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents OSVersionLabel As System.Windows.Forms.Label
    Friend WithEvents NormalPause As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents MDownPause As System.Windows.Forms.PictureBox
    Friend WithEvents MOverPause As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents MaximizeImage As System.Windows.Forms.PictureBox
    Friend WithEvents RestoreImage As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LightWood As System.Windows.Forms.PictureBox
    Friend WithEvents DarkWood As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents NotExistsImage As System.Windows.Forms.PictureBox
    Friend WithEvents ExistsImage As System.Windows.Forms.PictureBox
    Friend WithEvents DisabledDotPicBox As System.Windows.Forms.PictureBox
End Class
