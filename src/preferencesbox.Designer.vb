<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class preferencesbox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(preferencesbox))
        Me.tabs = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.chkTimeLimit = New System.Windows.Forms.CheckBox()
        Me.chkDisableExplicitLyrics = New System.Windows.Forms.CheckBox()
        Me.chkDisableMusic = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkDisableRadio = New System.Windows.Forms.CheckBox()
        Me.chkDisableVideos = New System.Windows.Forms.CheckBox()
        Me.parentTab = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.listLibsToShare = New System.Windows.Forms.CheckedListBox()
        Me.rdSelectedLib = New System.Windows.Forms.RadioButton()
        Me.rdEntireLib = New System.Windows.Forms.RadioButton()
        Me.chkShareStuff = New System.Windows.Forms.CheckBox()
        Me.shareTab = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkVolBoost = New System.Windows.Forms.CheckBox()
        Me.comboSubLang = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.comboVidDef = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkCrossfade = New System.Windows.Forms.CheckBox()
        Me.barCrossfade = New System.Windows.Forms.TrackBar()
        Me.playTab = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.chkMiniPlayerOnTop = New System.Windows.Forms.CheckBox()
        Me.chkUpdateFinder = New System.Windows.Forms.CheckBox()
        Me.chkAutoArtwork = New System.Windows.Forms.CheckBox()
        Me.chkMixes = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkImages = New System.Windows.Forms.CheckBox()
        Me.chkMusic = New System.Windows.Forms.CheckBox()
        Me.chkMovie = New System.Windows.Forms.CheckBox()
        Me.genTab = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.CrossfadeCOMControl = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBoxCOMControl = New System.Windows.Forms.Timer(Me.components)
        Me.musicLocation = New System.Windows.Forms.Label()
        Me.videoLocation = New System.Windows.Forms.Label()
        Me.imageLocation = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.tabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabs.SuspendLayout()
        Me.TabControlPanel4.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.barCrossfade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabs
        '
        Me.tabs.AntiAlias = True
        Me.tabs.BackColor = System.Drawing.Color.Transparent
        Me.tabs.CanReorderTabs = False
        Me.tabs.CloseButtonOnTabsAlwaysDisplayed = False
        Me.tabs.ColorScheme.TabBackground = System.Drawing.Color.White
        Me.tabs.ColorScheme.TabItemBackground = System.Drawing.Color.White
        Me.tabs.ColorScheme.TabItemSelectedBackground = System.Drawing.Color.Silver
        Me.tabs.ColorScheme.TabItemSelectedBackground2 = System.Drawing.Color.Silver
        Me.tabs.ColorScheme.TabItemSelectedBorder = System.Drawing.Color.Gray
        Me.tabs.ColorScheme.TabPanelBackground = System.Drawing.Color.White
        Me.tabs.ColorScheme.TabPanelBackground2 = System.Drawing.Color.White
        Me.tabs.Controls.Add(Me.TabControlPanel1)
        Me.tabs.Controls.Add(Me.TabControlPanel4)
        Me.tabs.Controls.Add(Me.TabControlPanel3)
        Me.tabs.Controls.Add(Me.TabControlPanel2)
        Me.tabs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tabs.Dock = System.Windows.Forms.DockStyle.Top
        Me.tabs.FixedTabSize = New System.Drawing.Size(100, 30)
        Me.tabs.KeyboardNavigationEnabled = False
        Me.tabs.Location = New System.Drawing.Point(0, 0)
        Me.tabs.Name = "tabs"
        Me.tabs.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabs.SelectedTabIndex = 0
        Me.tabs.ShowFocusRectangle = False
        Me.tabs.Size = New System.Drawing.Size(551, 304)
        Me.tabs.Style = DevComponents.DotNetBar.eTabStripStyle.Office2007Document
        Me.tabs.TabIndex = 0
        Me.tabs.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tabs.Tabs.Add(Me.genTab)
        Me.tabs.Tabs.Add(Me.playTab)
        Me.tabs.Tabs.Add(Me.shareTab)
        Me.tabs.Tabs.Add(Me.parentTab)
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.chkTimeLimit)
        Me.TabControlPanel4.Controls.Add(Me.chkDisableExplicitLyrics)
        Me.TabControlPanel4.Controls.Add(Me.chkDisableMusic)
        Me.TabControlPanel4.Controls.Add(Me.Label9)
        Me.TabControlPanel4.Controls.Add(Me.chkDisableRadio)
        Me.TabControlPanel4.Controls.Add(Me.chkDisableVideos)
        Me.TabControlPanel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 35)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(551, 269)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDarkDark
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 4
        Me.TabControlPanel4.TabItem = Me.parentTab
        '
        'chkTimeLimit
        '
        Me.chkTimeLimit.AutoSize = True
        Me.chkTimeLimit.BackColor = System.Drawing.Color.Transparent
        Me.chkTimeLimit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTimeLimit.Location = New System.Drawing.Point(106, 166)
        Me.chkTimeLimit.Name = "chkTimeLimit"
        Me.chkTimeLimit.Size = New System.Drawing.Size(376, 19)
        Me.chkTimeLimit.TabIndex = 16
        Me.chkTimeLimit.Text = "Prevent playback of music and video between midnight and 7am" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkTimeLimit.UseVisualStyleBackColor = False
        '
        'chkDisableExplicitLyrics
        '
        Me.chkDisableExplicitLyrics.AutoSize = True
        Me.chkDisableExplicitLyrics.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableExplicitLyrics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDisableExplicitLyrics.Location = New System.Drawing.Point(125, 105)
        Me.chkDisableExplicitLyrics.Name = "chkDisableExplicitLyrics"
        Me.chkDisableExplicitLyrics.Size = New System.Drawing.Size(245, 19)
        Me.chkDisableExplicitLyrics.TabIndex = 8
        Me.chkDisableExplicitLyrics.Text = "Prevent explicit songs from being played"
        Me.chkDisableExplicitLyrics.UseVisualStyleBackColor = False
        '
        'chkDisableMusic
        '
        Me.chkDisableMusic.AutoSize = True
        Me.chkDisableMusic.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableMusic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDisableMusic.Location = New System.Drawing.Point(106, 80)
        Me.chkDisableMusic.Name = "chkDisableMusic"
        Me.chkDisableMusic.Size = New System.Drawing.Size(111, 19)
        Me.chkDisableMusic.TabIndex = 7
        Me.chkDisableMusic.Text = "Music Playback"
        Me.chkDisableMusic.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(48, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 15)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Disable:"
        '
        'chkDisableRadio
        '
        Me.chkDisableRadio.AutoSize = True
        Me.chkDisableRadio.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableRadio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDisableRadio.Location = New System.Drawing.Point(106, 55)
        Me.chkDisableRadio.Name = "chkDisableRadio"
        Me.chkDisableRadio.Size = New System.Drawing.Size(119, 19)
        Me.chkDisableRadio.TabIndex = 4
        Me.chkDisableRadio.Text = "Radio Streaming"
        Me.chkDisableRadio.UseVisualStyleBackColor = False
        '
        'chkDisableVideos
        '
        Me.chkDisableVideos.AutoSize = True
        Me.chkDisableVideos.BackColor = System.Drawing.Color.Transparent
        Me.chkDisableVideos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDisableVideos.Location = New System.Drawing.Point(106, 30)
        Me.chkDisableVideos.Name = "chkDisableVideos"
        Me.chkDisableVideos.Size = New System.Drawing.Size(109, 19)
        Me.chkDisableVideos.TabIndex = 3
        Me.chkDisableVideos.Text = "Video Playback"
        Me.chkDisableVideos.UseVisualStyleBackColor = False
        '
        'parentTab
        '
        Me.parentTab.AttachedControl = Me.TabControlPanel4
        Me.parentTab.Image = My.Resources.Resources.administrator
        Me.parentTab.Name = "parentTab"
        Me.parentTab.Text = "Parental"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.listLibsToShare)
        Me.TabControlPanel3.Controls.Add(Me.rdSelectedLib)
        Me.TabControlPanel3.Controls.Add(Me.rdEntireLib)
        Me.TabControlPanel3.Controls.Add(Me.chkShareStuff)
        Me.TabControlPanel3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 35)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(551, 269)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDarkDark
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 3
        Me.TabControlPanel3.TabItem = Me.shareTab
        '
        'listLibsToShare
        '
        Me.listLibsToShare.BackColor = System.Drawing.Color.White
        Me.listLibsToShare.CheckOnClick = True
        Me.listLibsToShare.Cursor = System.Windows.Forms.Cursors.Hand
        Me.listLibsToShare.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listLibsToShare.FormattingEnabled = True
        Me.listLibsToShare.Items.AddRange(New Object() {"Music", "Videos", "Images", "Mixes", "Playlists", "      Classical Music", "      Pop Music", "      Rock Music"})
        Me.listLibsToShare.Location = New System.Drawing.Point(311, 87)
        Me.listLibsToShare.Name = "listLibsToShare"
        Me.listLibsToShare.ScrollAlwaysVisible = True
        Me.listLibsToShare.Size = New System.Drawing.Size(228, 148)
        Me.listLibsToShare.TabIndex = 6
        '
        'rdSelectedLib
        '
        Me.rdSelectedLib.BackColor = System.Drawing.Color.Transparent
        Me.rdSelectedLib.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdSelectedLib.Location = New System.Drawing.Point(311, 27)
        Me.rdSelectedLib.Name = "rdSelectedLib"
        Me.rdSelectedLib.Size = New System.Drawing.Size(129, 24)
        Me.rdSelectedLib.TabIndex = 4
        Me.rdSelectedLib.TabStop = True
        Me.rdSelectedLib.Text = "Selected playlists"
        Me.rdSelectedLib.UseVisualStyleBackColor = False
        '
        'rdEntireLib
        '
        Me.rdEntireLib.BackColor = System.Drawing.Color.Transparent
        Me.rdEntireLib.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdEntireLib.Location = New System.Drawing.Point(311, 57)
        Me.rdEntireLib.Name = "rdEntireLib"
        Me.rdEntireLib.Size = New System.Drawing.Size(129, 24)
        Me.rdEntireLib.TabIndex = 3
        Me.rdEntireLib.TabStop = True
        Me.rdEntireLib.Text = "Entire library"
        Me.rdEntireLib.UseVisualStyleBackColor = False
        '
        'chkShareStuff
        '
        Me.chkShareStuff.AutoSize = True
        Me.chkShareStuff.BackColor = System.Drawing.Color.Transparent
        Me.chkShareStuff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkShareStuff.Location = New System.Drawing.Point(12, 31)
        Me.chkShareStuff.Name = "chkShareStuff"
        Me.chkShareStuff.Size = New System.Drawing.Size(226, 19)
        Me.chkShareStuff.TabIndex = 2
        Me.chkShareStuff.Text = "Share my library on the local network"
        Me.chkShareStuff.UseVisualStyleBackColor = False
        '
        'shareTab
        '
        Me.shareTab.AttachedControl = Me.TabControlPanel3
        Me.shareTab.Image = My.Resources.Resources.network_share
        Me.shareTab.Name = "shareTab"
        Me.shareTab.Text = "Sharing"
        Me.shareTab.Visible = False
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.Label8)
        Me.TabControlPanel2.Controls.Add(Me.chkVolBoost)
        Me.TabControlPanel2.Controls.Add(Me.comboSubLang)
        Me.TabControlPanel2.Controls.Add(Me.Label7)
        Me.TabControlPanel2.Controls.Add(Me.comboVidDef)
        Me.TabControlPanel2.Controls.Add(Me.Label6)
        Me.TabControlPanel2.Controls.Add(Me.Label5)
        Me.TabControlPanel2.Controls.Add(Me.Label4)
        Me.TabControlPanel2.Controls.Add(Me.Label3)
        Me.TabControlPanel2.Controls.Add(Me.chkCrossfade)
        Me.TabControlPanel2.Controls.Add(Me.barCrossfade)
        Me.TabControlPanel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 35)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(551, 269)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDarkDark
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.playTab
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(53, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(198, 12)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Adjusts the volume of tracks to the same level."
        '
        'chkVolBoost
        '
        Me.chkVolBoost.AutoSize = True
        Me.chkVolBoost.BackColor = System.Drawing.Color.Transparent
        Me.chkVolBoost.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkVolBoost.Enabled = False
        Me.chkVolBoost.Location = New System.Drawing.Point(12, 85)
        Me.chkVolBoost.Name = "chkVolBoost"
        Me.chkVolBoost.Size = New System.Drawing.Size(102, 19)
        Me.chkVolBoost.TabIndex = 9
        Me.chkVolBoost.Text = "Volume Boost"
        Me.chkVolBoost.UseVisualStyleBackColor = False
        '
        'comboSubLang
        '
        Me.comboSubLang.Cursor = System.Windows.Forms.Cursors.Hand
        Me.comboSubLang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSubLang.FormattingEnabled = True
        Me.comboSubLang.Items.AddRange(New Object() {"Off", "English", "Danish", "Dutch", "Finnish", "French", "German", "Greek", "Italian", "Japanese", "Norwegian", "Portuguese (Portugal)", "Spanish (Castilian)", "Swedish"})
        Me.comboSubLang.Location = New System.Drawing.Point(196, 199)
        Me.comboSubLang.Name = "comboSubLang"
        Me.comboSubLang.Size = New System.Drawing.Size(192, 23)
        Me.comboSubLang.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(52, 202)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 15)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Subtitle language:"
        '
        'comboVidDef
        '
        Me.comboVidDef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.comboVidDef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboVidDef.FormattingEnabled = True
        Me.comboVidDef.Items.AddRange(New Object() {"Standard Definition", "HD 720p", "HD 1080p"})
        Me.comboVidDef.Location = New System.Drawing.Point(196, 170)
        Me.comboVidDef.Name = "comboVidDef"
        Me.comboVidDef.Size = New System.Drawing.Size(341, 23)
        Me.comboVidDef.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(12, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 15)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Preferred video definition:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Location = New System.Drawing.Point(489, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "12"
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Location = New System.Drawing.Point(321, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "seconds"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Location = New System.Drawing.Point(194, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "1"
        Me.Label3.Visible = False
        '
        'chkCrossfade
        '
        Me.chkCrossfade.AutoSize = True
        Me.chkCrossfade.BackColor = System.Drawing.Color.Transparent
        Me.chkCrossfade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkCrossfade.Enabled = False
        Me.chkCrossfade.Location = New System.Drawing.Point(12, 29)
        Me.chkCrossfade.Name = "chkCrossfade"
        Me.chkCrossfade.Size = New System.Drawing.Size(135, 19)
        Me.chkCrossfade.TabIndex = 1
        Me.chkCrossfade.Text = "Enable cross-fading"
        Me.chkCrossfade.UseVisualStyleBackColor = False
        '
        'barCrossfade
        '
        Me.barCrossfade.BackColor = System.Drawing.Color.White
        Me.barCrossfade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.barCrossfade.Enabled = False
        Me.barCrossfade.LargeChange = 1
        Me.barCrossfade.Location = New System.Drawing.Point(196, 15)
        Me.barCrossfade.Maximum = 12
        Me.barCrossfade.Minimum = 1
        Me.barCrossfade.Name = "barCrossfade"
        Me.barCrossfade.Size = New System.Drawing.Size(308, 45)
        Me.barCrossfade.TabIndex = 0
        Me.barCrossfade.Value = 6
        Me.barCrossfade.Visible = False
        '
        'playTab
        '
        Me.playTab.AttachedControl = Me.TabControlPanel2
        Me.playTab.Image = My.Resources.Resources.control_play
        Me.playTab.Name = "playTab"
        Me.playTab.Text = "Playback"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.Label10)
        Me.TabControlPanel1.Controls.Add(Me.Label2)
        Me.TabControlPanel1.Controls.Add(Me.Button5)
        Me.TabControlPanel1.Controls.Add(Me.Button4)
        Me.TabControlPanel1.Controls.Add(Me.Button2)
        Me.TabControlPanel1.Controls.Add(Me.Label12)
        Me.TabControlPanel1.Controls.Add(Me.imageLocation)
        Me.TabControlPanel1.Controls.Add(Me.videoLocation)
        Me.TabControlPanel1.Controls.Add(Me.musicLocation)
        Me.TabControlPanel1.Controls.Add(Me.chkMiniPlayerOnTop)
        Me.TabControlPanel1.Controls.Add(Me.chkUpdateFinder)
        Me.TabControlPanel1.Controls.Add(Me.chkAutoArtwork)
        Me.TabControlPanel1.Controls.Add(Me.chkMixes)
        Me.TabControlPanel1.Controls.Add(Me.Label1)
        Me.TabControlPanel1.Controls.Add(Me.chkImages)
        Me.TabControlPanel1.Controls.Add(Me.chkMusic)
        Me.TabControlPanel1.Controls.Add(Me.chkMovie)
        Me.TabControlPanel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 35)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(551, 269)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDarkDark
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.genTab
        '
        'chkMiniPlayerOnTop
        '
        Me.chkMiniPlayerOnTop.AutoSize = True
        Me.chkMiniPlayerOnTop.BackColor = System.Drawing.Color.Transparent
        Me.chkMiniPlayerOnTop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMiniPlayerOnTop.Location = New System.Drawing.Point(123, 228)
        Me.chkMiniPlayerOnTop.Name = "chkMiniPlayerOnTop"
        Me.chkMiniPlayerOnTop.Size = New System.Drawing.Size(156, 19)
        Me.chkMiniPlayerOnTop.TabIndex = 21
        Me.chkMiniPlayerOnTop.Text = "Keep Mini Player on top"
        Me.chkMiniPlayerOnTop.UseVisualStyleBackColor = False
        '
        'chkUpdateFinder
        '
        Me.chkUpdateFinder.BackColor = System.Drawing.Color.Transparent
        Me.chkUpdateFinder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkUpdateFinder.Location = New System.Drawing.Point(123, 201)
        Me.chkUpdateFinder.Name = "chkUpdateFinder"
        Me.chkUpdateFinder.Size = New System.Drawing.Size(294, 21)
        Me.chkUpdateFinder.TabIndex = 13
        Me.chkUpdateFinder.Text = "Check for software updates automatically"
        Me.chkUpdateFinder.UseVisualStyleBackColor = False
        '
        'chkAutoArtwork
        '
        Me.chkAutoArtwork.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoArtwork.Checked = True
        Me.chkAutoArtwork.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAutoArtwork.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAutoArtwork.Enabled = False
        Me.chkAutoArtwork.Location = New System.Drawing.Point(123, 174)
        Me.chkAutoArtwork.Name = "chkAutoArtwork"
        Me.chkAutoArtwork.Size = New System.Drawing.Size(294, 21)
        Me.chkAutoArtwork.TabIndex = 9
        Me.chkAutoArtwork.Text = "Automatically download missing album artwork"
        Me.chkAutoArtwork.UseVisualStyleBackColor = False
        '
        'chkMixes
        '
        Me.chkMixes.BackColor = System.Drawing.Color.Transparent
        Me.chkMixes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMixes.Location = New System.Drawing.Point(221, 48)
        Me.chkMixes.Name = "chkMixes"
        Me.chkMixes.Size = New System.Drawing.Size(81, 19)
        Me.chkMixes.TabIndex = 5
        Me.chkMixes.Text = "Mixes"
        Me.chkMixes.UseVisualStyleBackColor = False
        Me.chkMixes.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Library sources:"
        '
        'chkImages
        '
        Me.chkImages.BackColor = System.Drawing.Color.Transparent
        Me.chkImages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkImages.Location = New System.Drawing.Point(221, 23)
        Me.chkImages.Name = "chkImages"
        Me.chkImages.Size = New System.Drawing.Size(81, 19)
        Me.chkImages.TabIndex = 2
        Me.chkImages.Text = "Images"
        Me.chkImages.UseVisualStyleBackColor = False
        '
        'chkMusic
        '
        Me.chkMusic.BackColor = System.Drawing.Color.Transparent
        Me.chkMusic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMusic.Location = New System.Drawing.Point(123, 48)
        Me.chkMusic.Name = "chkMusic"
        Me.chkMusic.Size = New System.Drawing.Size(81, 19)
        Me.chkMusic.TabIndex = 1
        Me.chkMusic.Text = "Music"
        Me.chkMusic.UseVisualStyleBackColor = False
        '
        'chkMovie
        '
        Me.chkMovie.BackColor = System.Drawing.Color.Transparent
        Me.chkMovie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMovie.Location = New System.Drawing.Point(123, 23)
        Me.chkMovie.Name = "chkMovie"
        Me.chkMovie.Size = New System.Drawing.Size(81, 17)
        Me.chkMovie.TabIndex = 0
        Me.chkMovie.Text = "Videos"
        Me.chkMovie.UseVisualStyleBackColor = False
        '
        'genTab
        '
        Me.genTab.AttachedControl = Me.TabControlPanel1
        Me.genTab.CloseButtonVisible = False
        Me.genTab.Image = My.Resources.Resources.setting_tools1
        Me.genTab.Name = "genTab"
        Me.genTab.Text = "General"
        '
        'CrossfadeCOMControl
        '
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(477, 310)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(6, 310)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(24, 30)
        Me.btnHelp.TabIndex = 2
        Me.btnHelp.Text = "?"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(370, 310)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 30)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Save && Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CheckBoxCOMControl
        '
        '
        'musicLocation
        '
        Me.musicLocation.BackColor = System.Drawing.Color.Transparent
        Me.musicLocation.Location = New System.Drawing.Point(120, 80)
        Me.musicLocation.Name = "musicLocation"
        Me.musicLocation.Size = New System.Drawing.Size(241, 19)
        Me.musicLocation.TabIndex = 22
        Me.musicLocation.Text = "MUSIC"
        '
        'videoLocation
        '
        Me.videoLocation.BackColor = System.Drawing.Color.Transparent
        Me.videoLocation.Location = New System.Drawing.Point(120, 104)
        Me.videoLocation.Name = "videoLocation"
        Me.videoLocation.Size = New System.Drawing.Size(237, 23)
        Me.videoLocation.TabIndex = 23
        Me.videoLocation.Text = "VIDEO"
        '
        'imageLocation
        '
        Me.imageLocation.BackColor = System.Drawing.Color.Transparent
        Me.imageLocation.Location = New System.Drawing.Point(120, 127)
        Me.imageLocation.Name = "imageLocation"
        Me.imageLocation.Size = New System.Drawing.Size(237, 22)
        Me.imageLocation.TabIndex = 24
        Me.imageLocation.Text = "IMAGES"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(7, 81)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 15)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Music Location:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(424, 77)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 22)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "Change"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(424, 102)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 22)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "Change"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(424, 127)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 22)
        Me.Button5.TabIndex = 28
        Me.Button5.Text = "Change"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(5, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 15)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Image Location:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(9, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 15)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Video Location:"
        '
        'preferencesbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(551, 344)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tabs)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "preferencesbox"
        Me.Text = "Yookoo Preferences"
        CType(Me.tabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabs.ResumeLayout(False)
        Me.TabControlPanel4.ResumeLayout(False)
        Me.TabControlPanel4.PerformLayout()
        Me.TabControlPanel3.ResumeLayout(False)
        Me.TabControlPanel3.PerformLayout()
        Me.TabControlPanel2.ResumeLayout(False)
        Me.TabControlPanel2.PerformLayout()
        CType(Me.barCrossfade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabs As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents genTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents parentTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents shareTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents playTab As DevComponents.DotNetBar.TabItem
    Friend WithEvents chkImages As System.Windows.Forms.CheckBox
    Friend WithEvents chkMusic As System.Windows.Forms.CheckBox
    Friend WithEvents chkMovie As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkMixes As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoArtwork As System.Windows.Forms.CheckBox
    Friend WithEvents chkUpdateFinder As System.Windows.Forms.CheckBox
    Friend WithEvents barCrossfade As System.Windows.Forms.TrackBar
    Friend WithEvents chkCrossfade As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CrossfadeCOMControl As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents comboVidDef As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents comboSubLang As System.Windows.Forms.ComboBox
    Friend WithEvents chkVolBoost As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkShareStuff As System.Windows.Forms.CheckBox
    Friend WithEvents rdSelectedLib As System.Windows.Forms.RadioButton
    Friend WithEvents rdEntireLib As System.Windows.Forms.RadioButton
    Friend WithEvents listLibsToShare As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckBoxCOMControl As System.Windows.Forms.Timer
    Friend WithEvents chkDisableRadio As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableVideos As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkDisableMusic As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableExplicitLyrics As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimeLimit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMiniPlayerOnTop As System.Windows.Forms.CheckBox
    Friend WithEvents imageLocation As System.Windows.Forms.Label
    Friend WithEvents videoLocation As System.Windows.Forms.Label
    Friend WithEvents musicLocation As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
