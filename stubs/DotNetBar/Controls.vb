' Stand-in for the DevComponents DotNetBar UI library, written from the program's callers.
' Stand-alone controls: check box, grid, slider, colour picker button, super tooltips.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A CheckBox whose TextColor is its ForeColor.</summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    ''' <summary>A slider from Minimum to Maximum in Step steps, with its Text in a label beside it.</summary>
    Public Class Slider
        Inherits Control

        Public Event ValueChanged As EventHandler

        Private ReadOnly _label As New Label With {.TextAlign = ContentAlignment.MiddleLeft, .UseMnemonic = False}
        Private ReadOnly _track As New TrackBar With {.AutoSize = False, .TickStyle = TickStyle.None, .Minimum = 0, .Maximum = 100}
        Private _value, _min As Integer
        Private _max As Integer = 100
        Private _step As Integer = 1
        Private _labelWidth As Integer = 38
        Private _orientation As eOrientation
        Private _syncing As Boolean

        Public Sub New()
            Controls.Add(_track)
            Controls.Add(_label)
            AddHandler _track.ValueChanged, AddressOf TrackValueChanged
            AddHandler _label.Click, Sub(s, e) OnClick(e)
        End Sub

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                value = Math.Max(_min, Math.Min(_max, value))
                If value = _value Then Return
                _value = value
                SyncTrack()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value
                If _max < _min Then _max = _min
                SyncTrack()
                If _value < _min Then Me.Value = _min
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value
                If _min > _max Then _min = _max
                SyncTrack()
                If _value > _max Then Me.Value = _max
            End Set
        End Property

        Public Property [Step] As Integer
            Get
                Return _step
            End Get
            Set(value As Integer)
                _step = Math.Max(1, value) : SyncTrack()
            End Set
        End Property

        Public Property LabelWidth As Integer
            Get
                Return _labelWidth
            End Get
            Set(value As Integer)
                _labelWidth = value : PerformLayout()
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return _label.ForeColor
            End Get
            Set(value As Color)
                _label.ForeColor = value
            End Set
        End Property

        ''' <summary>Vertical for a SliderItem whose SliderOrientation is Vertical.</summary>
        Friend Property Orientation As eOrientation
            Get
                Return _orientation
            End Get
            Set(value As eOrientation)
                _orientation = value
                _track.Orientation = If(value = eOrientation.Vertical, Windows.Forms.Orientation.Vertical, Windows.Forms.Orientation.Horizontal)
                PerformLayout()
            End Set
        End Property

        Private Sub SyncTrack()
            _syncing = True
            Try
                _track.Minimum = _min : _track.Maximum = _max
                _track.SmallChange = _step : _track.LargeChange = _step : _track.TickFrequency = _step
                _track.Value = Math.Max(_min, Math.Min(_max, _value))
            Finally
                _syncing = False
            End Try
        End Sub

        ''' <summary>A person moved the slider: keep the value on a step.</summary>
        Private Sub TrackValueChanged(sender As Object, e As EventArgs)
            If _syncing Then Return
            Dim v = _min + CInt(Math.Round((_track.Value - _min) / _step)) * _step
            v = Math.Max(_min, Math.Min(_max, v))
            If v <> _track.Value Then
                _syncing = True : _track.Value = v : _syncing = False
            End If
            Value = v
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            _label.Text = Text
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If _orientation = eOrientation.Vertical Then
                _label.Bounds = New Rectangle(0, 0, Width, 18)
                _track.Bounds = New Rectangle(0, 18, Width, Math.Max(0, Height - 18))
            Else
                Dim lw = Math.Min(_labelWidth, Width)
                _label.Bounds = New Rectangle(0, 0, lw, Height)
                _track.Bounds = New Rectangle(lw, 0, Width - lw, Height)
            End If
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar

    ''' <summary>A button that lets the person choose a colour (a ColorDialog); shows the colour in
    ''' SelectedColorImageRectangle over its image.</summary>
    Public Class ColorPickerButton
        Inherits Button

        Public Event SelectedColorChanged As EventHandler
        Private _color As Color = Color.Empty
        Private _tooltip As String = ""

        Public Property SelectedColor As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If value = _color Then Return
                _color = value
                Invalidate()
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedColorImageRectangle As Rectangle
        Public Property ColorTable As eButtonColor

        Public Property Tooltip As String
            Get
                Return _tooltip
            End Get
            Set(value As String)
                _tooltip = If(value, "")
                BaseItem.Tips.SetToolTip(Me, _tooltip)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ' Every click opens the standard Windows colour dialog here, whereas DotNetBar's
            ' ColorPickerButton drops down its own colour palette.
            Using dlg As New ColorDialog With {.Color = If(_color.IsEmpty, Color.Black, _color), .FullOpen = True}
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then SelectedColor = dlg.Color
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = SelectedColorImageRectangle
            If _color.IsEmpty OrElse r.Width <= 0 OrElse r.Height <= 0 Then Return
            If Image IsNot Nothing Then r.Offset((Width - Image.Width) \ 2, (Height - Image.Height) \ 2)
            Using br As New SolidBrush(_color)
                e.Graphics.FillRectangle(br, r)
            End Using
        End Sub
    End Class

    ''' <summary>Shows the header of a SuperTooltipInfo as a control's tooltip.</summary>
    Public Class SuperTooltip
        Inherits Component

        Private ReadOnly _tip As New ToolTip()

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetSuperTooltip(component As Object, info As SuperTooltipInfo)
            Dim c = TryCast(component, Control)
            ' Only the header and body become one plain ToolTip string here; DotNetBar draws a
            ' styled popup that also shows the footer, the images and the tooltip colour.
            If c IsNot Nothing Then _tip.SetToolTip(c, If(info Is Nothing, Nothing, info.ToString()))
        End Sub

        Public Property ShowTooltipImmediately As Boolean
            Get
                Return _tip.InitialDelay <= 50
            End Get
            Set(value As Boolean)
                _tip.InitialDelay = If(value, 50, 500)
            End Set
        End Property
        ' Looks only.
        Public Property TooltipDuration As Integer
        Public Property DelayTooltipHideDuration As Integer
        Public Property CheckOnScreenPosition As Boolean = True
        Public Property CheckTooltipPosition As Boolean = True
        Public Property DefaultFont As Font

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SuperTooltipInfo
        Public Property HeaderText As String
        Public Property FooterText As String
        Public Property BodyText As String
        Public Property BodyImage As Image
        Public Property FooterImage As Image
        Public Property Color As eTooltipColor
        Public Property HeaderVisible As Boolean = True
        Public Property FooterVisible As Boolean = True
        Public Property CustomSize As Size

        Public Sub New()
        End Sub
        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image,
                       footerImage As Image, color As eTooltipColor)
            Me.HeaderText = headerText : Me.FooterText = footerText : Me.BodyText = bodyText
            Me.BodyImage = bodyImage : Me.FooterImage = footerImage : Me.Color = color
        End Sub
        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image,
                       footerImage As Image, color As eTooltipColor, headerVisible As Boolean, footerVisible As Boolean,
                       customSize As Size)
            Me.New(headerText, footerText, bodyText, bodyImage, footerImage, color)
            Me.HeaderVisible = headerVisible : Me.FooterVisible = footerVisible : Me.CustomSize = customSize
        End Sub

        ''' <summary>The header, then the body if any.</summary>
        Public Overrides Function ToString() As String
            Return If(String.IsNullOrEmpty(BodyText), HeaderText, HeaderText & vbCrLf & BodyText)
        End Function
    End Class

End Namespace
