' Stand-in for the DevComponents DotNetBar circular progress control: a ring filled in proportion
' to Value, from 0 to 100.

Namespace DevComponents.DotNetBar.Controls

    Public Class CircularProgress
        Inherits Control

        Private _value As Integer

        Public Event ValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property FocusCuesEnabled As Boolean
        ''' <summary>
        ''' ProgressBarType and Style are stored but never read, so every type draws the same ring.
        ''' DotNetBar draws each type, such as Donut, Pie or Spoke, in its own shape.
        ''' </summary>
        Public Property ProgressBarType As eCircularProgressType
        Public Property Style As eDotNetBarStyle

        ''' <summary>Kept between 0 and 100; a change raises ValueChanged.</summary>
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(ByVal value As Integer)
                value = Math.Max(0, Math.Min(100, value))
                If value = _value Then Return
                _value = value
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim side As Integer = Math.Min(Width, Height) - 6
            If side <= 0 Then Return
            Dim ring As New Rectangle((Width - side) \ 2, (Height - side) \ 2, side, side)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using track As New Pen(Color.LightGray, 4), fill As New Pen(Color.SteelBlue, 4)
                e.Graphics.DrawEllipse(track, ring)
                If _value > 0 Then e.Graphics.DrawArc(fill, ring, -90, 360.0F * _value / 100)
            End Using
        End Sub
    End Class

End Namespace
