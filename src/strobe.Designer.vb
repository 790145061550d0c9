<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strobe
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(strobe))
        Me.strobetimer = New System.Windows.Forms.Timer(Me.components)
        Me.songid = New System.Windows.Forms.Panel()
        Me.album = New System.Windows.Forms.PictureBox()
        Me.artist = New System.Windows.Forms.Label()
        Me.song = New System.Windows.Forms.Label()
        Me.sidtimer = New System.Windows.Forms.Timer(Me.components)
        Me.BouncingPic1 = New System.Windows.Forms.PictureBox()
        Me.BouncingPic2 = New System.Windows.Forms.PictureBox()
        Me.BouncingPic3 = New System.Windows.Forms.PictureBox()
        Me.BouncingPic4 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.Timer(Me.components)
        Me.Pic2 = New System.Windows.Forms.Timer(Me.components)
        Me.Pic3 = New System.Windows.Forms.Timer(Me.components)
        Me.Pic4 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ColorPresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoliceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrobeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlacklightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrobeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SquareFlashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DanceFloorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlashModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.songid.SuspendLayout()
        CType(Me.album, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BouncingPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BouncingPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BouncingPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BouncingPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'strobetimer
        '
        Me.strobetimer.Interval = 200
        '
        'songid
        '
        Me.songid.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.songid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songid.Controls.Add(Me.album)
        Me.songid.Controls.Add(Me.artist)
        Me.songid.Controls.Add(Me.song)
        Me.songid.Location = New System.Drawing.Point(487, 488)
        Me.songid.Name = "songid"
        Me.songid.Size = New System.Drawing.Size(301, 100)
        Me.songid.TabIndex = 0
        Me.songid.Visible = False
        '
        'album
        '
        Me.album.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.album.Image = My.Resources.Resources.Folders_OS_Default_Metro_icon
        Me.album.Location = New System.Drawing.Point(3, 3)
        Me.album.Name = "album"
        Me.album.Size = New System.Drawing.Size(92, 92)
        Me.album.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.album.TabIndex = 22
        Me.album.TabStop = False
        '
        'artist
        '
        Me.artist.AutoSize = True
        Me.artist.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.artist.Location = New System.Drawing.Point(102, 28)
        Me.artist.Name = "artist"
        Me.artist.Size = New System.Drawing.Size(112, 21)
        Me.artist.TabIndex = 24
        Me.artist.Text = "Unknown Artist"
        '
        'song
        '
        Me.song.AutoSize = True
        Me.song.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.song.Location = New System.Drawing.Point(101, 3)
        Me.song.Name = "song"
        Me.song.Size = New System.Drawing.Size(141, 25)
        Me.song.TabIndex = 23
        Me.song.Text = "Unknown Song"
        '
        'sidtimer
        '
        Me.sidtimer.Interval = 10000
        '
        'BouncingPic1
        '
        Me.BouncingPic1.Image = My.Resources.Resources.SC8_BI1
        Me.BouncingPic1.Location = New System.Drawing.Point(68, 12)
        Me.BouncingPic1.Name = "BouncingPic1"
        Me.BouncingPic1.Size = New System.Drawing.Size(200, 200)
        Me.BouncingPic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BouncingPic1.TabIndex = 1
        Me.BouncingPic1.TabStop = False
        Me.BouncingPic1.Visible = False
        '
        'BouncingPic2
        '
        Me.BouncingPic2.Image = My.Resources.Resources.SC8_BI2
        Me.BouncingPic2.Location = New System.Drawing.Point(502, 92)
        Me.BouncingPic2.Name = "BouncingPic2"
        Me.BouncingPic2.Size = New System.Drawing.Size(200, 200)
        Me.BouncingPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BouncingPic2.TabIndex = 2
        Me.BouncingPic2.TabStop = False
        Me.BouncingPic2.Visible = False
        '
        'BouncingPic3
        '
        Me.BouncingPic3.Image = My.Resources.Resources.SC8_BI3
        Me.BouncingPic3.Location = New System.Drawing.Point(68, 338)
        Me.BouncingPic3.Name = "BouncingPic3"
        Me.BouncingPic3.Size = New System.Drawing.Size(200, 200)
        Me.BouncingPic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BouncingPic3.TabIndex = 3
        Me.BouncingPic3.TabStop = False
        Me.BouncingPic3.Visible = False
        '
        'BouncingPic4
        '
        Me.BouncingPic4.Image = My.Resources.Resources.SC8_BI4
        Me.BouncingPic4.Location = New System.Drawing.Point(300, 200)
        Me.BouncingPic4.Name = "BouncingPic4"
        Me.BouncingPic4.Size = New System.Drawing.Size(200, 200)
        Me.BouncingPic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BouncingPic4.TabIndex = 4
        Me.BouncingPic4.TabStop = False
        Me.BouncingPic4.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorPresetsToolStripMenuItem, Me.TimerSpeedToolStripMenuItem, Me.AutomationToolStripMenuItem, Me.FunctionsToolStripMenuItem, Me.FlashModeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'ColorPresetsToolStripMenuItem
        '
        Me.ColorPresetsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DiscoToolStripMenuItem, Me.NeonToolStripMenuItem, Me.PoliceToolStripMenuItem, Me.StrobeToolStripMenuItem, Me.BlacklightToolStripMenuItem, Me.SlowToolStripMenuItem})
        Me.ColorPresetsToolStripMenuItem.Name = "ColorPresetsToolStripMenuItem"
        Me.ColorPresetsToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.ColorPresetsToolStripMenuItem.Text = "Color Presets"
        '
        'DiscoToolStripMenuItem
        '
        Me.DiscoToolStripMenuItem.Name = "DiscoToolStripMenuItem"
        Me.DiscoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.DiscoToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.DiscoToolStripMenuItem.Text = "Disco"
        '
        'NeonToolStripMenuItem
        '
        Me.NeonToolStripMenuItem.Name = "NeonToolStripMenuItem"
        Me.NeonToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.NeonToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.NeonToolStripMenuItem.Text = "Neon"
        '
        'PoliceToolStripMenuItem
        '
        Me.PoliceToolStripMenuItem.Name = "PoliceToolStripMenuItem"
        Me.PoliceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.PoliceToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PoliceToolStripMenuItem.Text = "Police"
        '
        'StrobeToolStripMenuItem
        '
        Me.StrobeToolStripMenuItem.Name = "StrobeToolStripMenuItem"
        Me.StrobeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.StrobeToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.StrobeToolStripMenuItem.Text = "Strobe"
        '
        'BlacklightToolStripMenuItem
        '
        Me.BlacklightToolStripMenuItem.Name = "BlacklightToolStripMenuItem"
        Me.BlacklightToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.BlacklightToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.BlacklightToolStripMenuItem.Text = "Blacklight"
        '
        'SlowToolStripMenuItem
        '
        Me.SlowToolStripMenuItem.Name = "SlowToolStripMenuItem"
        Me.SlowToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.SlowToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.SlowToolStripMenuItem.Text = "Slow"
        '
        'TimerSpeedToolStripMenuItem
        '
        Me.TimerSpeedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem, Me.StopToolStripMenuItem, Me.FasterToolStripMenuItem, Me.SlowerToolStripMenuItem})
        Me.TimerSpeedToolStripMenuItem.Name = "TimerSpeedToolStripMenuItem"
        Me.TimerSpeedToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.TimerSpeedToolStripMenuItem.Text = "Timer Speed"
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        Me.StartToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.StartToolStripMenuItem.Text = "Start"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Down), System.Windows.Forms.Keys)
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'FasterToolStripMenuItem
        '
        Me.FasterToolStripMenuItem.Name = "FasterToolStripMenuItem"
        Me.FasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.FasterToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.FasterToolStripMenuItem.Text = "Faster"
        '
        'SlowerToolStripMenuItem
        '
        Me.SlowerToolStripMenuItem.Name = "SlowerToolStripMenuItem"
        Me.SlowerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.SlowerToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SlowerToolStripMenuItem.Text = "Slower"
        '
        'AutomationToolStripMenuItem
        '
        Me.AutomationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem1, Me.StopToolStripMenuItem1})
        Me.AutomationToolStripMenuItem.Name = "AutomationToolStripMenuItem"
        Me.AutomationToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.AutomationToolStripMenuItem.Text = "Automation"
        '
        'StartToolStripMenuItem1
        '
        Me.StartToolStripMenuItem1.Name = "StartToolStripMenuItem1"
        Me.StartToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
        Me.StartToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.StartToolStripMenuItem1.Text = "Start"
        '
        'StopToolStripMenuItem1
        '
        Me.StopToolStripMenuItem1.Name = "StopToolStripMenuItem1"
        Me.StopToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Down), System.Windows.Forms.Keys)
        Me.StopToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.StopToolStripMenuItem1.Text = "Stop"
        '
        'FunctionsToolStripMenuItem
        '
        Me.FunctionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StrobeToolStripMenuItem1, Me.SquareFlashToolStripMenuItem, Me.DanceFloorToolStripMenuItem})
        Me.FunctionsToolStripMenuItem.Name = "FunctionsToolStripMenuItem"
        Me.FunctionsToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.FunctionsToolStripMenuItem.Text = "Functions"
        '
        'StrobeToolStripMenuItem1
        '
        Me.StrobeToolStripMenuItem1.Name = "StrobeToolStripMenuItem1"
        Me.StrobeToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.StrobeToolStripMenuItem1.Size = New System.Drawing.Size(173, 22)
        Me.StrobeToolStripMenuItem1.Text = "Strobe"
        '
        'SquareFlashToolStripMenuItem
        '
        Me.SquareFlashToolStripMenuItem.Name = "SquareFlashToolStripMenuItem"
        Me.SquareFlashToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.SquareFlashToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SquareFlashToolStripMenuItem.Text = "SquareFlash"
        '
        'DanceFloorToolStripMenuItem
        '
        Me.DanceFloorToolStripMenuItem.Name = "DanceFloorToolStripMenuItem"
        Me.DanceFloorToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.DanceFloorToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.DanceFloorToolStripMenuItem.Text = "DanceFloor"
        '
        'FlashModeToolStripMenuItem
        '
        Me.FlashModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem})
        Me.FlashModeToolStripMenuItem.Name = "FlashModeToolStripMenuItem"
        Me.FlashModeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.FlashModeToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.FlashModeToolStripMenuItem.Text = "FlashMode"
        '
        'SelectToolStripMenuItem
        '
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        Me.SelectToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.SelectToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SelectToolStripMenuItem.Text = "Select"
        '
        'strobe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.BouncingPic4)
        Me.Controls.Add(Me.BouncingPic3)
        Me.Controls.Add(Me.BouncingPic2)
        Me.Controls.Add(Me.BouncingPic1)
        Me.Controls.Add(Me.songid)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "strobe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Strobe"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.songid.ResumeLayout(False)
        Me.songid.PerformLayout()
        CType(Me.album, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BouncingPic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BouncingPic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BouncingPic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BouncingPic4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents strobetimer As System.Windows.Forms.Timer
    Friend WithEvents songid As System.Windows.Forms.Panel
    Friend WithEvents album As System.Windows.Forms.PictureBox
    Friend WithEvents artist As System.Windows.Forms.Label
    Friend WithEvents song As System.Windows.Forms.Label
    Friend WithEvents sidtimer As System.Windows.Forms.Timer
    Friend WithEvents BouncingPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents BouncingPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents BouncingPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents BouncingPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic1 As System.Windows.Forms.Timer
    Friend WithEvents Pic2 As System.Windows.Forms.Timer
    Friend WithEvents Pic3 As System.Windows.Forms.Timer
    Friend WithEvents Pic4 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ColorPresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiscoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoliceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrobeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlacklightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrobeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SquareFlashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DanceFloorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlashModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
