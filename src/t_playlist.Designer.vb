<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class t_playlist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(t_playlist))
        Me.playlist_1 = New System.Windows.Forms.ListBox()
        Me.songnamelist = New System.Windows.Forms.ListBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.prev = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ca = New System.Windows.Forms.Button()
        Me.getfiles = New System.Windows.Forms.Button()
        Me.ps = New System.Windows.Forms.Button()
        Me.playlist_open1 = New System.Windows.Forms.OpenFileDialog()
        Me.sply = New System.Windows.Forms.SaveFileDialog()
        Me.ctrlprev = New System.Windows.Forms.Timer(Me.components)
        Me.rnc = New System.Windows.Forms.Timer(Me.components)
        Me.starryeyes = New System.Windows.Forms.Timer(Me.components)
        Me.indexMasterController = New System.Windows.Forms.Timer(Me.components)
        CType(Me.prev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'playlist_1
        '
        Me.playlist_1.FormattingEnabled = True
        Me.playlist_1.Location = New System.Drawing.Point(476, 12)
        Me.playlist_1.Name = "playlist_1"
        Me.playlist_1.Size = New System.Drawing.Size(183, 329)
        Me.playlist_1.TabIndex = 0
        '
        'songnamelist
        '
        Me.songnamelist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songnamelist.Dock = System.Windows.Forms.DockStyle.Top
        Me.songnamelist.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songnamelist.ForeColor = System.Drawing.Color.Black
        Me.songnamelist.FormattingEnabled = True
        Me.songnamelist.ItemHeight = 16
        Me.songnamelist.Location = New System.Drawing.Point(0, 0)
        Me.songnamelist.Name = "songnamelist"
        Me.songnamelist.Size = New System.Drawing.Size(664, 386)
        Me.songnamelist.TabIndex = 1
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(175, 404)
        Me.ProgressBar1.Maximum = 45
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(52, 18)
        Me.ProgressBar1.TabIndex = 19
        Me.ProgressBar1.Visible = False
        '
        'prev
        '
        Me.prev.Enabled = True
        Me.prev.Location = New System.Drawing.Point(249, 393)
        Me.prev.Name = "prev"
        Me.prev.OcxState = CType(resources.GetObject("prev.OcxState"), System.Windows.Forms.AxHost.State)
        Me.prev.Size = New System.Drawing.Size(39, 32)
        Me.prev.TabIndex = 18
        Me.prev.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(458, 391)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(63, 38)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "Open Playlist"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(389, 391)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(63, 38)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Save Playlist"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(527, 391)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 38)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Clear Selected"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ca
        '
        Me.ca.BackColor = System.Drawing.Color.Transparent
        Me.ca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ca.Location = New System.Drawing.Point(596, 391)
        Me.ca.Name = "ca"
        Me.ca.Size = New System.Drawing.Size(63, 38)
        Me.ca.TabIndex = 12
        Me.ca.Text = "Clear All"
        Me.ca.UseVisualStyleBackColor = False
        '
        'getfiles
        '
        Me.getfiles.BackColor = System.Drawing.Color.Transparent
        Me.getfiles.BackgroundImage = My.Resources.Resources.addfile
        Me.getfiles.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.getfiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.getfiles.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.getfiles.FlatAppearance.BorderSize = 0
        Me.getfiles.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.getfiles.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.getfiles.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.getfiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.getfiles.Location = New System.Drawing.Point(53, 389)
        Me.getfiles.Name = "getfiles"
        Me.getfiles.Size = New System.Drawing.Size(42, 42)
        Me.getfiles.TabIndex = 14
        Me.getfiles.UseVisualStyleBackColor = False
        '
        'ps
        '
        Me.ps.BackColor = System.Drawing.Color.Transparent
        Me.ps.BackgroundImage = My.Resources.Resources.play
        Me.ps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ps.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ps.FlatAppearance.BorderSize = 0
        Me.ps.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ps.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ps.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ps.Location = New System.Drawing.Point(5, 389)
        Me.ps.Name = "ps"
        Me.ps.Size = New System.Drawing.Size(42, 42)
        Me.ps.TabIndex = 11
        Me.ps.UseVisualStyleBackColor = False
        '
        'playlist_open1
        '
        Me.playlist_open1.DefaultExt = "mp3"
        Me.playlist_open1.Filter = resources.GetString("playlist_open1.Filter")
        Me.playlist_open1.InitialDirectory = "C:\...\Music"
        Me.playlist_open1.Multiselect = True
        Me.playlist_open1.SupportMultiDottedExtensions = True
        '
        'ctrlprev
        '
        Me.ctrlprev.Interval = 2000
        '
        't_playlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(664, 435)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.prev)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.getfiles)
        Me.Controls.Add(Me.ca)
        Me.Controls.Add(Me.ps)
        Me.Controls.Add(Me.songnamelist)
        Me.Controls.Add(Me.playlist_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "t_playlist"
        Me.Text = "Qualavo Playlist Creator"
        CType(Me.prev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents playlist_1 As System.Windows.Forms.ListBox
    Friend WithEvents songnamelist As System.Windows.Forms.ListBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents prev As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents getfiles As System.Windows.Forms.Button
    Friend WithEvents ca As System.Windows.Forms.Button
    Friend WithEvents ps As System.Windows.Forms.Button
    Friend WithEvents playlist_open1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sply As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ctrlprev As System.Windows.Forms.Timer
    Friend WithEvents rnc As System.Windows.Forms.Timer
    Friend WithEvents starryeyes As System.Windows.Forms.Timer
    Friend WithEvents indexMasterController As System.Windows.Forms.Timer
End Class
