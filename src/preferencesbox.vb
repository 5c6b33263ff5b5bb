' Preferences dialog that loads stored user settings into its controls, lets the user edit them,
' and writes them back. On load it starts two timers whose ticks keep dependent controls (the
' crossfade slider and labels, and the library-sharing options) shown or enabled to match their
' checkboxes. The folder buttons fill the location text boxes through folder pickers. Nothing
' reaches My.Settings until the save button copies every control back and calls Save; the other
' close button discards edits.
Imports YookooPlayer

Public Class preferencesbox


    Private Sub chkAutoArtwork_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoArtwork.CheckedChanged
        'not available yet
    End Sub

    ''' <summary>
    ''' Polls rather than reacting to CheckedChanged: on every tick the slider and its three labels
    ''' are shown or hidden to match chkCrossfade, so a change appears only after the next tick. The
    ''' timer runs only once the Load handler has enabled it.
    ''' </summary>
    Private Sub CrossfadeCOMControl_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrossfadeCOMControl.Tick
        If chkCrossfade.Checked = True Then
            barCrossfade.Visible = True
            Label3.Visible = True
            Label4.Visible = True
            Label5.Visible = True
        Else
            barCrossfade.Visible = False
            Label3.Visible = False
            Label4.Visible = False
            Label5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Copies each stored setting into its control. It must run before the user edits, since the
    ''' save handler reads the controls back as the new values.
    ''' </summary>
    Private Sub preferencesbox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starting both timers here makes the dependent controls match the loaded checkbox states
        ' on their first ticks.
        CrossfadeCOMControl.Enabled = True
        CheckBoxCOMControl.Enabled = True
        ' Settings hold the combo position as an index. A stored value outside the item range
        ' would make the SelectedIndex assignment throw, while -1 leaves nothing selected.
        comboVidDef.SelectedIndex = My.Settings.VideoDefinition
        comboSubLang.SelectedIndex = My.Settings.SubtitleLang

        ' Only musicLocation is tested. When it is empty, all three folders show C:\ even if video
        ' or image locations were stored; for example, an empty music setting with video set to
        ' D:\Films still shows C:\ for video.
        If My.Settings.musicLocation = "" Then
            musicLocation.Text = "C:\"
            videoLocation.Text = "C:\"
            imageLocation.Text = "C:\"
        Else
            imageLocation.Text = My.Settings.imageLocation
            musicLocation.Text = My.Settings.musicLocation
            videoLocation.Text = My.Settings.videoLocation
        End If

        chkMovie.Checked = My.Settings.srcVideo
        chkMusic.Checked = My.Settings.srcMusic
        chkImages.Checked = My.Settings.srcImages

        If My.Settings.KeepMiniOnTop = True Then
            chkMiniPlayerOnTop.Checked = True
        Else
            chkMiniPlayerOnTop.Checked = False
        End If

        If My.Settings.autoUpdateFind = True Then
            chkUpdateFinder.Checked = True
        Else
            chkUpdateFinder.Checked = False
        End If

        'Write the parental settings preferences readouts
        If My.Settings.DisableRadio = True Then
            chkDisableRadio.Checked = True
        Else
            chkDisableRadio.Checked = False
        End If

        If My.Settings.DisableMusic = True Then
            chkDisableMusic.Checked = True
        Else
            chkDisableMusic.Checked = False
        End If

        If My.Settings.DisableVideos = True Then
            chkDisableVideos.Checked = True
        Else
            chkDisableVideos.Checked = False
        End If

        If My.Settings.DisableExplicitLyrics = True Then
            chkDisableExplicitLyrics.Checked = True
        Else
            chkDisableExplicitLyrics.Checked = False
        End If

        If My.Settings.TimeIncursions = True Then
            chkTimeLimit.Checked = True
        Else
            chkTimeLimit.Checked = False
        End If

    End Sub


    ''' <summary>
    ''' Closes without writing anything, so edits made in the dialog are lost; only the save handler
    ''' persists them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Polls on each tick, like the crossfade timer. The share list follows rdSelectedLib's checked
    ''' state alone, so it can stay enabled while chkShareStuff is cleared and the radios are
    ''' disabled.
    ''' </summary>
    Private Sub CheckBoxCOMControl_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCOMControl.Tick
        If chkShareStuff.Checked = True Then
            rdSelectedLib.Enabled = True
            rdEntireLib.Enabled = True
        Else
            rdSelectedLib.Enabled = False
            rdEntireLib.Enabled = False
        End If

        If rdSelectedLib.Checked = True Then
            listLibsToShare.Enabled = True
        Else
            listLibsToShare.Enabled = False
        End If
    End Sub

    Private Sub btnOpenMediaFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim p As String = My.Settings.MediaFolderPosition
        Process.Start(p)
    End Sub


    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' Process.Start with an address hands it to the shell, which opens it in the default
        ' browser.
        Process.Start("http://support.mediaplayer.example")
    End Sub

    ''' <summary>
    ''' Save path: mirrors every checkbox into its boolean setting and stores the combo indexes and
    ''' folder text as they stand. Save then writes the user settings to disk so they survive
    ''' restarts, and the dialog closes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If chkAutoArtwork.Checked = True Then
            My.Settings.autoArtwork = True
        Else
            My.Settings.autoArtwork = False
        End If

        If chkUpdateFinder.Checked = True Then
            My.Settings.autoUpdateFind = True
        Else
            My.Settings.autoUpdateFind = False
        End If

        If chkMovie.Checked = True Then
            My.Settings.srcVideo = True
        Else
            My.Settings.srcVideo = False
        End If

        If chkMusic.Checked = True Then
            My.Settings.srcMusic = True
        Else
            My.Settings.srcMusic = False
        End If

        If chkImages.Checked = True Then
            My.Settings.srcImages = True
        Else
            My.Settings.srcImages = False
        End If

        If chkMiniPlayerOnTop.Checked = True Then
            My.Settings.KeepMiniOnTop = True
        Else
            My.Settings.KeepMiniOnTop = False
        End If


        If chkDisableMusic.Checked = True Then
            My.Settings.DisableMusic = True
        Else
            My.Settings.DisableMusic = False
        End If

        If chkDisableRadio.Checked = True Then
            My.Settings.DisableRadio = True
        Else
            My.Settings.DisableRadio = False
        End If

        If chkDisableVideos.Checked = True Then
            My.Settings.DisableVideos = True
        Else
            My.Settings.DisableVideos = False
        End If

        If chkDisableExplicitLyrics.Checked = True Then
            My.Settings.DisableExplicitLyrics = True
        Else
            My.Settings.DisableExplicitLyrics = False
        End If

        If chkTimeLimit.Checked = True Then
            My.Settings.TimeIncursions = True
        Else
            My.Settings.TimeIncursions = False
        End If

        ' Indexes are stored as they are, so -1 is stored when nothing is selected, and Load feeds
        ' it straight back.
        My.Settings.VideoDefinition = comboVidDef.SelectedIndex
        My.Settings.SubtitleLang = comboSubLang.SelectedIndex

        ' The text is saved without any check, so a hand-typed path that does not exist is stored
        ' too.
        My.Settings.videoLocation = videoLocation.Text
        My.Settings.musicLocation = musicLocation.Text
        My.Settings.imageLocation = imageLocation.Text

        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub musicLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles musicLocation.Click
    End Sub

    ''' <summary>
    ''' RootFolder limits browsing to the user's Music folder and below. On Cancel the text box
    ''' keeps its value, and the chosen path is persisted only by the save handler.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim MyFolderDialog As System.Windows.Forms.FolderBrowserDialog
        MyFolderDialog = New System.Windows.Forms.FolderBrowserDialog
        With MyFolderDialog
            .Description = "Select a new music folder to be displayed in the Library."
            .ShowNewFolderButton = False
            .RootFolder = Environment.SpecialFolder.MyMusic
            If .ShowDialog() = DialogResult.OK Then
                musicLocation.Text = .SelectedPath
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same picker pattern as the music button, rooted at the Videos folder.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim MyFolderDialog As System.Windows.Forms.FolderBrowserDialog
        MyFolderDialog = New System.Windows.Forms.FolderBrowserDialog
        With MyFolderDialog
            .Description = "Select a new video folder to be displayed in the Library."
            .ShowNewFolderButton = False
            .RootFolder = Environment.SpecialFolder.MyVideos
            If .ShowDialog() = DialogResult.OK Then
                videoLocation.Text = .SelectedPath
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same pattern again for images, rooted at the Pictures folder.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim MyFolderDialog As System.Windows.Forms.FolderBrowserDialog
        MyFolderDialog = New System.Windows.Forms.FolderBrowserDialog
        With MyFolderDialog
            .Description = "Select a new image folder to be displayed in the Library."
            .ShowNewFolderButton = False
            .RootFolder = Environment.SpecialFolder.MyPictures
            If .ShowDialog() = DialogResult.OK Then
                imageLocation.Text = .SelectedPath
            End If
        End With
    End Sub
End Class
