' Stand-in for the DevComponents DotNetBar UI library, written from the program's callers.
' Panels: they paint the colours their Style objects keep; GroupPanel shows its Text as a caption,
' ExpandablePanel a title bar and folds to it when not Expanded.
Imports System.Drawing.Drawing2D

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A panel with a border and its Text as caption at the top. As in the original, its
    ''' children sit in a client area inside the border and below the caption: controls added to it
    ''' go to an inner panel, so their Locations count from there.</summary>
    Public Class GroupPanel
        Inherits Panel

        Private Const Inset As Integer = 3
        Private ReadOnly _client As ClientArea

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            _client = New ClientArea(Me)
            AddHandler Style.Changed, Sub(s, e) Invalidate(True)
            PlaceClient()
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            Scaling.ScaleLimits(Me, factor)
            MyBase.ScaleControl(factor, specified)
        End Sub

        Public ReadOnly Property Style As New ElementStyle()
        ' Looks only.
        Public ReadOnly Property StyleMouseOver As New ElementStyle()
        Public ReadOnly Property StyleMouseDown As New ElementStyle()
        ''' <summary>
        ''' CanvasColor and ColorSchemeStyle are only stored and are never read when painting,
        ''' whereas in DotNetBar they affect how the panel is drawn.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        ''' <summary>
        ''' TitleImagePosition is only stored: this stub draws no title image, so the setting
        ''' changes nothing on screen.
        ''' </summary>
        Public Property TitleImagePosition As eTitleImagePosition

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return If(String.IsNullOrEmpty(Text), 0, Font.Height + 2)
            End Get
        End Property

        Private Sub PlaceClient()
            If _client Is Nothing Then Return
            Dim top = Inset + CaptionHeight
            _client.Bounds = New Rectangle(Inset, top, Math.Max(0, Width - 2 * Inset), Math.Max(0, Height - top - Inset))
        End Sub

        Protected Overrides Function CreateControlsInstance() As ControlCollection
            Return New GroupControls(Me)
        End Function

        ''' <summary>Sends added controls to the client area.</summary>
        Private Class GroupControls
            Inherits ControlCollection
            Private ReadOnly _panel As GroupPanel
            Public Sub New(panel As GroupPanel)
                MyBase.New(panel)
                _panel = panel
            End Sub
            Public Overrides Sub Add(value As Control)
                If _panel._client Is Nothing OrElse value Is _panel._client OrElse TypeOf value Is ClientArea Then
                    MyBase.Add(value)
                Else
                    _panel._client.Controls.Add(value)
                End If
            End Sub
            Public Overrides Sub Remove(value As Control)
                If value IsNot Nothing AndAlso _panel._client IsNot Nothing AndAlso value.Parent Is _panel._client Then
                    _panel._client.Controls.Remove(value)
                Else
                    MyBase.Remove(value)
                End If
            End Sub
        End Class

        ''' <summary>The inner panel; shows the group's background and passes the mouse on to it.</summary>
        Private Class ClientArea
            Inherits Panel
            Private ReadOnly _panel As GroupPanel
            Public Sub New(panel As GroupPanel)
                _panel = panel
                SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
                panel.Controls.Add(Me)
            End Sub
            ''' <summary>The group's colour, so that children inherit it.</summary>
            Public Overrides Property BackColor As Color
                Get
                    Return _panel.BackColor
                End Get
                Set(value As Color)
                End Set
            End Property
            Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
                e.Graphics.Clear(_panel.BackColor)
                e.Graphics.TranslateTransform(-Left, -Top)
                PanelPainting.FillBackground(e.Graphics, _panel.ClientRectangle, _panel.Style.BackColor, _panel.Style.BackColor2, _panel.Style.BackColorGradientAngle)
                e.Graphics.ResetTransform()
            End Sub
            Private Function ToGroup(e As MouseEventArgs) As MouseEventArgs
                Return New MouseEventArgs(e.Button, e.Clicks, e.X + Left, e.Y + Top, e.Delta)
            End Function
            Protected Overrides Sub OnClick(e As EventArgs)
                MyBase.OnClick(e) : _panel.OnClick(e)
            End Sub
            Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
                MyBase.OnMouseDown(e) : _panel.OnMouseDown(ToGroup(e))
            End Sub
            Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
                MyBase.OnMouseUp(e) : _panel.OnMouseUp(ToGroup(e))
            End Sub
            Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
                MyBase.OnMouseMove(e) : _panel.OnMouseMove(ToGroup(e))
            End Sub
            Protected Overrides Sub OnMouseHover(e As EventArgs)
                MyBase.OnMouseHover(e) : _panel.OnMouseHover(e)
            End Sub
            Protected Overrides Sub OnMouseLeave(e As EventArgs)
                MyBase.OnMouseLeave(e) : _panel.OnMouseLeave(e)
            End Sub
        End Class

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            _client.Invalidate(True)
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            _client.ContextMenuStrip = ContextMenuStrip
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            PlaceClient()
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            PlaceClient()
            Invalidate()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            PlaceClient()
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            PanelPainting.FillBackground(e.Graphics, ClientRectangle, Style.BackColor, Style.BackColor2, Style.BackColorGradientAngle)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' This stub checks only BorderTop and then draws a one-pixel rectangle on all four
            ' sides in BorderColor, unlike DotNetBar, which styles each side from its own border
            ' settings.
            If Not Style.BorderColor.IsEmpty AndAlso Style.BorderTop <> eStyleBorderType.None Then
                Using p As New Pen(Style.BorderColor)
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            If Text <> "" Then
                Dim flags = TextFormatFlags.Top Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
                If Style.TextAlignment = eStyleTextAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                If Style.TextAlignment = eStyleTextAlignment.Far Then flags = flags Or TextFormatFlags.Right
                TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(Inset, Inset, Width - 2 * Inset, CaptionHeight),
                                      If(Style.TextColor.IsEmpty, ForeColor, Style.TextColor), flags)
            End If
        End Sub
    End Class

    Friend Module PanelPainting
        Friend Sub FillBackground(g As Graphics, r As Rectangle, c1 As Color, c2 As Color, angle As Integer)
            If c1.IsEmpty OrElse r.Width <= 0 OrElse r.Height <= 0 Then Return
            If c2.IsEmpty OrElse c2 = c1 Then
                Using br As New SolidBrush(c1)
                    g.FillRectangle(br, r)
                End Using
            Else
                Using br As New LinearGradientBrush(r, c1, c2, CSng(angle))
                    g.FillRectangle(br, r)
                End Using
            End If
        End Sub
    End Module

