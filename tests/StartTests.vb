''' <summary>
''' Runs the program's real startup on the test thread and checks it from a timer tick, because
''' Application.Run blocks until the main window closes. The tick checks the main window, gives it a
''' song, clicks every menu item, records the names of the open windows, and then closes the main
''' window so that Run returns and the results can be asserted.
''' </summary>
<TestFixture>
Public Class StartTests
    Inherits WindowTest

    ''' <summary>
    ''' The program's own start: MyApplication makes mainform its main window, and each of the four
    ''' windows opens from its menu.
    ''' </summary>
    <Test>
    Public Sub StartShowsTheMainWindowAndOpensEachWindowFromIt()
        Dim song As String = MakeMp3("start", "Start Song", "Start Artist", "Start Album")
        Dim failure As Exception = Nothing
        Dim opened As New List(Of String)
        ' The checks run as a tick inside Run's message loop. The 100 ms delay gives the main
        ' window time to show first.
        Dim check As New Timer With {.Interval = 100}
        AddHandler check.Tick,
            Sub()
                ' The timer is stopped first so that the checks run only once.
                check.Stop()
                Dim main As Global.Alsazo.mainform = Forms.mainform
                Try
                    Assert.That(main.Visible)
                    Assert.That(main.Controls.Cast(Of Control)(), Has.Member(main.tit).And.Member(main.songname).And.Member(main.artistname))
                    Assert.That({main.namecontroller, main.tit_media_dur, main.tit_media_ticker}, Has.None.Null)
                    ' The track window reads the playing media as it loads.
                    main.tit.URL = song
                    For Each item As ToolStripItem In main.MenuStrip1.Items
                        item.PerformClick()
                    Next
                    opened = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name).ToList()
                Catch ex As Exception
                    ' The failure is kept rather than rethrown, because a throw inside the message
                    ' loop would go to the ThreadException handler instead of this test.
                    failure = ex
                Finally
                    ' Closing the main window ends Application.Run below, even when a check fails.
                    main.Close()
                End Try
            End Sub
        check.Start()
        Global.Alsazo.My.MyProject.Application.Run(New String() {})
        ' The failure is rethrown outside the loop, with the original exception kept as the inner
        ' one.
        If failure IsNot Nothing Then Throw New AssertionException("Start failed", failure)
        ' The main window plus one window per menu item, in any order.
        Assert.That(opened, [Is].EquivalentTo({"mainform", "RadioStreamer", "CurrentTrackInfo", "preferencesbox", "t_playlist"}))
    End Sub
End Class
