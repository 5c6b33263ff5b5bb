''' <summary>
''' Tests the track info window against a generated MP3. Each test sets the main window's player to
''' the MP3 built by MakeMp3 and opens the window from the main menu, in that order. The tests then
''' check the track labels, the progress wheel's steps, the message shown when the store page has no
''' artwork, and the message shown when an artist search has no artist.
''' </summary>
<TestFixture>
Public Class CurrentTrackInfoTests
    Inherits WindowTest

    <Test>
    Public Sub LoadShowsThePlayingTracksDetails()
        Forms.mainform.tit.URL = MakeMp3("info", "Info Song", "Info Artist", "Info Album")
        OpenFromMain("Track Info")
        Dim info As Global.Alsazo.CurrentTrackInfo = Forms.CurrentTrackInfo
        Assert.That(info.trackName.Text, [Is].EqualTo("Info Song"))
        ' Built in the stub's durationString from whole total minutes and the seconds part. For a
        ' file about 3 seconds long, TotalMinutes is 0.05, which floors to 0, and Seconds is 3, so
        ' the result is "00:03".
        Assert.That(info.duration.Text, [Is].EqualTo("00:03"))
        Assert.That(info.albumName.Text, [Is].EqualTo("Info Album"))
        Assert.That(info.artistName.Text, [Is].EqualTo("Info Artist"))
        ' Matches the artist because the stub Media stores the joined performers under both
        ' "Artist" and "Author".
        Assert.That(info.author.Text, [Is].EqualTo("Info Artist"))
        Assert.That(info.cright.Text, [Is].EqualTo("2026 Alsazo"))
        Assert.That(info.IsVariableRate.Text, [Is].Empty)
        Assert.That(info.pcounter.Text, [Is].Empty)
    End Sub

    <Test>
    Public Sub TheWheelFillsByTenATickAndHidesAtAHundred()
        Forms.mainform.tit.URL = MakeMp3("wheel", "Wheel Song", "Wheel Artist", "Wheel Album")
        OpenFromMain("Track Info")
        Dim wheel = Forms.CurrentTrackInfo.progessWheel
        Dim values As New List(Of Integer)
        ' The stub raises ValueChanged only when the clamped value actually changes. Ticks that
        ' leave the wheel at 100 therefore add nothing here.
        AddHandler wheel.ValueChanged, Sub() values.Add(wheel.Value)
        Assert.That(PumpUntil(Function() Not wheel.Visible), "the wheel still shows")
        Assert.That(values, [Is].EqualTo({10, 20, 30, 40, 50, 60, 70, 80, 90, 100}))
        ' The timer goes on ticking past 100, and the wheel stays hidden.
        PumpUntil(Function() False, 300)
        Assert.That(wheel.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub AStorePageWithoutArtworkShowsTheMessage()
        Forms.mainform.tit.URL = MakeMp3("art", "Art Song", "Art Artist", "Art Album")
        OpenFromMain("Track Info")
        Dim browser As WebBrowser = Forms.CurrentTrackInfo.browser
        ' Raises the browser's document-completed event directly with about:blank, a page that
        ' holds no artwork. The resulting message box is answered with OK.
        Dim message As String = WithDialog(Sub() Raise(browser, "OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(New Uri("about:blank"))), Press("OK"))
        Assert.That(message, Does.Contain("couldn't find artwork"))
        Assert.That(Forms.CurrentTrackInfo.albumart.Image, [Is].Null)
    End Sub

    <Test>
    Public Sub ResearchArtistWithoutAnArtistShowsTheMessage()
        Forms.mainform.tit.URL = MakeMp3("noartist", "Lonely Song", "", "Lonely Album")
        OpenFromMain("Track Info")
        Dim info As Global.Alsazo.CurrentTrackInfo = Forms.CurrentTrackInfo
        Assert.That(info.artistName.Text, [Is].Empty)
        ' Button2 runs the artist search. The artist label is empty because MakeMp3 was given ""
        ' as the artist.
        Assert.That(WithDialog(AddressOf info.Button2.PerformClick, Press("OK")), [Is].EqualTo("No artist has been found. Unable to search."))
    End Sub
End Class
