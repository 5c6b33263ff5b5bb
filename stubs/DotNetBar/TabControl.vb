' Stand-in for the DevComponents DotNetBar tab control: a strip of headers, one for each visible
' TabItem in the order added, above the panels; the selected item's panel shows, the others hide.

Namespace DevComponents.DotNetBar

    Public Class TabColorScheme
        Public Property TabBackground As Color = SystemColors.Control
        Public Property TabItemBackground As Color = SystemColors.Control
        Public Property TabItemSelectedBackground As Color = SystemColors.ControlLight
        Public Property TabItemSelectedBackground2 As Color = SystemColors.ControlLight
        Public Property TabItemSelectedBorder As Color = SystemColors.ControlDark
        Public Property TabPanelBackground As Color = SystemColors.Control
        Public Property TabPanelBackground2 As Color = SystemColors.Control
    End Class

    Public Class TabControl
        Inherits Control
        Implements ISupportInitialize

        Private _selectedTabIndex As Integer
        Private _initializing As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property ColorScheme As New TabColorScheme
        Public ReadOnly Property Tabs As New Collection(Of TabItem)
        Public Property SelectedTabFont As Font
        Public Property FixedTabSize As Size = New Size(100, 25)
        Public Property Style As eTabStripStyle
        ''' <summary>
        ''' Stored but never read: headers simply run on past the right edge. DotNetBar's
        ''' FixedWithNavigationBox layout adds a box with scroll arrows for tabs that do not fit.
        ''' </summary>
        Public Property TabLayoutType As eTabLayoutType
        Public Property AntiAlias As Boolean
        ''' <summary>
        ''' CanReorderTabs, CloseButtonOnTabsAlwaysDisplayed and KeyboardNavigationEnabled are kept
        ''' but ignored. Here headers cannot be dragged to a new order, show no close buttons, and
        ''' keys do not move the selection, unlike in DotNetBar.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        Public Property CloseButtonOnTabsAlwaysDisplayed As Boolean
        Public Property KeyboardNavigationEnabled As Boolean
        Public Property ShowFocusRectangle As Boolean

        ''' <summary>Shows the panel of the item at this index in Tabs and hides the others.</summary>
        Public Property SelectedTabIndex As Integer
            Get
                Return _selectedTabIndex
            End Get
            Set(ByVal value As Integer)
                _selectedTabIndex = value
                If Not _initializing Then ShowSelectedPanel()
            End Set
        End Property

        Private Sub ShowSelectedPanel()
            For i As Integer = 0 To Tabs.Count - 1
                If Tabs(i).AttachedControl IsNot Nothing Then Tabs(i).AttachedControl.Visible = (i = _selectedTabIndex)
            Next
            Invalidate()
        End Sub

        ''' <summary>The panels dock below the header strip.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim strip As Integer = FixedTabSize.Height + 5
                Return New Rectangle(0, strip, Width, Math.Max(0, Height - strip))
            End Get
        End Property

        ''' <summary>Each visible item's header rectangle, paired with its index in Tabs.</summary>
        Private Iterator Function Headers() As IEnumerable(Of KeyValuePair(Of Integer, Rectangle))
            Dim x As Integer = 0
            For i As Integer = 0 To Tabs.Count - 1
                If Tabs(i).Visible Then
                    Yield New KeyValuePair(Of Integer, Rectangle)(i, New Rectangle(x, 5, FixedTabSize.Width, FixedTabSize.Height))
                    x += FixedTabSize.Width
                End If
            Next
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(ColorScheme.TabBackground)
            For Each header In Headers()
                Dim item As TabItem = Tabs(header.Key)
                Dim selected As Boolean = (header.Key = _selectedTabIndex)
                Dim r As Rectangle = header.Value
                Using back As New SolidBrush(If(selected, ColorScheme.TabItemSelectedBackground, ColorScheme.TabItemBackground)),
                      border As New Pen(ColorScheme.TabItemSelectedBorder)
                    e.Graphics.FillRectangle(back, r)
                    e.Graphics.DrawRectangle(border, r.X, r.Y, r.Width - 1, r.Height - 1)
                End Using
                Dim textLeft As Integer = r.X + 4
                If item.Image IsNot Nothing Then
                    e.Graphics.DrawImage(item.Image, r.X + 4, r.Y + (r.Height - 16) \ 2, 16, 16)
                    textLeft += 20
                End If
                TextRenderer.DrawText(e.Graphics, item.Text, If(selected AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, Font),
                                      New Rectangle(textLeft, r.Y, r.Right - textLeft, r.Height), ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For Each header In Headers()
                If header.Value.Contains(e.Location) Then SelectedTabIndex = header.Key
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            ShowSelectedPanel()
        End Sub
    End Class

    ''' <summary>A panel attached to a TabItem; it paints its style's gradient and border.</summary>
    Public Class TabControlPanel
        Inherits Panel

        Public ReadOnly Property Style As New ItemStyle
        Public Property TabItem As TabItem

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            Dim r As Rectangle = ClientRectangle
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using back As New LinearGradientBrush(r, Style.BackColor1.Color, Style.BackColor2.Color, Style.GradientAngle)
                e.Graphics.FillRectangle(back, r)
            End Using
            If Style.Border <> eBorderType.SingleLine Then Return
            Using line As New Pen(Style.BorderColor.Color)
                If Style.BorderSide.HasFlag(eBorderSide.Left) Then e.Graphics.DrawLine(line, 0, 0, 0, r.Bottom - 1)
                If Style.BorderSide.HasFlag(eBorderSide.Right) Then e.Graphics.DrawLine(line, r.Right - 1, 0, r.Right - 1, r.Bottom - 1)
                If Style.BorderSide.HasFlag(eBorderSide.Bottom) Then e.Graphics.DrawLine(line, 0, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
            End Using
        End Sub
    End Class

    Public Class TabItem
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AttachedControl As Control
        Public Property Image As Image
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        ''' <summary>
        ''' Ignored: no close button is ever drawn on a header.
        ''' </summary>
        Public Property CloseButtonVisible As Boolean
    End Class

End Namespace
