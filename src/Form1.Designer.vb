<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
    Me.CommsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.DownloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.TextBox1 = New System.Windows.Forms.TextBox
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.Tbox32 = New Global.ComPort_Template1.Tbox
    Me.Tbox31 = New Global.ComPort_Template1.Tbox
    Me.Tbox30 = New Global.ComPort_Template1.Tbox
    Me.Tbox29 = New Global.ComPort_Template1.Tbox
    Me.Tbox28 = New Global.ComPort_Template1.Tbox
    Me.Tbox27 = New Global.ComPort_Template1.Tbox
    Me.Tbox26 = New Global.ComPort_Template1.Tbox
    Me.Tbox25 = New Global.ComPort_Template1.Tbox
    Me.Tbox24 = New Global.ComPort_Template1.Tbox
    Me.Tbox23 = New Global.ComPort_Template1.Tbox
    Me.Tbox22 = New Global.ComPort_Template1.Tbox
    Me.Tbox21 = New Global.ComPort_Template1.Tbox
    Me.Tbox20 = New Global.ComPort_Template1.Tbox
    Me.Tbox19 = New Global.ComPort_Template1.Tbox
    Me.Tbox18 = New Global.ComPort_Template1.Tbox
    Me.Tbox17 = New Global.ComPort_Template1.Tbox
    Me.Tbox9 = New Global.ComPort_Template1.Tbox
    Me.Tbox10 = New Global.ComPort_Template1.Tbox
    Me.Tbox11 = New Global.ComPort_Template1.Tbox
    Me.Tbox12 = New Global.ComPort_Template1.Tbox
    Me.Tbox13 = New Global.ComPort_Template1.Tbox
    Me.Tbox14 = New Global.ComPort_Template1.Tbox
    Me.Tbox15 = New Global.ComPort_Template1.Tbox
    Me.Tbox16 = New Global.ComPort_Template1.Tbox
    Me.Tbox8 = New Global.ComPort_Template1.Tbox
    Me.Tbox7 = New Global.ComPort_Template1.Tbox
    Me.Tbox6 = New Global.ComPort_Template1.Tbox
    Me.Tbox5 = New Global.ComPort_Template1.Tbox
    Me.Tbox4 = New Global.ComPort_Template1.Tbox
    Me.Tbox3 = New Global.ComPort_Template1.Tbox
    Me.Tbox2 = New Global.ComPort_Template1.Tbox
    Me.Tbox1 = New Global.ComPort_Template1.Tbox
    Me.MenuStrip1.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'MenuStrip1
    '
    Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommsToolStripMenuItem, Me.DownloadToolStripMenuItem})
    Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
    Me.MenuStrip1.Name = "MenuStrip1"
    Me.MenuStrip1.Size = New System.Drawing.Size(548, 24)
    Me.MenuStrip1.TabIndex = 0
    Me.MenuStrip1.Text = "MenuStrip1"
    '
    'CommsToolStripMenuItem
    '
    Me.CommsToolStripMenuItem.Name = "CommsToolStripMenuItem"
    Me.CommsToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
    Me.CommsToolStripMenuItem.Text = "Comms"
    '
    'DownloadToolStripMenuItem
    '
    Me.DownloadToolStripMenuItem.Name = "DownloadToolStripMenuItem"
    Me.DownloadToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
    Me.DownloadToolStripMenuItem.Text = "Download"
    '
    'TextBox1
    '
    Me.TextBox1.Location = New System.Drawing.Point(-1, 261)
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(549, 20)
    Me.TextBox1.TabIndex = 33
    Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PictureBox1
    '
    Me.PictureBox1.BackgroundImage = Global.ComPort_Template1.My.Resources.Resources.IG
    Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.PictureBox1.Location = New System.Drawing.Point(-1, 27)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(549, 228)
    Me.PictureBox1.TabIndex = 34
    Me.PictureBox1.TabStop = False
    '
    'Tbox32
    '
    Me.Tbox32.BackColor = System.Drawing.Color.Black
    Me.Tbox32.Location = New System.Drawing.Point(415, 183)
    Me.Tbox32.Name = "Tbox32"
    Me.Tbox32.Size = New System.Drawing.Size(40, 40)
    Me.Tbox32.TabIndex = 32
    Me.Tbox32.Tbox_char = Nothing
    '
    'Tbox31
    '
    Me.Tbox31.BackColor = System.Drawing.Color.Black
    Me.Tbox31.Location = New System.Drawing.Point(369, 183)
    Me.Tbox31.Name = "Tbox31"
    Me.Tbox31.Size = New System.Drawing.Size(40, 40)
    Me.Tbox31.TabIndex = 31
    Me.Tbox31.Tbox_char = Nothing
    '
    'Tbox30
    '
    Me.Tbox30.BackColor = System.Drawing.Color.Black
    Me.Tbox30.Location = New System.Drawing.Point(323, 183)
    Me.Tbox30.Name = "Tbox30"
    Me.Tbox30.Size = New System.Drawing.Size(40, 40)
    Me.Tbox30.TabIndex = 30
    Me.Tbox30.Tbox_char = Nothing
    '
    'Tbox29
    '
    Me.Tbox29.BackColor = System.Drawing.Color.Black
    Me.Tbox29.Location = New System.Drawing.Point(277, 183)
    Me.Tbox29.Name = "Tbox29"
    Me.Tbox29.Size = New System.Drawing.Size(40, 40)
    Me.Tbox29.TabIndex = 29
    Me.Tbox29.Tbox_char = Nothing
    '
    'Tbox28
    '
    Me.Tbox28.BackColor = System.Drawing.Color.Black
    Me.Tbox28.Location = New System.Drawing.Point(231, 183)
    Me.Tbox28.Name = "Tbox28"
    Me.Tbox28.Size = New System.Drawing.Size(40, 40)
    Me.Tbox28.TabIndex = 28
    Me.Tbox28.Tbox_char = Nothing
    '
    'Tbox27
    '
    Me.Tbox27.BackColor = System.Drawing.Color.Black
    Me.Tbox27.Location = New System.Drawing.Point(185, 183)
    Me.Tbox27.Name = "Tbox27"
    Me.Tbox27.Size = New System.Drawing.Size(40, 40)
    Me.Tbox27.TabIndex = 27
    Me.Tbox27.Tbox_char = Nothing
    '
    'Tbox26
    '
    Me.Tbox26.BackColor = System.Drawing.Color.Black
    Me.Tbox26.Location = New System.Drawing.Point(139, 183)
    Me.Tbox26.Name = "Tbox26"
    Me.Tbox26.Size = New System.Drawing.Size(40, 40)
    Me.Tbox26.TabIndex = 26
    Me.Tbox26.Tbox_char = Nothing
    '
    'Tbox25
    '
    Me.Tbox25.BackColor = System.Drawing.Color.Black
    Me.Tbox25.Location = New System.Drawing.Point(93, 183)
    Me.Tbox25.Name = "Tbox25"
    Me.Tbox25.Size = New System.Drawing.Size(40, 40)
    Me.Tbox25.TabIndex = 25
    Me.Tbox25.Tbox_char = Nothing
    '
    'Tbox24
    '
    Me.Tbox24.BackColor = System.Drawing.Color.Black
    Me.Tbox24.Location = New System.Drawing.Point(415, 137)
    Me.Tbox24.Name = "Tbox24"
    Me.Tbox24.Size = New System.Drawing.Size(40, 40)
    Me.Tbox24.TabIndex = 24
    Me.Tbox24.Tbox_char = Nothing
    '
    'Tbox23
    '
    Me.Tbox23.BackColor = System.Drawing.Color.Black
    Me.Tbox23.Location = New System.Drawing.Point(369, 137)
    Me.Tbox23.Name = "Tbox23"
    Me.Tbox23.Size = New System.Drawing.Size(40, 40)
    Me.Tbox23.TabIndex = 23
    Me.Tbox23.Tbox_char = Nothing
    '
    'Tbox22
    '
    Me.Tbox22.BackColor = System.Drawing.Color.Black
    Me.Tbox22.Location = New System.Drawing.Point(323, 137)
    Me.Tbox22.Name = "Tbox22"
    Me.Tbox22.Size = New System.Drawing.Size(40, 40)
    Me.Tbox22.TabIndex = 22
    Me.Tbox22.Tbox_char = Nothing
    '
    'Tbox21
    '
    Me.Tbox21.BackColor = System.Drawing.Color.Black
    Me.Tbox21.Location = New System.Drawing.Point(277, 137)
    Me.Tbox21.Name = "Tbox21"
    Me.Tbox21.Size = New System.Drawing.Size(40, 40)
    Me.Tbox21.TabIndex = 21
    Me.Tbox21.Tbox_char = Nothing
    '
    'Tbox20
    '
    Me.Tbox20.BackColor = System.Drawing.Color.Black
    Me.Tbox20.Location = New System.Drawing.Point(231, 137)
    Me.Tbox20.Name = "Tbox20"
    Me.Tbox20.Size = New System.Drawing.Size(40, 40)
    Me.Tbox20.TabIndex = 20
    Me.Tbox20.Tbox_char = Nothing
    '
    'Tbox19
    '
    Me.Tbox19.BackColor = System.Drawing.Color.Black
    Me.Tbox19.Location = New System.Drawing.Point(185, 137)
    Me.Tbox19.Name = "Tbox19"
    Me.Tbox19.Size = New System.Drawing.Size(40, 40)
    Me.Tbox19.TabIndex = 19
    Me.Tbox19.Tbox_char = Nothing
    '
    'Tbox18
    '
    Me.Tbox18.BackColor = System.Drawing.Color.Black
    Me.Tbox18.Location = New System.Drawing.Point(139, 137)
    Me.Tbox18.Name = "Tbox18"
    Me.Tbox18.Size = New System.Drawing.Size(40, 40)
    Me.Tbox18.TabIndex = 18
    Me.Tbox18.Tbox_char = Nothing
    '
    'Tbox17
    '
    Me.Tbox17.BackColor = System.Drawing.Color.Black
    Me.Tbox17.Location = New System.Drawing.Point(93, 137)
    Me.Tbox17.Name = "Tbox17"
    Me.Tbox17.Size = New System.Drawing.Size(40, 40)
    Me.Tbox17.TabIndex = 17
    Me.Tbox17.Tbox_char = Nothing
    '
    'Tbox9
    '
    Me.Tbox9.BackColor = System.Drawing.Color.Black
    Me.Tbox9.Location = New System.Drawing.Point(93, 91)
    Me.Tbox9.Name = "Tbox9"
    Me.Tbox9.Size = New System.Drawing.Size(40, 40)
    Me.Tbox9.TabIndex = 16
    Me.Tbox9.Tbox_char = Nothing
    '
    'Tbox10
    '
    Me.Tbox10.BackColor = System.Drawing.Color.Black
    Me.Tbox10.Location = New System.Drawing.Point(139, 91)
    Me.Tbox10.Name = "Tbox10"
    Me.Tbox10.Size = New System.Drawing.Size(40, 40)
    Me.Tbox10.TabIndex = 15
    Me.Tbox10.Tbox_char = Nothing
    '
    'Tbox11
    '
    Me.Tbox11.BackColor = System.Drawing.Color.Black
    Me.Tbox11.Location = New System.Drawing.Point(185, 91)
    Me.Tbox11.Name = "Tbox11"
    Me.Tbox11.Size = New System.Drawing.Size(40, 40)
    Me.Tbox11.TabIndex = 14
    Me.Tbox11.Tbox_char = Nothing
    '
    'Tbox12
    '
    Me.Tbox12.BackColor = System.Drawing.Color.Black
    Me.Tbox12.Location = New System.Drawing.Point(231, 91)
    Me.Tbox12.Name = "Tbox12"
    Me.Tbox12.Size = New System.Drawing.Size(40, 40)
    Me.Tbox12.TabIndex = 13
    Me.Tbox12.Tbox_char = Nothing
    '
    'Tbox13
    '
    Me.Tbox13.BackColor = System.Drawing.Color.Black
    Me.Tbox13.Location = New System.Drawing.Point(277, 91)
    Me.Tbox13.Name = "Tbox13"
    Me.Tbox13.Size = New System.Drawing.Size(40, 40)
    Me.Tbox13.TabIndex = 12
    Me.Tbox13.Tbox_char = Nothing
    '
    'Tbox14
    '
    Me.Tbox14.BackColor = System.Drawing.Color.Black
    Me.Tbox14.Location = New System.Drawing.Point(323, 91)
    Me.Tbox14.Name = "Tbox14"
    Me.Tbox14.Size = New System.Drawing.Size(40, 40)
    Me.Tbox14.TabIndex = 11
    Me.Tbox14.Tbox_char = Nothing
    '
    'Tbox15
    '
    Me.Tbox15.BackColor = System.Drawing.Color.Black
    Me.Tbox15.Location = New System.Drawing.Point(369, 91)
    Me.Tbox15.Name = "Tbox15"
    Me.Tbox15.Size = New System.Drawing.Size(40, 40)
    Me.Tbox15.TabIndex = 10
    Me.Tbox15.Tbox_char = Nothing
    '
    'Tbox16
    '
    Me.Tbox16.BackColor = System.Drawing.Color.Black
    Me.Tbox16.Location = New System.Drawing.Point(415, 91)
    Me.Tbox16.Name = "Tbox16"
    Me.Tbox16.Size = New System.Drawing.Size(40, 40)
    Me.Tbox16.TabIndex = 9
    Me.Tbox16.Tbox_char = Nothing
    '
    'Tbox8
    '
    Me.Tbox8.BackColor = System.Drawing.Color.Black
    Me.Tbox8.Location = New System.Drawing.Point(415, 45)
    Me.Tbox8.Name = "Tbox8"
    Me.Tbox8.Size = New System.Drawing.Size(40, 40)
    Me.Tbox8.TabIndex = 8
    Me.Tbox8.Tbox_char = Nothing
    '
    'Tbox7
    '
    Me.Tbox7.BackColor = System.Drawing.Color.Black
    Me.Tbox7.Location = New System.Drawing.Point(369, 45)
    Me.Tbox7.Name = "Tbox7"
    Me.Tbox7.Size = New System.Drawing.Size(40, 40)
    Me.Tbox7.TabIndex = 7
    Me.Tbox7.Tbox_char = Nothing
    '
    'Tbox6
    '
    Me.Tbox6.BackColor = System.Drawing.Color.Black
    Me.Tbox6.Location = New System.Drawing.Point(323, 45)
    Me.Tbox6.Name = "Tbox6"
    Me.Tbox6.Size = New System.Drawing.Size(40, 40)
    Me.Tbox6.TabIndex = 6
    Me.Tbox6.Tbox_char = Nothing
    '
    'Tbox5
    '
    Me.Tbox5.BackColor = System.Drawing.Color.Black
    Me.Tbox5.Location = New System.Drawing.Point(277, 45)
    Me.Tbox5.Name = "Tbox5"
    Me.Tbox5.Size = New System.Drawing.Size(40, 40)
    Me.Tbox5.TabIndex = 5
    Me.Tbox5.Tbox_char = Nothing
    '
    'Tbox4
    '
    Me.Tbox4.BackColor = System.Drawing.Color.Black
    Me.Tbox4.Location = New System.Drawing.Point(231, 45)
    Me.Tbox4.Name = "Tbox4"
    Me.Tbox4.Size = New System.Drawing.Size(40, 40)
    Me.Tbox4.TabIndex = 4
    Me.Tbox4.Tbox_char = Nothing
    '
    'Tbox3
    '
    Me.Tbox3.BackColor = System.Drawing.Color.Black
    Me.Tbox3.Location = New System.Drawing.Point(185, 45)
    Me.Tbox3.Name = "Tbox3"
    Me.Tbox3.Size = New System.Drawing.Size(40, 40)
    Me.Tbox3.TabIndex = 3
    Me.Tbox3.Tbox_char = Nothing
    '
    'Tbox2
    '
    Me.Tbox2.BackColor = System.Drawing.Color.Black
    Me.Tbox2.Location = New System.Drawing.Point(139, 45)
    Me.Tbox2.Name = "Tbox2"
    Me.Tbox2.Size = New System.Drawing.Size(40, 40)
    Me.Tbox2.TabIndex = 2
    Me.Tbox2.Tbox_char = Nothing
    '
    'Tbox1
    '
    Me.Tbox1.BackColor = System.Drawing.Color.Black
    Me.Tbox1.Location = New System.Drawing.Point(93, 45)
    Me.Tbox1.Name = "Tbox1"
    Me.Tbox1.Size = New System.Drawing.Size(40, 40)
    Me.Tbox1.TabIndex = 1
    Me.Tbox1.Tbox_char = Nothing
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Black
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.ClientSize = New System.Drawing.Size(548, 284)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.Tbox32)
    Me.Controls.Add(Me.Tbox31)
    Me.Controls.Add(Me.Tbox30)
    Me.Controls.Add(Me.Tbox29)
    Me.Controls.Add(Me.Tbox28)
    Me.Controls.Add(Me.Tbox27)
    Me.Controls.Add(Me.Tbox26)
    Me.Controls.Add(Me.Tbox25)
    Me.Controls.Add(Me.Tbox24)
    Me.Controls.Add(Me.Tbox23)
    Me.Controls.Add(Me.Tbox22)
    Me.Controls.Add(Me.Tbox21)
    Me.Controls.Add(Me.Tbox20)
    Me.Controls.Add(Me.Tbox19)
    Me.Controls.Add(Me.Tbox18)
    Me.Controls.Add(Me.Tbox17)
    Me.Controls.Add(Me.Tbox9)
    Me.Controls.Add(Me.Tbox10)
    Me.Controls.Add(Me.Tbox11)
    Me.Controls.Add(Me.Tbox12)
    Me.Controls.Add(Me.Tbox13)
    Me.Controls.Add(Me.Tbox14)
    Me.Controls.Add(Me.Tbox15)
    Me.Controls.Add(Me.Tbox16)
    Me.Controls.Add(Me.Tbox8)
    Me.Controls.Add(Me.Tbox7)
    Me.Controls.Add(Me.Tbox6)
    Me.Controls.Add(Me.Tbox5)
    Me.Controls.Add(Me.Tbox4)
    Me.Controls.Add(Me.Tbox3)
    Me.Controls.Add(Me.Tbox2)
    Me.Controls.Add(Me.Tbox1)
    Me.Controls.Add(Me.MenuStrip1)
    Me.Controls.Add(Me.PictureBox1)
    Me.DoubleBuffered = True
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.MainMenuStrip = Me.MenuStrip1
    Me.Name = "Form1"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Character Loader"
    Me.TopMost = True
    Me.MenuStrip1.ResumeLayout(False)
    Me.MenuStrip1.PerformLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
  Friend WithEvents CommsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Tbox1 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox2 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox3 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox4 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox5 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox6 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox7 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox8 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox9 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox10 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox11 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox12 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox13 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox14 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox15 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox16 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox17 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox18 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox19 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox20 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox21 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox22 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox23 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox24 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox25 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox26 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox27 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox28 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox29 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox30 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox31 As Global.ComPort_Template1.Tbox
  Friend WithEvents Tbox32 As Global.ComPort_Template1.Tbox
  Friend WithEvents DownloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
