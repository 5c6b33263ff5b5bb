''' <summary>
''' Shows details of the media item now playing in mainform's tit player and tries to fetch its
''' cover art. On load it fills the labels from currentMedia, starts the progress timer and sends
''' the hidden browser to an Amazon digital-music search for the artist and album. When that page
''' finishes loading, the cover image address is cut out of the page text and loaded into albumart.
''' The timer steps progessWheel until it hides, and Button2 opens an allmusic artist search in the
''' default browser.
''' </summary>
Public Class CurrentTrackInfo

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub browser_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles browser.DocumentCompleted
        Try

            ' The href of the first result link, followed by the markup after it, forms the marker
            ' that comes just before the cover image address. If the element is missing, the
            ' exception reaches the Catch and the message is shown.
            Dim fromString As String = browser.Document.GetElementById("mp3StoreShovelerShvlLink0").GetAttribute("href")
            fromString += """ class=""image-title""><img src="""

            ' The page text is loaded into the hidden RichTextBox so the cover address can be cut
            ' out by selection. The offsets are found in the box's own text, since the box may
            ' turn each line break into a single character.
            RichTextBox1.Text = browser.DocumentText
            Dim wholeString As String = RichTextBox1.Text
            Dim FirstIndex As Integer = wholeString.IndexOf(fromString) + fromString.Length
            Dim toString As String = """ width=""110"" height=""110"""
            ' Matched from the start of the address, so the first tag with these attributes after
            ' it ends the selection.
            Dim SecondIndex As Integer = wholeString.IndexOf(toString, FirstIndex)

            RichTextBox1.SelectionStart = FirstIndex
            RichTextBox1.SelectionLength = SecondIndex - FirstIndex

            ' Load fetches the image from the selected address; a bad address or failed download
            ' also ends in the Catch.
            albumart.Load(RichTextBox1.SelectedText)

        Catch ex As Exception
            MsgBox("Yookoo couldn't find artwork for this track. Sorry.", vbExclamation, "Yookoo")
        End Try
    End Sub

    Private Sub CurrentTrackInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        progresstimer.Enabled = True

        trackName.Text = My.Forms.mainform.tit.currentMedia.name
        duration.Text = My.Forms.mainform.tit.currentMedia.durationString

        albumName.Text = My.Forms.mainform.tit.currentMedia.getItemInfo("Album")
        artistName.Text = My.Forms.mainform.tit.currentMedia.getItemInfo("Artist")
        author.Text = My.Forms.mainform.tit.currentMedia.getItemInfo("Author")

        IsVariableRate.Text = My.Forms.mainform.tit.currentMedia.getItemInfo("IsVBR")
        cright.Text = My.Forms.mainform.tit.currentMedia.getItemInfo("Copyright")
        pcounter.Text = My.Forms.mainform.tit.currentMedia.getItemInfo("PlayCount")


        ' Artist and album are joined by a space and escaped for the query string, so "A B" and
        ' "C" give "A%20B%20C".
        Dim sQ As String = artistName.Text & " " & albumName.Text
        browser.Navigate("http://www.amazon.com/s/ref=nb_sb_noss/182-9756610-5815830?url=search-alias%3Ddigital-music&field-keywords=" & Uri.EscapeDataString(sQ) & "&x=0&y=0")

    End Sub


    Private Sub progessWheel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles progessWheel.ValueChanged

    End Sub

    Private Sub progresstimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles progresstimer.Tick
        ' Each tick adds 10, so starting from 0 the wheel reaches exactly 100 after ten ticks and
        ' is hidden.
        progessWheel.Value = progessWheel.Value + 10
        If progessWheel.Value = 100 Then
            progessWheel.Visible = False
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            ' "::" is treated as a missing artist, the same as empty text.
            If artistName.Text = "" Or artistName.Text = "::" Then
                MsgBox("No artist has been found. Unable to search.", vbInformation, "Yookoo")
            Else
                Dim strText As String = artistName.Text
                ' Each space becomes "%2B", an escaped plus, so "Pink Floyd" yields
                ' ".../Pink%2BFloyd".
                strText = strText.Replace(" ", "%2B")
                Dim sQ As String = "http://www.allmusic.com/search/artists/" & strText
                ' Process.Start passes the address to the system's default handler, normally the
                ' web browser.
                System.Diagnostics.Process.Start(sQ)
            End If
        Catch ex As Exception
            MsgBox("Error. Unable to place 'artist' text in to 'websearch' function.", vbExclamation, "Yookoo")
        End Try
    End Sub

    Private Sub IsVariableRate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IsVariableRate.Click
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
    End Sub


End Class
