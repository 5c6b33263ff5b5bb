''' <summary>
''' Keeps a playlist as two parallel list boxes: playlist_1 holds full file paths and songnamelist
''' holds the text after each path's last backslash, at the same index. Files come in through the
''' open dialog's FileOk handler or by loading a file of semicolon-joined paths. They leave by
''' clearing, by removing one entry, or are written out in that same format. A timer started on load
''' keeps copying songnamelist's selection to playlist_1, so the visible name list chooses the path
''' that plays. Playing sends the path either to the local prev player for a timed preview or to the
''' player on mainform.
''' </summary>
Public Class t_playlist

    ''' <summary>
    ''' Clears both lists together so their indexes stay aligned; with askBeforeDel set, only a Yes
    ''' answer clears anything.
    ''' </summary>
    Private Sub ca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ca.Click


        If My.Settings.askBeforeDel = True Then
            If MsgBox("Are you sure you want to clear the playlist?", vbQuestion + vbYesNo, "Qualavo") = vbYes Then

                playlist_1.Items.Clear()
                songnamelist.Items.Clear()

            Else

            End If
        Else


            playlist_1.Items.Clear()
            songnamelist.Items.Clear()

        End If


    End Sub

    Private Sub ps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ps.Click

        Try

            mainform.tit_media_dur.Enabled = True
            ' Copies the visible selection so SelectedItem is the path behind the chosen name;
            ' with nothing selected the index is -1, SelectedItem is Nothing, ToString throws and
            ' the empty Catch ends the handler after the duration timer was already enabled.
            playlist_1.SelectedIndex = songnamelist.SelectedIndex
            mainform.tit.URL = playlist_1.SelectedItem.ToString
            mainform.tit.Ctlcontrols.play()
            mainform.tit_media_ticker.Enabled = True
            ' Title and artist text come from the player's media info read right after play
            ' starts, not from the list.
            mainform.songname.Text = mainform.tit.currentMedia.name
            mainform.artistname.Text = mainform.tit.currentMedia.getItemInfo("Artist") & " - " & mainform.tit.currentMedia.getItemInfo("Album")
            mainform.Text = "Qualavo - " & mainform.tit.currentMedia.name


        Catch ex As Exception

        End Try

    End Sub

    Private Sub getfiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getfiles.Click

        playlist_open1.ShowDialog()
        ' The chosen files are added by playlist_open1_FileOk, which runs before ShowDialog
        ' returns; resetting FileName afterwards makes the next opening start blank.
        playlist_open1.FileName = ""

    End Sub

    Private Sub prev_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prev.Enter

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            Dim savefilepls As New SaveFileDialog
            savefilepls.Filter = "Qualavo Playlist|*.qualavo"
            savefilepls.FileName = ""
            savefilepls.InitialDirectory = "C:\My Qualavo Playlists"
            savefilepls.ShowDialog()
            ' If the dialog is cancelled, FileName stays empty, the writer throws, and the last
            ' Catch ends the save without writing anything.
            Dim writer As New IO.StreamWriter(savefilepls.FileName)
            ' Each path is followed by a semicolon, so two entries give "a;b;", and the trailing
            ' separator later splits into an empty last entry.
            For i = 0 To playlist_1.Items.Count - 1
                writer.Write(playlist_1.Items(i) & ";")
            Next
            writer.Close()
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
            ' Only IO and access errors are reported; any other exception ends the save silently.
            MsgBox("Error. The playlist could not be saved.", vbExclamation, "Qualavo")
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        Try


            Dim listtext As String
            Dim openfilepls As New OpenFileDialog
            openfilepls.Filter = "Qualavo Playlist|*.qualavo"
            openfilepls.FileName = ""
            openfilepls.InitialDirectory = "C:\My Qualavo Playlists"
            openfilepls.ShowDialog()
            ' A cancelled dialog leaves FileName empty, the reader throws, and the empty Catch
            ' ends the load with nothing added.
            Dim reader = New IO.StreamReader(openfilepls.FileName)
            listtext = reader.ReadToEnd()
            reader.Close()
            Dim listentries As String()
            ' "a;b;" splits into a, b and an empty string; all three go into playlist_1, Remove
            ' then drops the first empty item, and the name loop skips empties, so the two lists
            ' line up. Loading appends to the current entries rather than replacing them.
            listentries = listtext.Split(";")
            For p = 0 To listentries.Count - 1
                playlist_1.Items.Add(listentries(p))
            Next
            playlist_1.Items.Remove("")
            For Each line In listentries
                If line <> "" Then
                    ' For "C:\Music\x.mp3" the cut keeps "x.mp3"; a path with no backslash gives
                    ' -1 + 1 = 0 and keeps the whole string.
                    songnamelist.Items.Add(line.Substring(line.LastIndexOf("\") + 1))
                End If

            Next

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        'Remove a specific file from the playlist

        On Error GoTo L0

        ' Both removals use songnamelist's index, which the first removal leaves unchanged; with
        ' nothing selected, -1 raises an error that jumps to L0, so neither list changes.
        playlist_1.Items.RemoveAt(songnamelist.SelectedIndex)
        songnamelist.Items.RemoveAt(songnamelist.SelectedIndex)
L0:
        Exit Sub


    End Sub

    Private Sub rnc_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rnc.Tick

    End Sub

    Private Sub starryeyes_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles starryeyes.Tick

    End Sub

    Private Sub playlist_open1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles playlist_open1.FileOk
        ' Path and name go in at the same index, the name cut as Button4_Click cuts it.
        For Each file In playlist_open1.FileNames
            playlist_1.Items.Add(file)
            songnamelist.Items.Add(file.Substring(file.LastIndexOf("\") + 1))
        Next
    End Sub

    Private Sub sply_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sply.FileOk

    End Sub

    Private Sub ctrlprev_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrlprev.Tick

        ' With Maximum 15 and one step per tick, the fifteenth tick stops and clears the preview,
        ' stops this timer and resets the bar for the next one.
        ProgressBar1.Maximum = 15
        ProgressBar1.Increment(1)
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            prev.Ctlcontrols.stop()
            prev.URL = ""
            ctrlprev.Stop()
            ctrlprev.Enabled = False
            ProgressBar1.Value = 0
        End If

    End Sub

    Private Sub songnamelist_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles songnamelist.DoubleClick

        ' PreviewOrPlay true previews in the local prev player; false plays on mainform's player.
        If My.Settings.PreviewOrPlay = True Then
            Try

                If playlist_1.Items.Count = 0 Then
                Else

                    ' One tick per second with Maximum 15 stops the preview after about 15
                    ' seconds, replacing the 2000 ms design-time interval. The count starts again
                    ' for each preview.
                    ctrlprev.Interval = 1000
                    ProgressBar1.Value = 0
                    ctrlprev.Start()
                    ' The path comes from playlist_1's selection, which depends on
                    ' indexMasterController having copied songnamelist's index.
                    prev.URL = playlist_1.SelectedItem.ToString
                    prev.Ctlcontrols.play()

                End If


            Catch ex As Exception
                MsgBox("Error. Specified string was not loaded in to 'prevplay' control. Don't try again.",
                       vbCritical + vbOKOnly, "Qualavo")
            End Try

        Else

            Try
                mainform.tit_media_dur.Enabled = True
                ' Unlike ps_Click, this branch does not copy the index itself and uses whatever
                ' selection the timer last copied.
                mainform.tit.URL = playlist_1.SelectedItem.ToString
                mainform.tit.Ctlcontrols.play()
                mainform.tit_media_ticker.Enabled = True
                mainform.songname.Text = mainform.tit.currentMedia.name
                mainform.Text = "Qualavo - " & mainform.tit.currentMedia.name

            Catch ex As Exception

            End Try


        End If


    End Sub

    Private Sub songnamelist_SelectedIndexChanged(ByVal sender As System.Object,
                                                  ByVal e As System.EventArgs) _
        Handles songnamelist.SelectedIndexChanged

    End Sub

    Private Sub indexMasterController_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles indexMasterController.Tick
        ' Copying on every tick keeps playlist_1's selection following songnamelist, which the
        ' play and preview paths read.
        playlist_1.SelectedIndex = songnamelist.SelectedIndex
    End Sub
    Private Sub t_playlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enabling the timer on load starts that selection copying for the life of the form.
        indexMasterController.Enabled = True

    End Sub
End Class
