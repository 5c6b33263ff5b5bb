<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainform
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
        Me.RadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrackInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tit = New AxWMPLib.AxWindowsMediaPlayer()
        Me.songname = New System.Windows.Forms.Label()
        Me.artistname = New System.Windows.Forms.Label()
        Me.namecontroller = New System.Windows.Forms.Timer(Me.components)
        Me.tit_media_dur = New System.Windows.Forms.Timer(Me.components)
        Me.tit_media_ticker = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.tit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioToolStripMenuItem, Me.TrackInfoToolStripMenuItem, Me.PreferencesToolStripMenuItem, Me.PlaylistToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(384, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'RadioToolStripMenuItem
        '
        Me.RadioToolStripMenuItem.Name = "RadioToolStripMenuItem"
        Me.RadioToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.RadioToolStripMenuItem.Text = "Radio"
        '
        'TrackInfoToolStripMenuItem
        '
        Me.TrackInfoToolStripMenuItem.Name = "TrackInfoToolStripMenuItem"
        Me.TrackInfoToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.TrackInfoToolStripMenuItem.Text = "Track Info"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'PlaylistToolStripMenuItem
        '
        Me.PlaylistToolStripMenuItem.Name = "PlaylistToolStripMenuItem"
        Me.PlaylistToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.PlaylistToolStripMenuItem.Text = "Playlist"
        '
        'tit
        '
        Me.tit.Enabled = True
        Me.tit.Location = New System.Drawing.Point(12, 34)
        Me.tit.Name = "tit"
        Me.tit.Size = New System.Drawing.Size(360, 60)
        Me.tit.TabIndex = 1
        '
        'songname
        '
        Me.songname.AutoSize = True
        Me.songname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songname.Location = New System.Drawing.Point(12, 104)
        Me.songname.Name = "songname"
        Me.songname.Size = New System.Drawing.Size(98, 16)
        Me.songname.TabIndex = 2
        Me.songname.Text = "Yookoo Player"
        '
        'artistname
        '
        Me.artistname.AutoSize = True
        Me.artistname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.artistname.Location = New System.Drawing.Point(12, 126)
        Me.artistname.Name = "artistname"
        Me.artistname.Size = New System.Drawing.Size(74, 15)
        Me.artistname.TabIndex = 3
        Me.artistname.Text = "Jamie Rowan"
        '
        'namecontroller
        '
        Me.namecontroller.Enabled = True
        '
        'mainform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 152)
        Me.Controls.Add(Me.artistname)
        Me.Controls.Add(Me.songname)
        Me.Controls.Add(Me.tit)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "mainform"
        Me.Text = "Yookoo Player"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.tit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrackInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tit As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents songname As System.Windows.Forms.Label
    Friend WithEvents artistname As System.Windows.Forms.Label
    Friend WithEvents namecontroller As System.Windows.Forms.Timer
    Friend WithEvents tit_media_dur As System.Windows.Forms.Timer
    Friend WithEvents tit_media_ticker As System.Windows.Forms.Timer
End Class
