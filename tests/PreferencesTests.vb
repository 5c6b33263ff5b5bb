''' <summary>
''' Tests the preferences window against the stored settings. Store writes a fixed set of values and
''' saves them, so each test starts from known values. The window is then opened from the main menu,
''' and its controls are either compared with those values or changed and closed, after which
''' Settings.Reload reads back what was actually persisted. Other tests cover the music folder
''' dialog, tab switching, the crossfade and sharing controls that follow their check boxes, and the
''' help button.
''' </summary>
<TestFixture>
Public Class PreferencesTests
    Inherits WindowTest

    ''' <summary>
    ''' Sets every value that LoadShowsTheStoredPreferences checks. Only the music path is a
    ''' parameter, so the empty-path case can reuse the rest.
    ''' </summary>
    Private Shared Sub Store(ByVal music As String)
        Settings.VideoDefinition = 2
        Settings.SubtitleLang = 5
        Settings.musicLocation = music
        Settings.videoLocation = "/stored/video"
        Settings.imageLocation = "/stored/images"
        Settings.KeepMiniOnTop = True
        Settings.autoUpdateFind = False
        Settings.DisableRadio = True
        Settings.DisableMusic = False
        Settings.DisableVideos = True
        Settings.DisableExplicitLyrics = False
        Settings.TimeIncursions = True
        Settings.srcVideo = True
        Settings.srcMusic = False
        Settings.srcImages = True
        Settings.Save()
    End Sub

    <Test>
    Public Sub LoadShowsTheStoredPreferences()
        Store("/stored/music")
        OpenFromMain("Preferences")
        Dim prefs As Global.Alsazo.preferencesbox = Forms.preferencesbox
        Assert.That(prefs.comboVidDef.SelectedIndex, [Is].EqualTo(2))
        ' The stored SubtitleLang of 5 is expected to select "French" in the language list.
        Assert.That(prefs.comboSubLang.SelectedItem, [Is].EqualTo("French"))
        Assert.That({prefs.musicLocation.Text, prefs.videoLocation.Text, prefs.imageLocation.Text}, [Is].EqualTo({"/stored/music", "/stored/video", "/stored/images"}))
        Assert.That({prefs.chkMiniPlayerOnTop.Checked, prefs.chkUpdateFinder.Checked, prefs.chkDisableRadio.Checked, prefs.chkDisableMusic.Checked,
                     prefs.chkDisableVideos.Checked, prefs.chkDisableExplicitLyrics.Checked, prefs.chkTimeLimit.Checked},
                    [Is].EqualTo({True, False, True, False, True, False, True}))
        Assert.That({prefs.chkMovie.Checked, prefs.chkMusic.Checked, prefs.chkImages.Checked}, [Is].EqualTo({True, False, True}))
        prefs.Close()

        ' Only the music path is tested: when it is empty all three show C:\.
        Store("")
        OpenFromMain("Preferences")
        prefs = Forms.preferencesbox
        Assert.That({prefs.musicLocation.Text, prefs.videoLocation.Text, prefs.imageLocation.Text}, [Is].EqualTo({"C:\", "C:\", "C:\"}))
    End Sub

    <Test>
    Public Sub SaveAndCloseWritesThePreferencesAndCancelKeepsThem()
        Store("/stored/music")
        OpenFromMain("Preferences")
        Dim prefs As Global.Alsazo.preferencesbox = Forms.preferencesbox
        prefs.chkMiniPlayerOnTop.Checked = False
        prefs.chkUpdateFinder.Checked = True
        prefs.chkDisableMusic.Checked = True
        prefs.chkDisableRadio.Checked = False
        prefs.chkMusic.Checked = True
        prefs.comboVidDef.SelectedIndex = 1
        prefs.comboSubLang.SelectedIndex = 3
        prefs.musicLocation.Text = "/chosen/music"
        ' Button3 is Save & Close.
        prefs.Button3.PerformClick()
        ' Save & Close is expected to dispose the window.
        Assert.That(prefs.IsDisposed, "Save & Close leaves the window open")
        ' Rereads the persisted store, so the assertions below check what was saved rather than
        ' the values still held in memory.
        Settings.Reload()
        Assert.That({Settings.KeepMiniOnTop, Settings.autoUpdateFind, Settings.DisableMusic, Settings.DisableRadio, Settings.srcMusic, Settings.srcVideo, Settings.srcImages, Settings.autoArtwork},
                    [Is].EqualTo({False, True, True, False, True, True, True, True}))
        Assert.That({Settings.VideoDefinition, Settings.SubtitleLang}, [Is].EqualTo({1, 3}))
        Assert.That(Settings.musicLocation, [Is].EqualTo("/chosen/music"))
        ' This value was never edited, so it keeps the value Store wrote.
        Assert.That(Settings.videoLocation, [Is].EqualTo("/stored/video"))

        OpenFromMain("Preferences")
        prefs = Forms.preferencesbox
        prefs.chkDisableMusic.Checked = False
        prefs.musicLocation.Text = "/cancelled"
        ' Button1 is Cancel.
        prefs.Button1.PerformClick()
        Assert.That(prefs.IsDisposed, "Cancel leaves the window open")
        Settings.Reload()
        ' Still true from the earlier save, showing that Cancel wrote nothing.
        Assert.That(Settings.DisableMusic)
        Assert.That(Settings.musicLocation, [Is].EqualTo("/chosen/music"))
    End Sub

    <Test>
    Public Sub TheMusicFolderDialogSetsThePathOnOkOnly()
        Dim music As String = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
        ' The test expects the folder dialog's first tree node to resolve to this folder, so the
        ' folder must exist.
        Directory.CreateDirectory(music)
        Store("/stored/music")
        OpenFromMain("Preferences")
        Dim prefs As Global.Alsazo.preferencesbox = Forms.preferencesbox
        ' Cancelling must leave the path box unchanged. The text returned for the dialog is its
        ' "Browse For Folder" title.
        Assert.That(WithDialog(AddressOf prefs.Button2.PerformClick, Press("Cancel")), [Is].EqualTo("Browse For Folder"))
        Assert.That(prefs.musicLocation.Text, [Is].EqualTo("/stored/music"))
        ' Selects the first node of the dialog's tree, then presses OK.
        Dim chooseRoot As Action(Of Form) = Sub(dialog)
                                                Dim tree As TreeView = Controls(Of TreeView)(dialog).First()
                                                tree.SelectedNode = tree.Nodes(0)
                                                Press("OK")(dialog)
                                            End Sub
        Assert.That(WithDialog(AddressOf prefs.Button2.PerformClick, chooseRoot), [Is].EqualTo("Browse For Folder"))
        Assert.That(prefs.musicLocation.Text, [Is].EqualTo(music))
    End Sub

    <Test>
    Public Sub TabsCrossfadeAndSharingFollowTheirBoxes()
        OpenFromMain("Preferences")
        Dim prefs As Global.Alsazo.preferencesbox = Forms.preferencesbox
        ' The window is expected to open with the first tab's panel showing.
        Assert.That(prefs.TabControlPanel1.Visible And Not prefs.TabControlPanel2.Visible, "it opens on General")
        ' The Playback header is the second one.
        Dim header As New Drawing.Point(prefs.tabs.FixedTabSize.Width * 3 \ 2, 15)
        ' In the stub tab control, headers start at x = 0 and y = 5, each FixedTabSize.Width wide.
        ' With the default 100 by 25 size, x = 150 is the middle of the second header, and y = 15
        ' lies inside 5 to 30.
        Raise(prefs.tabs, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, header.X, header.Y, 0))
        Assert.That(prefs.TabControlPanel2.Visible And Not prefs.TabControlPanel1.Visible, "Playback's panel shows in place of General's")

        prefs.chkCrossfade.Checked = True
        ' The labels and bar change visibility only as events are handled, so the test pumps until
        ' all four show.
        Assert.That(PumpUntil(Function() prefs.barCrossfade.Visible And prefs.Label3.Visible And prefs.Label4.Visible And prefs.Label5.Visible))
        prefs.chkCrossfade.Checked = False
        Assert.That(PumpUntil(Function() Not (prefs.barCrossfade.Visible Or prefs.Label3.Visible Or prefs.Label4.Visible Or prefs.Label5.Visible)))

        prefs.chkShareStuff.Checked = True
        prefs.rdEntireLib.Checked = True
        ' Sharing the entire library enables both choices and leaves the playlist list disabled.
        Assert.That(PumpUntil(Function() prefs.rdSelectedLib.Enabled And prefs.rdEntireLib.Enabled And Not prefs.listLibsToShare.Enabled))
        prefs.rdSelectedLib.Checked = True
        Assert.That(PumpUntil(Function() prefs.listLibsToShare.Enabled))
        ' The list follows "Selected playlists" alone, even with sharing off.
        prefs.chkShareStuff.Checked = False
        ' Turning sharing off disables both radio buttons, but the list stays enabled because
        ' "Selected playlists" is still checked.
        Assert.That(PumpUntil(Function() Not prefs.rdSelectedLib.Enabled And Not prefs.rdEntireLib.Enabled And prefs.listLibsToShare.Enabled))
    End Sub

    ''' <summary>Mono 6.8 cannot start an address (../shared/NOTES.md): the click reaches Process.Start with it.</summary>
    <Test>
    Public Sub HelpStartsTheSupportAddress()
        OpenFromMain("Preferences")
        ' The click must fail with a Win32Exception rather than complete quietly.
        Dim failure = Assert.Throws(Of ComponentModel.Win32Exception)(AddressOf Forms.preferencesbox.btnHelp.PerformClick)
        ' The stack trace shows that the failure came from Process.Start, called inside the help
        ' button's click handler.
        Assert.That(failure.StackTrace, Does.Contain("Process.Start").And.Contain("btnHelp_Click"))
    End Sub
End Class
