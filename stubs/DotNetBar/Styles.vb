' Stand-in for the DevComponents DotNetBar UI library, written from the program's callers.
' Style objects: they keep the values the program sets; the panels paint a few of the colours.
Imports System.Drawing.Drawing2D

Namespace DevComponents.DotNetBar

    ''' <summary>Style of panels, bar titles and item containers (GroupPanel.Style, RibbonBar.TitleStyle ...).</summary>
    Public Class ElementStyle
        Friend Event Changed As EventHandler
        Private _backColor As Color = Color.Empty, _backColor2 As Color = Color.Empty
        Private _borderColor As Color = Color.Empty, _textColor As Color = Color.Empty

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return _backColor2
            End Get
            Set(value As Color)
                _backColor2 = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property TextColor As Color
            Get
                Return _textColor
            End Get
            Set(value As Color)
                _textColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' The scheme-part properties here and below are only stored: this stub never looks up a
        ''' colour scheme, whereas DotNetBar takes the colour from the current colour scheme when a
        ''' part other than None is set.
        ''' </summary>
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public ReadOnly Property BackColorBlend As New BackgroundColorBlendCollection()
        Public Property BorderColor2 As Color
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderGradientAngle As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextShadowColor As Color
        Public Property [Class] As String = ""
        Public Property Font As Font
    End Class

    ''' <summary>A colour of an ItemStyle (PanelEx1.Style.BackColor1.Color).</summary>
    Public Class ItemStyleColor
        Friend Event Changed As EventHandler
        Private _color As Color = Color.Empty
        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>
        ''' ColorSchemePart is only stored; the colour is never taken from a colour scheme here,
        ''' unlike DotNetBar.
        ''' </summary>
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Style of PanelEx, ExpandablePanel and TabControlPanel.</summary>
    Public Class ItemStyle
        Friend Event Changed As EventHandler
        Public ReadOnly Property BackColor1 As New ItemStyleColor()
        Public ReadOnly Property BackColor2 As New ItemStyleColor()
        Public ReadOnly Property BorderColor As New ItemStyleColor()
        Public ReadOnly Property ForeColor As New ItemStyleColor()
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide = eBorderSide.Left Or eBorderSide.Right Or eBorderSide.Top Or eBorderSide.Bottom
        Public Property BorderDashStyle As DashStyle
        Public Property GradientAngle As Integer
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType

        Public Sub New()
            For Each c In {BackColor1, BackColor2, BorderColor, ForeColor}
                AddHandler c.Changed, Sub(s, e) RaiseEvent Changed(Me, EventArgs.Empty)
            Next
        End Sub
    End Class

    Public Class BackgroundColorBlend
        Public Property Color As Color
        Public Property Position As Single
        Public Sub New()
        End Sub
        Public Sub New(color As Color, position As Single)
            Me.Color = color : Me.Position = position
        End Sub
    End Class

    Public Class BackgroundColorBlendCollection
        Inherits List(Of BackgroundColorBlend)
    End Class

    Public Class RoundRectangleShapeDescriptor
        Public Property TopLeft As Integer
        Public Property TopRight As Integer
        Public Property BottomLeft As Integer
        Public Property BottomRight As Integer
        Public Sub New(cornerSize As Integer)
            Me.New(cornerSize, cornerSize, cornerSize, cornerSize)
        End Sub
        Public Sub New(topLeft As Integer, topRight As Integer, bottomLeft As Integer, bottomRight As Integer)
            Me.TopLeft = topLeft : Me.TopRight = topRight : Me.BottomLeft = bottomLeft : Me.BottomRight = bottomRight
        End Sub
    End Class

    ''' <summary>Event data of CheckBoxItem.CheckedChanged.</summary>
    Public Class CheckBoxChangeEventArgs
        Inherits EventArgs
        Public ReadOnly Property NewChecked As CheckBoxItem
        Public ReadOnly Property OldChecked As CheckBoxItem
        Public ReadOnly Property EventSource As eEventSource
        Public Sub New(oldChecked As CheckBoxItem, newChecked As CheckBoxItem, source As eEventSource)
            Me.OldChecked = oldChecked : Me.NewChecked = newChecked : EventSource = source
        End Sub
    End Class

    Public Enum eEventSource
        Code
        Mouse
    End Enum

End Namespace

Namespace DevComponents.Editors
    ''' <summary>An entry of a combo box; shows its Text.</summary>
    Public Class ComboItem
        Public Property Text As String = ""
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
End Namespace
