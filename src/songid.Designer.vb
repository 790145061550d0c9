<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class songid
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
        Me.artist = New System.Windows.Forms.Label()
        Me.song = New System.Windows.Forms.Label()
        Me.album = New System.Windows.Forms.PictureBox()
        Me.sidtimer = New System.Windows.Forms.Timer(Me.components)
        Me.songmarquee = New System.Windows.Forms.Timer(Me.components)
        CType(Me.album, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'artist
        '
        Me.artist.AutoSize = True
        Me.artist.BackColor = System.Drawing.Color.Transparent
        Me.artist.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.artist.Location = New System.Drawing.Point(99, 29)
        Me.artist.Name = "artist"
        Me.artist.Size = New System.Drawing.Size(112, 21)
        Me.artist.TabIndex = 27
        Me.artist.Text = "Unknown Artist"
        '
        'song
        '
        Me.song.AutoSize = True
        Me.song.BackColor = System.Drawing.Color.Transparent
        Me.song.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.song.Location = New System.Drawing.Point(97, 4)
        Me.song.Name = "song"
        Me.song.Size = New System.Drawing.Size(141, 25)
        Me.song.TabIndex = 26
        Me.song.Text = "Unknown Song"
        '
        'album
        '
        Me.album.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.album.Image = My.Resources.Resources.Folders_OS_Default_Metro_icon
        Me.album.Location = New System.Drawing.Point(0, 0)
        Me.album.Name = "album"
        Me.album.Size = New System.Drawing.Size(100, 100)
        Me.album.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.album.TabIndex = 25
        Me.album.TabStop = False
        '
        'sidtimer
        '
        Me.sidtimer.Enabled = True
        Me.sidtimer.Interval = 10000
        '
        'songmarquee
        '
        '
        'songid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.sc_songid
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(301, 100)
        Me.Controls.Add(Me.album)
        Me.Controls.Add(Me.artist)
        Me.Controls.Add(Me.song)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "songid"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "songid"
        Me.TopMost = True
        CType(Me.album, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents album As System.Windows.Forms.PictureBox
    Friend WithEvents artist As System.Windows.Forms.Label
    Friend WithEvents song As System.Windows.Forms.Label
    Friend WithEvents sidtimer As System.Windows.Forms.Timer
    Friend WithEvents songmarquee As System.Windows.Forms.Timer
End Class
