<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class squareflash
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(squareflash))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.squaretimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ColorPresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiscoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PoliceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StrobeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlacklightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SlowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimerSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SlowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutomationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StrobeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SquareFlashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DanceFloorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.Location = New System.Drawing.Point(375, 275)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(50, 50)
        Me.Panel1.TabIndex = 0
        '
        'squaretimer
        '
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorPresetsToolStripMenuItem, Me.TimerSpeedToolStripMenuItem, Me.AutomationToolStripMenuItem, Me.FunctionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 6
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
        'squareflash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "squareflash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "squareflash"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents squaretimer As System.Windows.Forms.Timer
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
End Class
