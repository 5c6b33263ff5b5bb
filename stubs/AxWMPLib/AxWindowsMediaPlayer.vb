' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer), a player
' device that can't be had here. It plays no sound: it keeps the media named by URL, reads a local
' file's length and tags through TagLibSharp, and draws whether it is playing and what.

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private _url As String = ""
        Private _media As Media
        Private _playing As Boolean
        Private ReadOnly _controls As MediaControls

        Public Sub New()
            _controls = New MediaControls(Me)
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        Public Property OcxState As AxHost.State

        ''' <summary>Loads the media at this address and starts it; "" stops and leaves no media.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                value = If(value, "")
                _media = If(value = "", Nothing, Media.Open(value))
                _url = value
                SetPlaying(_media IsNot Nothing)
            End Set
        End Property

        Public ReadOnly Property Ctlcontrols As MediaControls
            Get
                Return _controls
            End Get
        End Property

        Public ReadOnly Property currentMedia As Media
            Get
                Return _media
            End Get
        End Property

        Friend Sub SetPlaying(ByVal playing As Boolean)
            _playing = playing AndAlso _media IsNot Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim state As String = If(_playing, "Playing", "Stopped")
            If _media IsNot Nothing Then state &= ": " & _media.name
            TextRenderer.DrawText(e.Graphics, state, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class MediaControls
        Private ReadOnly _player As AxWindowsMediaPlayer

        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            _player = player
        End Sub

        Public Sub play()
            _player.SetPlaying(True)
        End Sub

        Public Sub [stop]()
            _player.SetPlaying(False)
        End Sub
    End Class

    Public Class Media
        Private _name As String = ""
        Private _duration As TimeSpan
        Private ReadOnly _info As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' A stream address is not fetched: its name is the address's last segment. A local file's
        ''' name, length and tags come from the file; one that can't be read throws.
        ''' </summary>
        Friend Shared Function Open(ByVal url As String) As Media
            Dim m As New Media()
            Dim address As Uri = Nothing
            If Uri.TryCreate(url, UriKind.Absolute, address) AndAlso Not address.IsFile Then
                m._name = address.Segments(address.Segments.Length - 1).Trim("/"c)
                Return m
            End If
            Dim path As String = If(address IsNot Nothing, address.LocalPath, url)
            Using file As TagLib.File = TagLib.File.Create(path)
                m._name = If(String.IsNullOrEmpty(file.Tag.Title), IO.Path.GetFileNameWithoutExtension(path), file.Tag.Title)
                m._duration = file.Properties.Duration
                m._info("Artist") = file.Tag.JoinedPerformers
                m._info("Author") = file.Tag.JoinedPerformers
                m._info("Album") = file.Tag.Album
                m._info("Copyright") = file.Tag.Copyright
            End Using
            Return m
        End Function

        Public ReadOnly Property name As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property durationString As String
            Get
                Return CInt(Math.Floor(_duration.TotalMinutes)).ToString("00") & ":" & _duration.Seconds.ToString("00")
            End Get
        End Property

        ''' <summary>An attribute the media lacks gives "".</summary>
        Public Function getItemInfo(ByVal name As String) As String
            Dim value As String = Nothing
            _info.TryGetValue(name, value)
            Return If(value, "")
        End Function
    End Class

End Namespace
