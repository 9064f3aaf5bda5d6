' Stand-in for the DevComponents DotNetBar UI library, written from the program's callers.
' Panels: they paint the colours their Style objects keep; GroupPanel shows its Text as a caption,
' ExpandablePanel a title bar and folds to it when not Expanded.
Imports System.Drawing.Drawing2D

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A panel with a border and its Text as caption at the top.</summary>
    Public Class GroupPanel
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            AddHandler Style.Changed, Sub(s, e) Invalidate()
        End Sub

        Public ReadOnly Property Style As New ElementStyle()
        ' Looks only.
        Public ReadOnly Property StyleMouseOver As New ElementStyle()
        Public ReadOnly Property StyleMouseDown As New ElementStyle()
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property TitleImagePosition As eTitleImagePosition

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            PanelPainting.FillBackground(e.Graphics, ClientRectangle, Style.BackColor, Style.BackColor2, Style.BackColorGradientAngle)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not Style.BorderColor.IsEmpty AndAlso Style.BorderTop <> eStyleBorderType.None Then
                Using p As New Pen(Style.BorderColor)
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            If Text <> "" Then
                Dim flags = TextFormatFlags.Top Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
                If Style.TextAlignment = eStyleTextAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                If Style.TextAlignment = eStyleTextAlignment.Far Then flags = flags Or TextFormatFlags.Right
                TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(3, 2, Width - 6, Font.Height + 2),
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

        Public Sub New()
            AddHandler TitleStyle.Changed, Sub(s, e) Invalidate()
        End Sub

        Public ReadOnly Property TitleStyle As New ItemStyle()
        Public ReadOnly Property TitleStyleMouseOver As New ItemStyle()
        Public Property ShowFocusRectangle As Boolean

        Public Property TitleText As String
            Get
                Return _titleText
            End Get
            Set(value As String)
                _titleText = If(value, "") : Invalidate()
            End Set
        End Property

        ''' <summary>False folds the panel to its title bar; True gives it back its expanded height.</summary>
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

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim title = New Rectangle(0, 0, Width, TitleHeight)
            Dim c1 = If(TitleStyle.BackColor1.Color.IsEmpty, SystemColors.ActiveCaption, TitleStyle.BackColor1.Color)
            Global.DevComponents.DotNetBar.Controls.PanelPainting.FillBackground(e.Graphics, title, c1, TitleStyle.BackColor2.Color, TitleStyle.GradientAngle)
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
            If TitleStyle.Alignment = StringAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
            TextRenderer.DrawText(e.Graphics, _titleText, Font, title,
                                  If(TitleStyle.ForeColor.Color.IsEmpty, SystemColors.ActiveCaptionText, TitleStyle.ForeColor.Color), flags)
        End Sub
    End Class

End Namespace
