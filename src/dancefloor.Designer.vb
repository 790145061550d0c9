<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dancefloor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dancefloor))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PulseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorPresetsToolStripMenuItem, Me.TimerSpeedToolStripMenuItem, Me.AutomationToolStripMenuItem, Me.FunctionsToolStripMenuItem, Me.ModeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 7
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
        Me.StartToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
        Me.StartToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.StartToolStripMenuItem1.Text = "Start"
        '
        'StopToolStripMenuItem1
        '
        Me.StopToolStripMenuItem1.Name = "StopToolStripMenuItem1"
        Me.StopToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) Or System.Windows.Forms.Keys.Down), System.Windows.Forms.Keys)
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
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XToolStripMenuItem, Me.DiagonalToolStripMenuItem, Me.PulseToolStripMenuItem})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.ModeToolStripMenuItem.Text = "Mode"
        '
        'XToolStripMenuItem
        '
        Me.XToolStripMenuItem.Name = "XToolStripMenuItem"
        Me.XToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+X"
        Me.XToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.XToolStripMenuItem.Text = "X"
        '
        'DiagonalToolStripMenuItem
        '
        Me.DiagonalToolStripMenuItem.Name = "DiagonalToolStripMenuItem"
        Me.DiagonalToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+D"
        Me.DiagonalToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.DiagonalToolStripMenuItem.Text = "Diagonal"
        '
        'PulseToolStripMenuItem
        '
        Me.PulseToolStripMenuItem.Name = "PulseToolStripMenuItem"
        Me.PulseToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+P"
        Me.PulseToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PulseToolStripMenuItem.Text = "Pulse"
        '
        'Panel35
        '
        Me.Panel35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel35.BackgroundImage = CType(resources.GetObject("Panel35.BackgroundImage"), System.Drawing.Image)
        Me.Panel35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel35.Location = New System.Drawing.Point(668, 462)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(100, 100)
        Me.Panel35.TabIndex = 1
        '
        'Panel34
        '
        Me.Panel34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel34.BackgroundImage = CType(resources.GetObject("Panel34.BackgroundImage"), System.Drawing.Image)
        Me.Panel34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel34.Location = New System.Drawing.Point(562, 462)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(100, 100)
        Me.Panel34.TabIndex = 1
        '
        'Panel33
        '
        Me.Panel33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel33.BackgroundImage = CType(resources.GetObject("Panel33.BackgroundImage"), System.Drawing.Image)
        Me.Panel33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel33.Location = New System.Drawing.Point(456, 462)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(100, 100)
        Me.Panel33.TabIndex = 1
        '
        'Panel32
        '
        Me.Panel32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel32.BackgroundImage = CType(resources.GetObject("Panel32.BackgroundImage"), System.Drawing.Image)
        Me.Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel32.Location = New System.Drawing.Point(350, 462)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(100, 100)
        Me.Panel32.TabIndex = 1
        '
        'Panel31
        '
        Me.Panel31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel31.BackgroundImage = CType(resources.GetObject("Panel31.BackgroundImage"), System.Drawing.Image)
        Me.Panel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel31.Location = New System.Drawing.Point(244, 462)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(100, 100)
        Me.Panel31.TabIndex = 1
        '
        'Panel30
        '
        Me.Panel30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel30.BackgroundImage = CType(resources.GetObject("Panel30.BackgroundImage"), System.Drawing.Image)
        Me.Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel30.Location = New System.Drawing.Point(138, 462)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(100, 100)
        Me.Panel30.TabIndex = 1
        '
        'Panel29
        '
        Me.Panel29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel29.BackgroundImage = CType(resources.GetObject("Panel29.BackgroundImage"), System.Drawing.Image)
        Me.Panel29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel29.Location = New System.Drawing.Point(32, 462)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(100, 100)
        Me.Panel29.TabIndex = 1
        '
        'Panel28
        '
        Me.Panel28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel28.BackgroundImage = CType(resources.GetObject("Panel28.BackgroundImage"), System.Drawing.Image)
        Me.Panel28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel28.Location = New System.Drawing.Point(668, 356)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(100, 100)
        Me.Panel28.TabIndex = 1
        '
        'Panel27
        '
        Me.Panel27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel27.BackgroundImage = CType(resources.GetObject("Panel27.BackgroundImage"), System.Drawing.Image)
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel27.Location = New System.Drawing.Point(562, 356)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(100, 100)
        Me.Panel27.TabIndex = 1
        '
        'Panel26
        '
        Me.Panel26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel26.BackgroundImage = CType(resources.GetObject("Panel26.BackgroundImage"), System.Drawing.Image)
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel26.Location = New System.Drawing.Point(456, 356)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(100, 100)
        Me.Panel26.TabIndex = 1
        '
        'Panel25
        '
        Me.Panel25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel25.BackgroundImage = CType(resources.GetObject("Panel25.BackgroundImage"), System.Drawing.Image)
        Me.Panel25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel25.Location = New System.Drawing.Point(350, 356)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(100, 100)
        Me.Panel25.TabIndex = 1
        '
        'Panel24
        '
        Me.Panel24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel24.BackgroundImage = CType(resources.GetObject("Panel24.BackgroundImage"), System.Drawing.Image)
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel24.Location = New System.Drawing.Point(244, 356)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(100, 100)
        Me.Panel24.TabIndex = 1
        '
        'Panel23
        '
        Me.Panel23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel23.BackgroundImage = CType(resources.GetObject("Panel23.BackgroundImage"), System.Drawing.Image)
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel23.Location = New System.Drawing.Point(138, 356)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(100, 100)
        Me.Panel23.TabIndex = 1
        '
        'Panel22
        '
        Me.Panel22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel22.BackgroundImage = CType(resources.GetObject("Panel22.BackgroundImage"), System.Drawing.Image)
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel22.Location = New System.Drawing.Point(32, 356)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(100, 100)
        Me.Panel22.TabIndex = 1
        '
        'Panel21
        '
        Me.Panel21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel21.BackgroundImage = CType(resources.GetObject("Panel21.BackgroundImage"), System.Drawing.Image)
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel21.Location = New System.Drawing.Point(668, 250)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(100, 100)
        Me.Panel21.TabIndex = 1
        '
        'Panel20
        '
        Me.Panel20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel20.BackgroundImage = CType(resources.GetObject("Panel20.BackgroundImage"), System.Drawing.Image)
        Me.Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel20.Location = New System.Drawing.Point(562, 250)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(100, 100)
        Me.Panel20.TabIndex = 1
        '
        'Panel19
        '
        Me.Panel19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel19.BackgroundImage = CType(resources.GetObject("Panel19.BackgroundImage"), System.Drawing.Image)
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel19.Location = New System.Drawing.Point(456, 250)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(100, 100)
        Me.Panel19.TabIndex = 1
        '
        'Panel18
        '
        Me.Panel18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel18.BackgroundImage = CType(resources.GetObject("Panel18.BackgroundImage"), System.Drawing.Image)
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel18.Location = New System.Drawing.Point(350, 250)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(100, 100)
        Me.Panel18.TabIndex = 1
        '
        'Panel17
        '
        Me.Panel17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Location = New System.Drawing.Point(244, 250)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(100, 100)
        Me.Panel17.TabIndex = 1
        '
        'Panel16
        '
        Me.Panel16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel16.BackgroundImage = CType(resources.GetObject("Panel16.BackgroundImage"), System.Drawing.Image)
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel16.Location = New System.Drawing.Point(138, 250)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(100, 100)
        Me.Panel16.TabIndex = 1
        '
        'Panel15
        '
        Me.Panel15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel15.BackgroundImage = CType(resources.GetObject("Panel15.BackgroundImage"), System.Drawing.Image)
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel15.Location = New System.Drawing.Point(32, 250)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(100, 100)
        Me.Panel15.TabIndex = 1
        '
        'Panel14
        '
        Me.Panel14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel14.BackgroundImage = CType(resources.GetObject("Panel14.BackgroundImage"), System.Drawing.Image)
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel14.Location = New System.Drawing.Point(668, 144)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(100, 100)
        Me.Panel14.TabIndex = 1
        '
        'Panel13
        '
        Me.Panel13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel13.BackgroundImage = CType(resources.GetObject("Panel13.BackgroundImage"), System.Drawing.Image)
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel13.Location = New System.Drawing.Point(562, 144)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(100, 100)
        Me.Panel13.TabIndex = 1
        '
        'Panel12
        '
        Me.Panel12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel12.BackgroundImage = CType(resources.GetObject("Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.Location = New System.Drawing.Point(456, 144)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(100, 100)
        Me.Panel12.TabIndex = 1
        '
        'Panel11
        '
        Me.Panel11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel11.Location = New System.Drawing.Point(350, 144)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(100, 100)
        Me.Panel11.TabIndex = 1
        '
        'Panel10
        '
        Me.Panel10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel10.BackgroundImage = CType(resources.GetObject("Panel10.BackgroundImage"), System.Drawing.Image)
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.Location = New System.Drawing.Point(244, 144)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(100, 100)
        Me.Panel10.TabIndex = 1
        '
        'Panel9
        '
        Me.Panel9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Location = New System.Drawing.Point(138, 144)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(100, 100)
        Me.Panel9.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Location = New System.Drawing.Point(32, 144)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(100, 100)
        Me.Panel8.TabIndex = 1
        '
        'Panel7
        '
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Location = New System.Drawing.Point(668, 38)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(100, 100)
        Me.Panel7.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Location = New System.Drawing.Point(562, 38)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(100, 100)
        Me.Panel6.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Location = New System.Drawing.Point(456, 38)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(100, 100)
        Me.Panel5.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Location = New System.Drawing.Point(350, 38)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(100, 100)
        Me.Panel4.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Location = New System.Drawing.Point(244, 38)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(100, 100)
        Me.Panel3.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(138, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(100, 100)
        Me.Panel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(32, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(100, 100)
        Me.Panel1.TabIndex = 0
        '
        'dancefloor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "dancefloor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DanceFloor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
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
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagonalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PulseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
