''' <summary>
''' Lets the user pick a live internet radio station from a list, or type an address, and sends the
''' choice to the main form's player. Button1 maps the list's selected position to a fixed stream
''' address and a display name, and writes both onto mainform's tit, songname and artistname.
''' Button2 writes the typed text straight to the same tit.URL property. The form keeps no state of
''' its own, and its Load handler disables mainform.namecontroller before either button can be
''' pressed. Stations are picked only by position, so the order of items in stationList must match
''' the order of the branches below.
''' </summary>
Public Class RadioStreamer

    ''' <summary>
    ''' Tests stationList.SelectedIndex in an If/ElseIf chain with one branch for each position from
    ''' 0 through 78, which is 79 stations. The first branch that matches sets the address and both
    ''' labels, and the rest are skipped. The text of the list item is never read. If entries in
    ''' stationList are renamed, inserted or reordered, each entry plays a different stream unless
    ''' the branches are shifted to match. To add a station, add a new ElseIf with the next index
    ''' before the final Else.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SelectedIndex is -1 when nothing is chosen. That value matches no branch and falls
        ' through to the final Else, as does any index above 78.
        If stationList.SelectedIndex = 0 Then
            ' The address is assigned first, unchanged. This handler does no checking or parsing
            ' of it, so playlist files and direct stream addresses both go to tit.URL the same
            ' way.
            mainform.tit.URL = "http://mp3.live.tv-radio.com/franceinfo/all/franceinfo.mp3"
            ' Every station branch writes the same fixed songname text, so only artistname tells
            ' the stations apart on the main form.
            mainform.songname.Text = "LIVE RADIO"
            ' Example: choosing the first entry gives SelectedIndex 0, so this branch runs and the
            ' chain ends. Choosing the third entry gives 2, so two tests fail before its branch
            ' matches.
            mainform.artistname.Text = "France Info 64"
        ElseIf stationList.SelectedIndex = 1 Then
            mainform.tit.URL = "http://www.tv-radio.com/station/france_inter_mp3/france_inter_mp3-128k.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "France Inter"
        ElseIf stationList.SelectedIndex = 2 Then
            mainform.tit.URL = "http://www.tv-radio.com/station/france_musique_mp3/france_musique_mp3-128k.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "France Musique"
        ElseIf stationList.SelectedIndex = 3 Then
            mainform.tit.URL = "http://www.tv-radio.com/station/france_culture_mp3/france_culture_mp3-128k.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "France Culture"
        ElseIf stationList.SelectedIndex = 4 Then
            mainform.tit.URL = "http://www.tv-radio.com/station/france_vivace_mp3/france_vivace_mp3-128k.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "France Vivace"
        ElseIf stationList.SelectedIndex = 5 Then
            mainform.tit.URL = "http://www.tv-radio.com/station/fip_mp3/fip_mp3-128k.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "FIP"
        ElseIf stationList.SelectedIndex = 6 Then
            mainform.tit.URL = "http://www.tv-radio.com/station/le_mouv_mp3/le_mouv_mp3-128k.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Le Mouv"
        ElseIf stationList.SelectedIndex = 7 Then
            mainform.tit.URL = "http://www.tv-radio.com/station/france_bleu_ile-de-france_mp3/france_bleu_ile-de-france_mp3-128k.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Bleu Ile-de-France"
        ElseIf stationList.SelectedIndex = 8 Then
            mainform.tit.URL = "http://www.103radio.fr/103Radio.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "103 Radio"
        ElseIf stationList.SelectedIndex = 9 Then
            mainform.tit.URL = "http://listen.radionomy.com/anwa-rock.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Anwarok"
        ElseIf stationList.SelectedIndex = 10 Then
            mainform.tit.URL = "http://www.alternantesfm.net/alternantes_mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "AlterNantes"
        ElseIf stationList.SelectedIndex = 11 Then
            mainform.tit.URL = "http://boosterstu.nerim.net/booster.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Booster FM"
        ElseIf stationList.SelectedIndex = 12 Then
            mainform.tit.URL = "http://listen.radionomy.com/culbuto-radio.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Culbuto Radio"
        ElseIf stationList.SelectedIndex = 13 Then
            mainform.tit.URL = "http://www.enjoystation.net/player/mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "EnjoyStation"
        ElseIf stationList.SelectedIndex = 14 Then
            mainform.tit.URL = "http://www.fmcradio.fr/module/radio/fmc_haut_debit.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "FMC"
        ElseIf stationList.SelectedIndex = 15 Then
            mainform.tit.URL = "http://broadcast.infomaniak.ch/start-forum-high.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Forum Radio"
        ElseIf stationList.SelectedIndex = 16 Then
            mainform.tit.URL = "http://broadcast.infomaniak.ch/generationfm-high.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Generations 88.2"
        ElseIf stationList.SelectedIndex = 17 Then
            mainform.tit.URL = "http://mp3.live.tv-radio.com/goldfm/all/goldfm.mp3"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Gold FM"
        ElseIf stationList.SelectedIndex = 18 Then
            mainform.tit.URL = "http://listen.radionomy.com/hq-sound.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "HQ Sound"
        ElseIf stationList.SelectedIndex = 19 Then
            mainform.tit.URL = "http://www.live9.fr/ecoute/192.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Live9"
        ElseIf stationList.SelectedIndex = 20 Then
            mainform.tit.URL = "http://www.maxxhits.eu/listen/listen-winamp.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "MaxxHits"
        ElseIf stationList.SelectedIndex = 21 Then
            mainform.tit.URL = "http://www.musicboxtv.com:8000/live.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Music Box"
        ElseIf stationList.SelectedIndex = 22 Then
            mainform.tit.URL = "http://vipicecast.yacast.net/nostalgie.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Nostalgie"
        ElseIf stationList.SelectedIndex = 23 Then
            mainform.tit.URL = "http://www.listenlive.eu/nrj_fr.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "NRJ Radio"
        ElseIf stationList.SelectedIndex = 24 Then
            mainform.tit.URL = "http://www.listenlive.eu/nrj_hits.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "NRJ Hits"
        ElseIf stationList.SelectedIndex = 25 Then
            mainform.tit.URL = "http://www.listenlive.eu/nrj_pop.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "NRJ Pop"
        ElseIf stationList.SelectedIndex = 26 Then
            mainform.tit.URL = "http://www.listenlive.eu/nrj_rock.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "NRJ Rock"
        ElseIf stationList.SelectedIndex = 27 Then
            mainform.tit.URL = "http://www.listenlive.eu/nrj_electro.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "NRJ Electro"
        ElseIf stationList.SelectedIndex = 28 Then
            mainform.tit.URL = "http://www.listenlive.eu/nrj_french.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "NRJ All French"
        ElseIf stationList.SelectedIndex = 29 Then
            mainform.tit.URL = "http://www.streamakaci.com/radios/picfm.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Pic FM"
        ElseIf stationList.SelectedIndex = 30 Then
            mainform.tit.URL = "http://www.listenlive.eu/scooplyon.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Lyon's Scoop Radio"
        ElseIf stationList.SelectedIndex = 31 Then
            mainform.tit.URL = "http://vipicecast.yacast.net/virginradio_128.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Virgin Radio FR"
        ElseIf stationList.SelectedIndex = 32 Then
            mainform.tit.URL = "http://start-voltage.ice.infomaniak.ch/playlists/start-voltage-high.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Voltage Radio"
        ElseIf stationList.SelectedIndex = 33 Then
            ' From here on the branches follow the same three-assignment pattern. Nothing in the
            ' code ties an index to its list entry, so each one has to be checked against
            ' stationList by hand.
            mainform.tit.URL = "http://streams.br-online.de/bayern1_2.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Bayern 1"
        ElseIf stationList.SelectedIndex = 34 Then
            mainform.tit.URL = "http://streams.br-online.de/bayern2_2.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Bayern 2"
        ElseIf stationList.SelectedIndex = 35 Then
            mainform.tit.URL = "http://streams.br-online.de/bayern3_2.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Bayern 3"
        ElseIf stationList.SelectedIndex = 36 Then
            mainform.tit.URL = "http://streams.br-online.de/bayernplus_2.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Bayern Plus"
        ElseIf stationList.SelectedIndex = 37 Then
            mainform.tit.URL = "http://www.dradio.de/streaming/dradiowissen.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "D Radio Wissen"
        ElseIf stationList.SelectedIndex = 38 Then
            mainform.tit.URL = "http://www.ndr.de/resources/metadaten/audio/m3u/ndrinfo.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "NDR Info"
        ElseIf stationList.SelectedIndex = 39 Then
            mainform.tit.URL = "http://stream.radio8.de:8000/live.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Radio 8"
        ElseIf stationList.SelectedIndex = 40 Then
            mainform.tit.URL = "http://www.radiox.de/files/radiox.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Radio X"
        ElseIf stationList.SelectedIndex = 41 Then
            mainform.tit.URL = "http://www.distler-tontechnik.de/Radio-Z-Live.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Radio Z"
        ElseIf stationList.SelectedIndex = 42 Then
            mainform.tit.URL = "http://metafiles.gl-systemhaus.de/wdr/channel_einslive.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "WDR 1 Live"
        ElseIf stationList.SelectedIndex = 43 Then
            mainform.tit.URL = "http://listen.radionomy.com/the-freak.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "The Freak"
        ElseIf stationList.SelectedIndex = 44 Then
            mainform.tit.URL = "http://av.rasset.ie/av/live/radio/radio1.m3u"
            mainform.songname.Text = "LIVE RADIO"
            ' Display names may contain accented letters. They are written to the label as they
            ' are, so the source file's encoding must keep them intact.
            mainform.artistname.Text = "RTÉ 1"
        ElseIf stationList.SelectedIndex = 45 Then
            mainform.tit.URL = "http://av.rasset.ie/av/live/radio/radio1extra.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "RTÉ 1 Extra"
        ElseIf stationList.SelectedIndex = 46 Then
            mainform.tit.URL = "http://av.rasset.ie/av/live/radio/2fm.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "RTÉ 2"
        ElseIf stationList.SelectedIndex = 47 Then
            mainform.tit.URL = "http://av.rasset.ie/av/live/radio/lyric.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "RTÉ Lyric FM"
        ElseIf stationList.SelectedIndex = 48 Then
            mainform.tit.URL = "http://av.rasset.ie/av/live/radio/junior.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "RTÉ Junior"
        ElseIf stationList.SelectedIndex = 49 Then
            mainform.tit.URL = "http://av.rasset.ie/av/live/radio/pulse.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "RTÉ Pulse"
        ElseIf stationList.SelectedIndex = 50 Then
            ' Most entries end in .m3u or .mp3, but this one and several later ones end in .asx.
            ' All are assigned the same way, so the handler relies on tit to accept each kind.
            mainform.tit.URL = "http://powerlink.powerstream.net/002/00187/live2.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Shannonside FM"
        ElseIf stationList.SelectedIndex = 51 Then
            mainform.tit.URL = "http://flaix.stream.flumotion.com/flaix/FLAIXfm.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Flaix FM"
        ElseIf stationList.SelectedIndex = 52 Then
            mainform.tit.URL = "http://pointers.audiovideoweb.com/asxfiles-live/ny60winlive7001.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Kiss FM"
        ElseIf stationList.SelectedIndex = 53 Then
            mainform.tit.URL = "http://pointers.audiovideoweb.com/asxfiles-live/ca25winlive2051.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Radio Siete"
        ElseIf stationList.SelectedIndex = 54 Then
            mainform.tit.URL = "http://mp3.radio.ch/128k.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Swiss Radio 1"
        ElseIf stationList.SelectedIndex = 55 Then
            mainform.tit.URL = "http://asx.skypro.ch/radio/internet-128/radiotop.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Radio Top"
        ElseIf stationList.SelectedIndex = 56 Then
            mainform.tit.URL = "http://bbc.co.uk/radio/listen/live/r1.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio 1"
        ElseIf stationList.SelectedIndex = 57 Then
            mainform.tit.URL = "http://www.bbc.co.uk/1xtra/realmedia/1xtra.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio 1xtra"
        ElseIf stationList.SelectedIndex = 58 Then
            mainform.tit.URL = "http://bbc.co.uk/radio/listen/live/r2.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio 2"
        ElseIf stationList.SelectedIndex = 59 Then
            mainform.tit.URL = "http://www.bbc.co.uk/radio/listen/live/r3.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio 3"
        ElseIf stationList.SelectedIndex = 60 Then
            mainform.tit.URL = "http://bbc.co.uk/radio/listen/live/r4.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio 4"
        ElseIf stationList.SelectedIndex = 61 Then
            mainform.tit.URL = "http://www.bbc.co.uk/radio/listen/live/r4x.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio 4 Extra"
        ElseIf stationList.SelectedIndex = 62 Then
            mainform.tit.URL = "http://bbc.co.uk/radio/listen/live/r5l.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC 5live"
        ElseIf stationList.SelectedIndex = 63 Then
            mainform.tit.URL = "http://bbc.co.uk/radio/listen/live/r5lsp.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC 5live Sports Extra"
        ElseIf stationList.SelectedIndex = 64 Then
            mainform.tit.URL = "http://bbc.co.uk/radio/listen/live/r6.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio 6 Music"
        ElseIf stationList.SelectedIndex = 65 Then
            mainform.tit.URL = "http://bbc.co.uk/radio/listen/live/ran.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Asian Network"
        ElseIf stationList.SelectedIndex = 66 Then
            mainform.tit.URL = "http://www.bbc.co.uk/worldservice/meta/tx/nb/live/ennws.asx"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC World Service News"
        ElseIf stationList.SelectedIndex = 67 Then
            ' This address and the next two have no file extension at all. They still go through
            ' the same plain assignment as the rest.
            mainform.tit.URL = "http://wmlive-lracl.bbc.co.uk/wms/england/lrlondon"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio London"
        ElseIf stationList.SelectedIndex = 68 Then
            mainform.tit.URL = "http://wmlive-lracl.bbc.co.uk/wms/nations/scotland"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio Scotland"
        ElseIf stationList.SelectedIndex = 69 Then
            mainform.tit.URL = "http://wmlive-lracl.bbc.co.uk/wms/nations/wales"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BBC Radio Wales"
        ElseIf stationList.SelectedIndex = 70 Then
            mainform.tit.URL = "http://www.ambersoundfm.com/AmberSound.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Amber Sound"
        ElseIf stationList.SelectedIndex = 71 Then
            mainform.tit.URL = "http://icecast.commedia.org.uk:8000/asianstar.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Asian Star 101.6"
        ElseIf stationList.SelectedIndex = 72 Then
            mainform.tit.URL = "http://icecast.commedia.org.uk:8000/bishop.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Bishop FM"
        ElseIf stationList.SelectedIndex = 73 Then
            mainform.tit.URL = "http://icecast.commedia.org.uk:8000/brfmsheppey.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "BRFM"
        ElseIf stationList.SelectedIndex = 74 Then
            mainform.tit.URL = "http://stream.fm1079.co.uk:8000/stream.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "FM 107.9"
        ElseIf stationList.SelectedIndex = 75 Then
            ' The numeric host and the port are both part of the string. There is no separate host
            ' or port setting to change.
            mainform.tit.URL = "http://195.10.228.4:8000/forestfm.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Forest FM"
        ElseIf stationList.SelectedIndex = 76 Then
            mainform.tit.URL = "http://icecast.commedia.org.uk:8000/gatewayfm.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Gateway FM"
        ElseIf stationList.SelectedIndex = 77 Then
            mainform.tit.URL = "http://live.canstream.co.uk:8000/gravityfm.mp3.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Gravity FM"
        ElseIf stationList.SelectedIndex = 78 Then
            mainform.tit.URL = "http://www.prescap.f2s.com/listen.m3u"
            mainform.songname.Text = "LIVE RADIO"
            mainform.artistname.Text = "Preston FM"
        Else
            ' No exception handling surrounds this assignment or any branch above. Here the URL
            ' assignment sits inside a Try only in Button2's handler.
            mainform.tit.URL = ""
            mainform.songname.Text = "Yookoo Player"
            mainform.artistname.Text = "Jamie Rowan"
        End If
    End Sub

    ''' <summary>
    ''' Runs when this form loads, before it is first shown, so before the user can press either
    ''' button.
    ''' </summary>
    Private Sub RadioStreamer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Disables mainform.namecontroller while this form is in use. Nothing in this class sets
        ' Enabled back to True.
        mainform.namecontroller.Enabled = False
    End Sub

    ''' <summary>
    ''' Plays an address the user typed instead of a listed station. Unlike Button1, it leaves
    ''' songname and artistname unchanged, so the main form keeps showing whatever labels were last
    ''' written.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only the URL assignment is inside the Try. The text is not checked beforehand, so an
        ' empty or malformed entry goes straight to the assignment.
        Try
            ' customStream's Text is used as typed, with no trimming of spaces.
            mainform.tit.URL = customStream.Text
        Catch ex As Exception
            ' On any exception from the assignment, the user sees a modal message box with an
            ' exclamation icon, and then the handler returns. The details in ex are neither shown
            ' nor logged.
            MsgBox("Yookoo is unable to stream the requested content. Ensure the URL is correct and the address is in a suitable format.", MsgBoxStyle.Exclamation, "Yookoo")
        End Try
    End Sub
End Class