End Namespace

Namespace DevComponents.DotNetBar

    ''' <summary>A panel painted with Style.BackColor1/BackColor2, a border and its Text.</summary>
    Public Class PanelEx
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            AddHandler Style.Changed, Sub(s, e) Invalidate()
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            Scaling.ScaleLimits(Me, factor)
            MyBase.ScaleControl(factor, specified)
        End Sub

        Public ReadOnly Property Style As New ItemStyle()
        ' Looks only.
        Public ReadOnly Property StyleMouseOver As New ItemStyle()
        Public ReadOnly Property StyleMouseDown As New ItemStyle()
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle

        ''' <summary>The part below any title bar.</summary>
        Friend Overridable ReadOnly Property BodyRectangle As Rectangle
            Get
                Return ClientRectangle
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Global.DevComponents.DotNetBar.Controls.PanelPainting.FillBackground(e.Graphics, BodyRectangle, Style.BackColor1.Color, Style.BackColor2.Color, Style.GradientAngle)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim body = BodyRectangle
            If body.Width <= 0 OrElse body.Height <= 0 Then Return
            ' Any border type other than None, and any side other than None, gives the same
            ' one-pixel rectangle around all four sides of the body, unlike DotNetBar, which draws
            ' the chosen border type on the chosen sides only.
            If Style.Border <> eBorderType.None AndAlso Style.BorderSide <> eBorderSide.None AndAlso Not Style.BorderColor.Color.IsEmpty Then
                Using p As New Pen(Style.BorderColor.Color)
                    e.Graphics.DrawRectangle(p, body.X, body.Y, body.Width - 1, body.Height - 1)
                End Using
            End If
            If Text <> "" Then
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak
                If Style.Alignment = StringAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                If Style.Alignment = StringAlignment.Far Then flags = flags Or TextFormatFlags.Right
                TextRenderer.DrawText(e.Graphics, Text, Font, body,
                                      If(Style.ForeColor.Color.IsEmpty, ForeColor, Style.ForeColor.Color), flags)
            End If
        End Sub
    End Class

    ''' <summary>A page of a tab control.</summary>
    Public Class TabControlPanel
        Inherits PanelEx
    End Class

    ''' <summary>A panel with a title bar showing TitleText; when not Expanded it folds to the title bar.</summary>
    Public Class ExpandablePanel
        Inherits PanelEx

        Private Const TitleHeight As Integer = 26
        Private _expanded As Boolean = True
        Private _expandedHeight As Integer
        Private _titleText As String = ""

        Private ReadOnly _title As TitleBar

        ''' <summary>
        ''' The title bar here has no expand button and does not react to clicks, so Expanded
        ''' changes only when code sets it, and no expand events are raised; in DotNetBar the button
        ''' on the title bar toggles the panel.
        ''' </summary>
        Public Sub New()
            _title = New TitleBar(Me) With {.Dock = DockStyle.Top, .Height = TitleHeight}
            Controls.Add(_title)
            AddHandler TitleStyle.Changed, Sub(s, e) _title.Invalidate()
        End Sub

        ''' <summary>The title bar: a child kept above the others, as children may reach under it.</summary>
        Private Class TitleBar
            Inherits Control
            Private ReadOnly _panel As ExpandablePanel
            Public Sub New(panel As ExpandablePanel)
                _panel = panel
                SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            End Sub
            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                Dim st = _panel.TitleStyle
                Dim r = ClientRectangle
                Dim c1 = If(st.BackColor1.Color.IsEmpty, SystemColors.ActiveCaption, st.BackColor1.Color)
                Global.DevComponents.DotNetBar.Controls.PanelPainting.FillBackground(e.Graphics, r, c1, st.BackColor2.Color, st.GradientAngle)
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
                If st.Alignment = StringAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                TextRenderer.DrawText(e.Graphics, _panel.TitleText, _panel.Font, r,
                                      If(st.ForeColor.Color.IsEmpty, SystemColors.ActiveCaptionText, st.ForeColor.Color), flags)
            End Sub
        End Class

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _title IsNot Nothing AndAlso e.Control IsNot _title Then _title.BringToFront()
        End Sub

        Public ReadOnly Property TitleStyle As New ItemStyle()
        ''' <summary>
        ''' TitleStyleMouseOver and ShowFocusRectangle are only stored: the title bar never switches
        ''' styles on hover and no focus rectangle is drawn.
        ''' </summary>
        Public ReadOnly Property TitleStyleMouseOver As New ItemStyle()
        Public Property ShowFocusRectangle As Boolean

        Public Property TitleText As String
            Get
                Return _titleText
            End Get
            Set(value As String)
                _titleText = If(value, "") : _title.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' False folds the panel to its title bar and hides its content; True gives it back its
        ''' expanded height and shows its content again.
        ''' </summary>
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                If value Then
                    _expanded = True
                    Height = Math.Max(_expandedHeight, TitleHeight)
                Else
                    _expandedHeight = Height
                    _expanded = False
                    Height = TitleHeight
                End If
                For Each c As Control In Controls
                    If c IsNot _title Then c.Visible = value
                Next
                Invalidate()
            End Set
        End Property

        ''' <summary>Bounds the panel has when expanded.</summary>
        Public Property ExpandedBounds As Rectangle
            Get
                Return New Rectangle(Left, Top, Width, If(_expanded, Height, _expandedHeight))
            End Get
            Set(value As Rectangle)
                If _expanded Then Height = value.Height Else _expandedHeight = value.Height
            End Set
        End Property

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If Not _expanded Then height = TitleHeight
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        Friend Overrides ReadOnly Property BodyRectangle As Rectangle
            Get
                Return New Rectangle(0, TitleHeight, Width, Math.Max(0, Height - TitleHeight))
            End Get
        End Property

    End Class

End Namespace

Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Windows Forms scales a control's minimum and maximum size with the form's font scaling;
    ''' Mono does not, so the bars and panels do it themselves before they are scaled.
    ''' </summary>
    Friend Module Scaling
        Friend Sub ScaleLimits(ByVal c As Control, ByVal factor As SizeF)
            c.MinimumSize = ScaleSize(c.MinimumSize, factor)
            c.MaximumSize = ScaleSize(c.MaximumSize, factor)
        End Sub

        Private Function ScaleSize(ByVal s As Size, ByVal factor As SizeF) As Size
            Return New Size(CInt(s.Width * factor.Width), CInt(s.Height * factor.Height))
        End Function
    End Module
End Namespace
