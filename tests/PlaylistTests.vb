''' <summary>
''' Tests the playlist window's two parallel list boxes: playlist_1 holds full paths and
''' songnamelist holds display names, and they are kept row for row. SetUp makes two fresh MP3s
''' before every test. PlaylistWithBothTracks opens the window and adds both files through the
''' add-files dialog. The tests then cover saving and reopening, removal, clearing, and playing or
''' previewing a track.
''' </summary>
<TestFixture>
Public Class PlaylistTests
    Inherits WindowTest

    Private first As String
    Private second As String

    <SetUp>
    Public Sub MakeTracks()
        first = MakeMp3("first", "First Song", "First Artist", "First Album")
        second = MakeMp3("second", "Second Song", "Second Artist", "Second Album")
    End Sub

    ''' <summary>Opens the playlist window and adds both tracks through its add-files dialog.</summary>
    Private Function PlaylistWithBothTracks() As Global.Alsazo.t_playlist
        OpenFromMain("Playlist")
        Dim playlist As Global.Alsazo.t_playlist = Forms.t_playlist
        ' Both paths go in as one string, each wrapped in quotes and separated by a space, in the
        ' form a multi-select file dialog's name box takes.
        WithDialog(AddressOf playlist.getfiles.PerformClick, Choose("""" & first & """ """ & second & """"))
        Return playlist
    End Function

    Private Shared Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToArray()
    End Function

    ''' <summary>The names are cut after the last "\", as Open Playlist cuts them.</summary>
    Private Shared Function Shown(ByVal file As String) As String
        ' For example, "C:\m\first.mp3" gives "first.mp3". A path with no "\" comes back whole,
        ' because LastIndexOf gives -1 and Substring(0) keeps everything.
        Return file.Substring(file.LastIndexOf("\") + 1)
    End Function

    <Test>
    Public Sub AddFilesPutsEachPathAndItsNameAtTheSameIndex()
        Dim playlist = PlaylistWithBothTracks()
        Assert.That(Items(playlist.playlist_1), [Is].EqualTo({first, second}))
        Assert.That(Items(playlist.songnamelist), [Is].EqualTo({Shown(first), Shown(second)}))
    End Sub

    <Test>
    Public Sub ASavedPlaylistOpensAgainInAFreshWindow()
        Dim saved As String = Path.Combine(Path.GetDirectoryName(first), "saved.qualavo")
        ' Deleting the file first ensures that the contents read below come only from this save.
        File.Delete(saved)
        Dim playlist = PlaylistWithBothTracks()
        WithDialog(AddressOf playlist.Button3.PerformClick, Choose(saved))
        ' Each path is followed by ";", including the last one. For two tracks that gives "a;b;".
        Assert.That(File.ReadAllText(saved), [Is].EqualTo(first & ";" & second & ";"))
        playlist.Close()

        OpenFromMain("Playlist")
        playlist = Forms.t_playlist
        ' These rows are added before the playlist is opened. Finding them still first afterwards
        ' shows that Open Playlist appends to both lists rather than replacing them.
        playlist.playlist_1.Items.Add("/kept.mp3")
        playlist.songnamelist.Items.Add("kept.mp3")
        WithDialog(AddressOf playlist.Button4.PerformClick, Choose(saved))
        Assert.That(Items(playlist.playlist_1), [Is].EqualTo({"/kept.mp3", first, second}))
        Assert.That(Items(playlist.songnamelist), [Is].EqualTo({"kept.mp3", Shown(first), Shown(second)}))
    End Sub

    <Test>
    Public Sub RemoveSelectedTakesTheSameRowFromBothLists()
        Dim playlist = PlaylistWithBothTracks()
        playlist.Button2.PerformClick()
        ' With no row selected, both lists must still hold their two rows each.
        Assert.That(playlist.playlist_1.Items.Count + playlist.songnamelist.Items.Count, [Is].EqualTo(4), "nothing selected removes nothing")
        ' The row is selected in the name list only; the assertions below check that the same
        ' index also leaves the path list.
        playlist.songnamelist.SelectedIndex = 0
        playlist.Button2.PerformClick()
        Assert.That(Items(playlist.playlist_1), [Is].EqualTo({second}))
        Assert.That(Items(playlist.songnamelist), [Is].EqualTo({Shown(second)}))
    End Sub

    <Test>
    Public Sub ClearAllAsksFirstOnlyWhenAskBeforeDel()
        Settings.askBeforeDel = True
        Dim playlist = PlaylistWithBothTracks()
        ' Answering No to the confirmation must leave both lists untouched.
        Assert.That(WithDialog(AddressOf playlist.ca.PerformClick, Press("No")), Does.Contain("clear the playlist"))
        Assert.That(playlist.playlist_1.Items.Count + playlist.songnamelist.Items.Count, [Is].EqualTo(4))
        WithDialog(AddressOf playlist.ca.PerformClick, Press("Yes"))
        Assert.That(playlist.playlist_1.Items.Count + playlist.songnamelist.Items.Count, [Is].EqualTo(0))

        Settings.askBeforeDel = False
        WithDialog(AddressOf playlist.getfiles.PerformClick, Choose(first))
        ' A null result means no dialog appeared: with askBeforeDel off, the lists are cleared
        ' without asking.
        Assert.That(WithDialog(AddressOf playlist.ca.PerformClick, Press("Yes")), [Is].Null)
        Assert.That(playlist.playlist_1.Items.Count + playlist.songnamelist.Items.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub PlaySelectedAndDoubleClickPlayTheTrackInTheMainWindow()
        ' With PreviewOrPlay off, a double-click plays the track in the main window instead of
        ' previewing it.
        Settings.PreviewOrPlay = False
        Dim playlist = PlaylistWithBothTracks()
        playlist.songnamelist.SelectedIndex = 1
        playlist.ps.PerformClick()
        Assert.That(Forms.mainform.tit.URL, [Is].EqualTo(second))
        Assert.That(Forms.mainform.songname.Text, [Is].EqualTo("Second Song"))
        ' The artist label combines the artist and the album, separated by " - ".
        Assert.That(Forms.mainform.artistname.Text, [Is].EqualTo("Second Artist - Second Album"))
        Assert.That(Forms.mainform.Text, [Is].EqualTo("Qualavo - Second Song"))

        playlist.songnamelist.SelectedIndex = 0
        ' The path list's selection is expected to follow the name list's only once events are
        ' pumped. Waiting here makes sure it has followed before the double-click.
        Assert.That(PumpUntil(Function() playlist.playlist_1.SelectedIndex = 0))
        Raise(playlist.songnamelist, "OnDoubleClick", EventArgs.Empty)
        Assert.That(Forms.mainform.tit.URL, [Is].EqualTo(first))
        Assert.That(Forms.mainform.Text, [Is].EqualTo("Qualavo - First Song"))
        ' The preview player is left empty when the track plays in the main window.
        Assert.That(playlist.prev.URL, [Is].Empty)
    End Sub

    <Test>
    Public Sub DoubleClickPreviewsTheTrackForFifteenTicks()
        Settings.PreviewOrPlay = True
        Dim playlist = PlaylistWithBothTracks()
        playlist.songnamelist.SelectedIndex = 1
        Assert.That(PumpUntil(Function() playlist.playlist_1.SelectedIndex = 1))
        Raise(playlist.songnamelist, "OnDoubleClick", EventArgs.Empty)
        Assert.That(playlist.prev.URL, [Is].EqualTo(second))
        ' While previewing, the main window's player stays untouched.
        Assert.That(Forms.mainform.tit.URL, [Is].Empty)

        Dim ticks As Integer = 0
        ' Counts the ticks of the preview timer. The preview must still be playing before the 15th
        ' tick; on that tick the window's own handler may already have stopped it, so it is not
        ' checked.
        AddHandler playlist.ctrlprev.Tick, Sub()
                                               ticks += 1
                                               If ticks < 15 Then Assert.That(playlist.prev.URL, [Is].EqualTo(second))
                                           End Sub
        ' A 10 ms interval shortens the wait for the 15 ticks.
        playlist.ctrlprev.Interval = 10
        Assert.That(PumpUntil(Function() Not playlist.ctrlprev.Enabled))
        Assert.That(ticks, [Is].EqualTo(15))
        Assert.That(playlist.prev.URL, [Is].Empty)
    End Sub
End Class
