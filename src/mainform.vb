''' <summary>
''' Main window: the player tit with the song and artist labels that the other windows write to,
''' and a menu that opens each of them.
''' </summary>
Public Class mainform

    Private Sub RadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioToolStripMenuItem.Click
        RadioStreamer.Show()
    End Sub

    Private Sub TrackInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackInfoToolStripMenuItem.Click
        CurrentTrackInfo.Show()
    End Sub

    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        preferencesbox.Show()
    End Sub

    Private Sub PlaylistToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlaylistToolStripMenuItem.Click
        t_playlist.Show()
    End Sub
End Class
