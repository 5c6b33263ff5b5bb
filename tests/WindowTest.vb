''' <summary>
''' What the window tests share: the program's default form instances as its code reaches them on
''' this thread, a message pump for the forms' timers, answers to modal dialogs, and a tagged MP3.
''' </summary>
Public MustInherit Class WindowTest

    Friend Shared ReadOnly Property Forms As Global.Alsazo.My.MyProject.MyForms
        Get
            Return Global.Alsazo.My.MyProject.Forms
        End Get
    End Property

    Friend Shared ReadOnly Property Settings As Global.Alsazo.My.MySettings
        Get
            Return Global.Alsazo.My.MySettings.Default
        End Get
    End Property

    ''' <summary>What a handler threw while messages were pumped; Mono would show it in a dialog.</summary>
    Private Shared ReadOnly Thrown As New List(Of Exception)

    Shared Sub New()
        AddHandler Application.ThreadException, Sub(sender, e) Thrown.Add(e.Exception)
    End Sub

    <TearDown>
    Public Sub CloseWindows()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Dim failures As Exception() = Thrown.ToArray()
        Thrown.Clear()
        Assert.That(failures, [Is].Empty)
    End Sub

    ''' <summary>Shows the main window and opens a window from its menu, as a user does.</summary>
    Protected Shared Sub OpenFromMain(ByVal menuText As String)
        Forms.mainform.Show()
        Forms.mainform.MenuStrip1.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = menuText).PerformClick()
    End Sub

    ''' <summary>Pumps messages until the condition holds or the time runs out.</summary>
    Protected Shared Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim deadline As Date = Now.AddMilliseconds(ms)
        Do Until condition()
            If Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs act; when it opens a modal dialog, answer gets the dialog and must close it. Returns
    ''' the dialog's text (a message box's message), or Nothing if none opened.
    ''' </summary>
    Protected Shared Function WithDialog(ByVal act As Action, ByVal answer As Action(Of Form)) As String
        Dim seen As String = Nothing
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                watch.Stop()
                Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                seen = If(message IsNot Nothing, CStr(message.GetValue(dialog)), dialog.Text)
                answer(dialog)
            End Sub
        watch.Start()
        Try
            act()
        Finally
            watch.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Answers a dialog by clicking its button with this text.</summary>
    Protected Shared Function Press(ByVal text As String) As Action(Of Form)
        Return Sub(dialog) Controls(Of Button)(dialog).First(Function(b) b.Text = text).PerformClick()
    End Function

    ''' <summary>Answers a file dialog by typing the name and clicking its Open or Save button.</summary>
    Protected Shared Function Choose(ByVal fileName As String) As Action(Of Form)
        Return Sub(dialog)
                   Controls(Of ComboBox)(dialog).First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = fileName
                   Controls(Of Button)(dialog).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    Protected Shared Function Controls(Of T As Control)(ByVal root As Control) As IEnumerable(Of T)
        Return root.Controls.Cast(Of Control)().SelectMany(Function(c) Controls(Of T)(c).Concat(If(TypeOf c Is T, {CType(c, T)}, {})))
    End Function

    ''' <summary>Raises a control's protected event method, as a mouse or the engine would.</summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Writes about three seconds of silent MPEG-1 Layer III frames (128 kbit/s, 44.1 kHz) and tags
    ''' them.
    ''' </summary>
    Protected Shared Function MakeMp3(ByVal name As String, ByVal title As String, ByVal artist As String, ByVal album As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "alsazo-tests")
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, name & ".mp3")
        Dim frame(416) As Byte
        frame(0) = &HFF : frame(1) = &HFB : frame(2) = &H90
        Using out As FileStream = IO.File.Create(file)
            For i As Integer = 1 To 120
                out.Write(frame, 0, frame.Length)
            Next
        End Using
        Using tagged As TagLib.File = TagLib.File.Create(file)
            tagged.Tag.Title = title
            tagged.Tag.Performers = {artist}
            tagged.Tag.Album = album
            tagged.Tag.Copyright = "2026 Alsazo"
            tagged.Save()
        End Using
        Return file
    End Function
End Class
