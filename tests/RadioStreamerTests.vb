''' <summary>
''' Tests the radio window's effect on the main window. Listen Live with a station selected puts
''' that station's address into the main player, "LIVE RADIO" into the song label, and the station
''' name into the artist label; with no selection it clears the player and resets both labels. Other
''' tests check that every listed station plays a different address and name pair, that a typed
''' custom address plays or produces a message, and that opening the window disables the main
''' window's namecontroller.
''' </summary>
<TestFixture>
Public Class RadioStreamerTests
    Inherits WindowTest

    <Test>
    Public Sub ListenLivePlaysTheSelectedStationAndNoSelectionResetsTheMainWindow()
        OpenFromMain("Radio")
        Dim radio As Global.Alsazo.RadioStreamer = Forms.RadioStreamer
        radio.stationList.SelectedIndex = 1
        radio.Button1.PerformClick()
        ' The stub player does not fetch an http address; it only takes the address's last segment
        ' as the media name, so this test needs no network.
        Assert.That(Forms.mainform.tit.URL, [Is].EqualTo("http://www.tv-radio.com/station/france_inter_mp3/france_inter_mp3-128k.m3u"))
        Assert.That(Forms.mainform.songname.Text, [Is].EqualTo("LIVE RADIO"))
        Assert.That(Forms.mainform.artistname.Text, [Is].EqualTo("France Inter"))

        ' An index of -1 leaves no station selected.
        radio.stationList.SelectedIndex = -1
        radio.Button1.PerformClick()
        Assert.That(Forms.mainform.tit.URL, [Is].Empty)
        Assert.That(Forms.mainform.songname.Text, [Is].EqualTo("Yookoo Player"))
        Assert.That(Forms.mainform.artistname.Text, [Is].EqualTo("Jamie Rowan"))
    End Sub

    <Test>
    Public Sub EveryListedStationHasItsOwnAddressAndName()
        OpenFromMain("Radio")
        Dim radio As Global.Alsazo.RadioStreamer = Forms.RadioStreamer
        ' Each entry joins an address and a name. A count equal to the number of stations shows
        ' that no two stations gave the same pair.
        Dim played As New HashSet(Of String)
        For i As Integer = 0 To radio.stationList.Items.Count - 1
            radio.stationList.SelectedIndex = i
            radio.Button1.PerformClick()
            Assert.That(Forms.mainform.songname.Text, [Is].EqualTo("LIVE RADIO"), "station {0}", i)
            played.Add(Forms.mainform.tit.URL & "|" & Forms.mainform.artistname.Text)
        Next
        Assert.That(played, Has.Count.EqualTo(radio.stationList.Items.Count))
    End Sub

    <Test>
    Public Sub StreamFromUrlPlaysTheTypedAddressOrShowsTheMessage()
        OpenFromMain("Radio")
        Dim radio As Global.Alsazo.RadioStreamer = Forms.RadioStreamer
        radio.customStream.Text = "http://localhost:8000/live.mp3"
        ' A null result means no message box appeared for a valid address.
        Assert.That(WithDialog(AddressOf radio.Button2.PerformClick, Press("OK")), [Is].Null)
        Assert.That(Forms.mainform.tit.URL, [Is].EqualTo("http://localhost:8000/live.mp3"))

        ' The window's own "http://" is no address the player can open.
        radio.customStream.Text = "http://"
        Assert.That(WithDialog(AddressOf radio.Button2.PerformClick, Press("OK")), Does.StartWith("Yookoo is unable to stream"))
    End Sub

    <Test>
    Public Sub OpeningTheRadioDisablesTheNameController()
        ' The name controller must be enabled beforehand, so that the change below can only come
        ' from opening the radio window.
        Assert.That(Forms.mainform.namecontroller.Enabled)
        OpenFromMain("Radio")
        Assert.That(Forms.mainform.namecontroller.Enabled, [Is].False)
    End Sub
End Class
