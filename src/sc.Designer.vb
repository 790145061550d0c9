<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sc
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MoreOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutStrobeControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.screenpreview = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.BouncingPic1 = New System.Windows.Forms.PictureBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.BouncingPic2 = New System.Windows.Forms.PictureBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.BouncingPic3 = New System.Windows.Forms.PictureBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.BouncingPic4 = New System.Windows.Forms.PictureBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.functioncheck = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.colorcheck = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.speedcheck = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.album = New System.Windows.Forms.PictureBox()
        Me.song = New System.Windows.Forms.TextBox()
        Me.artist = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.fullpic = New System.Windows.Forms.PictureBox()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.time = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.timeset = New System.Windows.Forms.Timer(Me.components)
        Me.screencap = New System.Windows.Forms.Timer(Me.components)
        Me.functiontimer = New System.Windows.Forms.Timer(Me.components)
        Me.colortimer = New System.Windows.Forms.Timer(Me.components)
        Me.speedtimer = New System.Windows.Forms.Timer(Me.components)
        Me.songinfocheck = New System.Windows.Forms.Timer(Me.components)
        Me.autofunctioncheck = New System.Windows.Forms.Timer(Me.components)
        Me.autosongid = New System.Windows.Forms.Timer(Me.components)
        Me.lasercolorchange = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.screenpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BouncingPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BouncingPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BouncingPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BouncingPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.album, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fullpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoreOptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MoreOptionsToolStripMenuItem
        '
        Me.MoreOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinimizeToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ToolStripSeparator1, Me.LogoutToolStripMenuItem, Me.UserSettingsToolStripMenuItem, Me.ToolStripSeparator2, Me.AboutStrobeControlToolStripMenuItem})
        Me.MoreOptionsToolStripMenuItem.Name = "MoreOptionsToolStripMenuItem"
        Me.MoreOptionsToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.MoreOptionsToolStripMenuItem.Text = "More Options"
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MinimizeToolStripMenuItem.Text = "Minimize"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'LogoutToolStripMenuItem
        '
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        Me.LogoutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LogoutToolStripMenuItem.Text = "Logout"
        '
        'UserSettingsToolStripMenuItem
        '
        Me.UserSettingsToolStripMenuItem.Name = "UserSettingsToolStripMenuItem"
        Me.UserSettingsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UserSettingsToolStripMenuItem.Text = "User Settings"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'AboutStrobeControlToolStripMenuItem
        '
        Me.AboutStrobeControlToolStripMenuItem.Name = "AboutStrobeControlToolStripMenuItem"
        Me.AboutStrobeControlToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutStrobeControlToolStripMenuItem.Text = "About"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkRed
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1.Location = New System.Drawing.Point(12, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(34, 26)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Brown
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Location = New System.Drawing.Point(52, 30)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(34, 26)
        Me.Panel2.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gold
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Location = New System.Drawing.Point(92, 30)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(34, 26)
        Me.Panel3.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Green
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel4.Location = New System.Drawing.Point(132, 30)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(34, 26)
        Me.Panel4.TabIndex = 4
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel5.Location = New System.Drawing.Point(172, 30)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(34, 26)
        Me.Panel5.TabIndex = 5
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Purple
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel6.Location = New System.Drawing.Point(212, 30)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(34, 26)
        Me.Panel6.TabIndex = 6
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel7.Location = New System.Drawing.Point(252, 30)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(34, 26)
        Me.Panel7.TabIndex = 7
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel8.Location = New System.Drawing.Point(292, 30)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(34, 26)
        Me.Panel8.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(340, 29)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 28)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Disco"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(420, 29)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 28)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Neon"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(500, 29)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 28)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Police"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(580, 29)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 28)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Strobe"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(660, 29)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 28)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Blacklight"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(740, 29)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 28)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "Slow"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'screenpreview
        '
        Me.screenpreview.BackColor = System.Drawing.Color.Black
        Me.screenpreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.screenpreview.Location = New System.Drawing.Point(12, 66)
        Me.screenpreview.Name = "screenpreview"
        Me.screenpreview.Size = New System.Drawing.Size(500, 540)
        Me.screenpreview.TabIndex = 15
        Me.screenpreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.screenpreview.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(520, 66)
        Me.TabControl1.Multiline = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(468, 540)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.Button18)
        Me.TabPage1.Controls.Add(Me.Button17)
        Me.TabPage1.Controls.Add(Me.Button20)
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(460, 496)
        Me.TabPage1.Text = "Strobe"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button36)
        Me.TabPage6.Controls.Add(Me.Button35)
        Me.TabPage6.Controls.Add(Me.BouncingPic4)
        Me.TabPage6.Controls.Add(Me.Button37)
        Me.TabPage6.Controls.Add(Me.Button14)
        Me.TabPage6.Controls.Add(Me.BouncingPic3)
        Me.TabPage6.Controls.Add(Me.Button38)
        Me.TabPage6.Controls.Add(Me.Button13)
        Me.TabPage6.Controls.Add(Me.BouncingPic2)
        Me.TabPage6.Controls.Add(Me.Button39)
        Me.TabPage6.Controls.Add(Me.Button12)
        Me.TabPage6.Controls.Add(Me.BouncingPic1)
        Me.TabPage6.Controls.Add(Me.Label21)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(460, 496)
        Me.TabPage6.Text = "Bouncing Pictures"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Button24)
        Me.TabPage2.Controls.Add(Me.Button26)
        Me.TabPage2.Controls.Add(Me.Button27)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(460, 496)
        Me.TabPage2.Text = "Square Flash"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ComboBox2)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Button34)
        Me.TabPage3.Controls.Add(Me.Button33)
        Me.TabPage3.Controls.Add(Me.Button32)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Button28)
        Me.TabPage3.Controls.Add(Me.Button30)
        Me.TabPage3.Controls.Add(Me.Button31)
        Me.TabPage3.Controls.Add(Me.Button29)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(460, 496)
        Me.TabPage3.Text = "Dance Floor"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox3)
        Me.TabPage4.Controls.Add(Me.speedcheck)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.colorcheck)
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(Me.functioncheck)
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(460, 496)
        Me.TabPage4.Text = "Automatic"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button22)
        Me.TabPage5.Controls.Add(Me.Button23)
        Me.TabPage5.Controls.Add(Me.CheckBox2)
        Me.TabPage5.Controls.Add(Me.TextBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(460, 496)
        Me.TabPage5.Text = "Message"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button21)
        Me.TabPage7.Controls.Add(Me.artist)
        Me.TabPage7.Controls.Add(Me.song)
        Me.TabPage7.Controls.Add(Me.album)
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(460, 496)
        Me.TabPage7.Text = "Song ID"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button50)
        Me.TabPage8.Controls.Add(Me.Button51)
        Me.TabPage8.Controls.Add(Me.fullpic)
        Me.TabPage8.Controls.Add(Me.Label27)
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(460, 496)
        Me.TabPage8.Text = "Full Image"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Button58)
        Me.TabPage9.Controls.Add(Me.TextBox9)
        Me.TabPage9.Controls.Add(Me.Label34)
        Me.TabPage9.Controls.Add(Me.ComboBox3)
        Me.TabPage9.Controls.Add(Me.Label33)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(460, 496)
        Me.TabPage9.Text = "Social Request"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(12, 12)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(90, 28)
        Me.Button20.TabIndex = 17
        Me.Button20.Text = "Open"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(108, 12)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(90, 28)
        Me.Button17.TabIndex = 18
        Me.Button17.Text = "Start"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(204, 12)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(90, 28)
        Me.Button18.TabIndex = 19
        Me.Button18.Text = "Stop"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(300, 12)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(90, 28)
        Me.Button19.TabIndex = 20
        Me.Button19.Text = "Close"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 58)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Speed (ms)"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(110, 55)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 20)
        Me.TextBox4.TabIndex = 22
        Me.TextBox4.Text = "200"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 92)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 23
        Me.CheckBox1.Text = "Flash mode: a held key shows the flash colour"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 126)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "Flash colour"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBox1.Location = New System.Drawing.Point(110, 123)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox1.TabIndex = 25
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Click a picture to choose another."
        '
        'BouncingPic1
        '
        Me.BouncingPic1.BackColor = System.Drawing.Color.Black
        Me.BouncingPic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BouncingPic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BouncingPic1.Image = My.Resources.Resources.SC8_BI1
        Me.BouncingPic1.Location = New System.Drawing.Point(12, 40)
        Me.BouncingPic1.Name = "BouncingPic1"
        Me.BouncingPic1.Size = New System.Drawing.Size(100, 100)
        Me.BouncingPic1.TabIndex = 27
        Me.BouncingPic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BouncingPic1.TabStop = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(12, 146)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(48, 24)
        Me.Button12.TabIndex = 28
        Me.Button12.Text = "Start"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(64, 146)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(48, 24)
        Me.Button39.TabIndex = 29
        Me.Button39.Text = "Stop"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'BouncingPic2
        '
        Me.BouncingPic2.BackColor = System.Drawing.Color.Black
        Me.BouncingPic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BouncingPic2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BouncingPic2.Image = My.Resources.Resources.SC8_BI2
        Me.BouncingPic2.Location = New System.Drawing.Point(122, 40)
        Me.BouncingPic2.Name = "BouncingPic2"
        Me.BouncingPic2.Size = New System.Drawing.Size(100, 100)
        Me.BouncingPic2.TabIndex = 30
        Me.BouncingPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BouncingPic2.TabStop = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(122, 146)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(48, 24)
        Me.Button13.TabIndex = 31
        Me.Button13.Text = "Start"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(174, 146)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(48, 24)
        Me.Button38.TabIndex = 32
        Me.Button38.Text = "Stop"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'BouncingPic3
        '
        Me.BouncingPic3.BackColor = System.Drawing.Color.Black
        Me.BouncingPic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BouncingPic3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BouncingPic3.Image = My.Resources.Resources.SC8_BI3
        Me.BouncingPic3.Location = New System.Drawing.Point(232, 40)
        Me.BouncingPic3.Name = "BouncingPic3"
        Me.BouncingPic3.Size = New System.Drawing.Size(100, 100)
        Me.BouncingPic3.TabIndex = 33
        Me.BouncingPic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BouncingPic3.TabStop = False
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(232, 146)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(48, 24)
        Me.Button14.TabIndex = 34
        Me.Button14.Text = "Start"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(284, 146)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(48, 24)
        Me.Button37.TabIndex = 35
        Me.Button37.Text = "Stop"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'BouncingPic4
        '
        Me.BouncingPic4.BackColor = System.Drawing.Color.Black
        Me.BouncingPic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BouncingPic4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BouncingPic4.Image = My.Resources.Resources.SC8_BI4
        Me.BouncingPic4.Location = New System.Drawing.Point(342, 40)
        Me.BouncingPic4.Name = "BouncingPic4"
        Me.BouncingPic4.Size = New System.Drawing.Size(100, 100)
        Me.BouncingPic4.TabIndex = 36
        Me.BouncingPic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BouncingPic4.TabStop = False
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(342, 146)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(48, 24)
        Me.Button35.TabIndex = 37
        Me.Button35.Text = "Start"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(394, 146)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(48, 24)
        Me.Button36.TabIndex = 38
        Me.Button36.Text = "Stop"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(12, 12)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(90, 28)
        Me.Button25.TabIndex = 39
        Me.Button25.Text = "Open"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(108, 12)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(90, 28)
        Me.Button27.TabIndex = 40
        Me.Button27.Text = "Start"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(204, 12)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(90, 28)
        Me.Button26.TabIndex = 41
        Me.Button26.Text = "Stop"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(300, 12)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(90, 28)
        Me.Button24.TabIndex = 42
        Me.Button24.Text = "Close"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(12, 58)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Speed (ms)"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(110, 55)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 20)
        Me.TextBox6.TabIndex = 44
        Me.TextBox6.Text = "200"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(12, 12)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(90, 28)
        Me.Button29.TabIndex = 45
        Me.Button29.Text = "Open"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(108, 12)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(90, 28)
        Me.Button31.TabIndex = 46
        Me.Button31.Text = "Start"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(204, 12)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(90, 28)
        Me.Button30.TabIndex = 47
        Me.Button30.Text = "Stop"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(300, 12)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(90, 28)
        Me.Button28.TabIndex = 48
        Me.Button28.Text = "Close"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Speed (ms)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(110, 55)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(80, 20)
        Me.TextBox7.TabIndex = 50
        Me.TextBox7.Text = "200"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(12, 92)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(130, 28)
        Me.Button32.TabIndex = 51
        Me.Button32.Text = "X Marks The Spot"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(148, 92)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(130, 28)
        Me.Button33.TabIndex = 52
        Me.Button33.Text = "Square Pulse"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(284, 92)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(130, 28)
        Me.Button34.TabIndex = 53
        Me.Button34.Text = "Diagonal Line"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Current Setting: X Marks The Spot"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(12, 162)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "Texture"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"None", "Glass", "Chrome", "Plastic"})
        Me.ComboBox2.Location = New System.Drawing.Point(110, 159)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox2.TabIndex = 56
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(12, 12)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(90, 28)
        Me.Button15.TabIndex = 57
        Me.Button15.Text = "Start"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'functioncheck
        '
        Me.functioncheck.AutoSize = True
        Me.functioncheck.Checked = True
        Me.functioncheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.functioncheck.Location = New System.Drawing.Point(12, 58)
        Me.functioncheck.Name = "functioncheck"
        Me.functioncheck.TabIndex = 58
        Me.functioncheck.Text = "Change the effect every (s)"
        Me.functioncheck.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(230, 56)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 59
        Me.TextBox1.Text = "30"
        '
        'colorcheck
        '
        Me.colorcheck.AutoSize = True
        Me.colorcheck.Checked = True
        Me.colorcheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.colorcheck.Location = New System.Drawing.Point(12, 88)
        Me.colorcheck.Name = "colorcheck"
        Me.colorcheck.TabIndex = 60
        Me.colorcheck.Text = "Change the colours every (s)"
        Me.colorcheck.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(230, 86)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox2.TabIndex = 61
        Me.TextBox2.Text = "10"
        '
        'speedcheck
        '
        Me.speedcheck.AutoSize = True
        Me.speedcheck.Checked = True
        Me.speedcheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.speedcheck.Location = New System.Drawing.Point(12, 118)
        Me.speedcheck.Name = "speedcheck"
        Me.speedcheck.TabIndex = 62
        Me.speedcheck.Text = "Change the speed every (s)"
        Me.speedcheck.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(230, 116)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(60, 20)
        Me.TextBox3.TabIndex = 63
        Me.TextBox3.Text = "5"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(12, 12)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(430, 80)
        Me.TextBox5.TabIndex = 64
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(12, 100)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 65
        Me.CheckBox2.Text = "Show the song and artist"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(12, 130)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(90, 28)
        Me.Button23.TabIndex = 66
        Me.Button23.Text = "Show"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(108, 130)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(90, 28)
        Me.Button22.TabIndex = 67
        Me.Button22.Text = "Close"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'album
        '
        Me.album.BackColor = System.Drawing.Color.Black
        Me.album.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.album.Cursor = System.Windows.Forms.Cursors.Hand
        Me.album.Image = My.Resources.Resources.Folders_OS_Default_Metro_icon
        Me.album.Location = New System.Drawing.Point(12, 12)
        Me.album.Name = "album"
        Me.album.Size = New System.Drawing.Size(100, 100)
        Me.album.TabIndex = 68
        Me.album.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.album.TabStop = False
        '
        'song
        '
        Me.song.Location = New System.Drawing.Point(122, 12)
        Me.song.Name = "song"
        Me.song.Size = New System.Drawing.Size(320, 20)
        Me.song.TabIndex = 69
        Me.song.Text = "Unknown Song"
        '
        'artist
        '
        Me.artist.Location = New System.Drawing.Point(122, 42)
        Me.artist.Name = "artist"
        Me.artist.Size = New System.Drawing.Size(320, 20)
        Me.artist.TabIndex = 70
        Me.artist.Text = "Unknown Artist"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(122, 76)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(120, 28)
        Me.Button21.TabIndex = 71
        Me.Button21.Text = "Show Song ID"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "Click the picture to choose one."
        '
        'fullpic
        '
        Me.fullpic.BackColor = System.Drawing.Color.Black
        Me.fullpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fullpic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fullpic.Location = New System.Drawing.Point(12, 36)
        Me.fullpic.Name = "fullpic"
        Me.fullpic.Size = New System.Drawing.Size(200, 150)
        Me.fullpic.TabIndex = 73
        Me.fullpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.fullpic.TabStop = False
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(12, 196)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(90, 28)
        Me.Button51.TabIndex = 74
        Me.Button51.Text = "Show"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(108, 196)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(90, 28)
        Me.Button50.TabIndex = 75
        Me.Button50.Text = "Close"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 76
        Me.Label33.Text = "Network"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Facebook", "Twitter"})
        Me.ComboBox3.Location = New System.Drawing.Point(110, 12)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox3.TabIndex = 77
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 45)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "Name"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(110, 42)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(200, 20)
        Me.TextBox9.TabIndex = 79
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(12, 76)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(90, 28)
        Me.Button58.TabIndex = 80
        Me.Button58.Text = "Request"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 610)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "Time"
        '
        'time
        '
        Me.time.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.time.AutoSize = True
        Me.time.Location = New System.Drawing.Point(52, 610)
        Me.time.Name = "time"
        Me.time.TabIndex = 82
        Me.time.Text = "00:00:00"
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.Location = New System.Drawing.Point(610, 608)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(90, 24)
        Me.Button11.TabIndex = 83
        Me.Button11.Text = "Title Screen"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button57.Location = New System.Drawing.Point(706, 608)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(90, 24)
        Me.Button57.TabIndex = 84
        Me.Button57.Text = "About"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button54.Location = New System.Drawing.Point(802, 608)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(90, 24)
        Me.Button54.TabIndex = 85
        Me.Button54.Text = "Minimize"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button55.Location = New System.Drawing.Point(898, 608)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(90, 24)
        Me.Button55.TabIndex = 86
        Me.Button55.Text = "Close"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'timeset
        '
        Me.timeset.Enabled = True
        Me.timeset.Interval = 1000
        '
        'screencap
        '
        Me.screencap.Enabled = True
        Me.screencap.Interval = 1000
        '
        'functiontimer
        '
        Me.functiontimer.Interval = 30000
        '
        'colortimer
        '
        Me.colortimer.Interval = 10000
        '
        'speedtimer
        '
        Me.speedtimer.Interval = 5000
        '
        'songinfocheck
        '
        Me.songinfocheck.Interval = 1000
        '
        'autofunctioncheck
        '
        Me.autofunctioncheck.Interval = 500
        '
        'autosongid
        '
        Me.autosongid.Enabled = True
        Me.autosongid.Interval = 600000
        '
        'lasercolorchange
        '
        Me.lasercolorchange.Interval = 1000
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Pictures|*.bmp;*.gif;*.jpg;*.jpeg;*.png"
        '
        'sc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 636)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.time)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.screenpreview)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "sc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Console"
        CType(Me.screenpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BouncingPic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BouncingPic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BouncingPic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BouncingPic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.album, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fullpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents screenpreview As System.Windows.Forms.PictureBox
    Friend WithEvents screencap As System.Windows.Forms.Timer
    Friend WithEvents functiontimer As System.Windows.Forms.Timer
    Friend WithEvents colortimer As System.Windows.Forms.Timer
    Friend WithEvents speedtimer As System.Windows.Forms.Timer
    Friend WithEvents MoreOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutStrobeControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents artist As System.Windows.Forms.TextBox
    Friend WithEvents song As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents BouncingPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents BouncingPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents BouncingPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents BouncingPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents songinfocheck As System.Windows.Forms.Timer
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents lasercolorchange As System.Windows.Forms.Timer
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents fullpic As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents functioncheck As System.Windows.Forms.CheckBox
    Friend WithEvents colorcheck As System.Windows.Forms.CheckBox
    Friend WithEvents speedcheck As System.Windows.Forms.CheckBox
    Friend WithEvents autofunctioncheck As System.Windows.Forms.Timer
    Friend WithEvents autosongid As System.Windows.Forms.Timer
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents album As System.Windows.Forms.PictureBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents time As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents timeset As System.Windows.Forms.Timer
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

End Class
