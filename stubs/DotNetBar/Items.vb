' Stand-in for the DevComponents DotNetBar UI library, written from the program's callers.
' Items: the buttons, check boxes, labels, sliders and containers that ribbons and bars show.
' Each item is shown by a plain WinForms control (its "view"), made when a bar or ribbon takes it;
' in drop-downs it is shown by a ToolStrip item.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    ''' <summary>The items of a bar, a ribbon or a parent item.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Friend ReadOnly OwnerItem As BaseItem
        Friend ReadOnly OwnerControl As Control
        Private _adding As Boolean

        Friend Sub New(ownerItem As BaseItem)
            Me.OwnerItem = ownerItem
        End Sub
        Friend Sub New(ownerControl As Control)
            Me.OwnerControl = ownerControl
        End Sub

        Public Sub AddRange(items As BaseItem())
            _adding = True
            Try
                For Each it In items
                    Add(it)
                Next
            Finally
                _adding = False
            End Try
            Changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Collection = Me
            Changed()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As BaseItem)
            Me(index).Collection = Nothing
            MyBase.SetItem(index, item)
            item.Collection = Me
            Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Collection = Nothing
            MyBase.RemoveItem(index)
            Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each it In Me
                it.Collection = Nothing
            Next
            MyBase.ClearItems()
            Changed()
        End Sub

        ''' <summary>Tells whoever shows these items that they changed.</summary>
        Friend Sub Changed()
            If _adding Then Return
            Dim host = TryCast(If(OwnerItem IsNot Nothing, OwnerItem.View, OwnerControl), IItemHost)
            If host IsNot Nothing Then host.ItemsChanged()
        End Sub
    End Class

    ''' <summary>A control that shows items as child controls (RibbonBar, RibbonControl, ItemContainer's panel).</summary>
    Friend Interface IItemHost
        Sub ItemsChanged()
    End Interface

    ''' <summary>Base of all items.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class BaseItem
        Inherits Component

        Public Event Click As EventHandler
        Public Event TextChanged As EventHandler

        Friend Shared ReadOnly Tips As New ToolTip()

        Private _text As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Private _tooltip As String = ""
        Private _updating As Boolean
        ''' <summary>The control showing this item in a bar or ribbon; made on demand.</summary>
        Friend View As Control
        ''' <summary>The collection holding this item.</summary>
        Friend Collection As SubItemsCollection

        Public Sub New()
            SubItems = New SubItemsCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public ReadOnly Property SubItems As SubItemsCollection
        Public ReadOnly Property Shortcuts As New List(Of eShortcut)

        Public Overridable Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                If value Is Nothing Then value = ""
                If value = _text Then Return
                _text = value
                Refresh()
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Refresh()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                Refresh()
                If View IsNot Nothing Then RequestLayout(View)
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return _tooltip
            End Get
            Set(value As String)
                _tooltip = If(value, "") : Refresh()
            End Set
        End Property

        ' Looks only.
        Public Property BeginGroup As Boolean
        Public Property CanCustomize As Boolean = True
        Public Property GlobalItem As Boolean = True
        Public Property Stretch As Boolean

        ''' <summary>Does what a person's click on the item does; nothing when the item, or the bar
        ''' showing it, is disabled.</summary>
        Public Sub RaiseClick()
            If Not _enabled Then Return
            If View IsNot Nothing AndAlso OwnsView AndAlso View.Parent IsNot Nothing AndAlso Not View.Parent.Enabled Then Return
            OnClick()
        End Sub

        Protected Overridable Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnTextChanged(e As EventArgs)
            RaiseEvent TextChanged(Me, e)
        End Sub

        ' ---- showing ----

        Friend Function GetView() As Control
            If View Is Nothing Then
                View = CreateView()
                If View IsNot Nothing Then
                    AddHandler View.FontChanged, Sub(s, e) Refresh()
                    AddHandler View.ParentChanged, Sub(s, e) Refresh()
                    Refresh()
                End If
            End If
            Return View
        End Function

        Friend Overridable Function CreateView() As Control
            Return Nothing
        End Function

        ''' <summary>False when the view is the program's own control (ControlContainerItem).</summary>
        Friend Overridable ReadOnly Property OwnsView As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>Shows the item's current state in its view.</summary>
        Friend Sub Refresh()
            If View Is Nothing OrElse _updating Then Return
            _updating = True
            Try
                Dim before = View.Size
                If OwnsView Then
                    View.Enabled = _enabled
                    View.Visible = _visible
                    Tips.SetToolTip(View, _tooltip)
                End If
                UpdateView()
                If View.Size <> before Then RequestLayout(View)
            Finally
                _updating = False
            End Try
        End Sub

        ''' <summary>Copies the item's state (text, image, checked ...) to its view and sizes it.</summary>
        Friend Overridable Sub UpdateView()
        End Sub

        ''' <summary>Drops the view so that the bar makes a new one (when its kind or control changes).</summary>
        Friend Sub RecreateView()
            Dim old = View
            View = Nothing
            If Collection IsNot Nothing Then Collection.Changed()
            If old IsNot Nothing AndAlso OwnsView AndAlso old.Parent Is Nothing Then old.Dispose()
        End Sub

        ''' <summary>Adds what shows this item in a drop-down menu.</summary>
        Friend Overridable Sub AddToMenu(target As ToolStripItemCollection)
            Dim mi As New ToolStripMenuItem(Text)
            mi.Enabled = Enabled
            mi.ToolTipText = Tooltip
            AddHandler mi.Click, Sub(s, e) RaiseClick()
            target.Add(mi)
        End Sub

        ''' <summary>Lays out again every item host holding the control.</summary>
        Friend Shared Sub RequestLayout(c As Control)
            Dim p = c.Parent
            While p IsNot Nothing AndAlso TypeOf p Is IItemHost
                p.PerformLayout()
                p = p.Parent
            End While
        End Sub

        ''' <summary>Size of one line of text; tight leaves out the padding around it.</summary>
        Friend Shared Function MeasureText(text As String, font As Font, Optional tight As Boolean = False) As Size
            If String.IsNullOrEmpty(text) Then Return Size.Empty
            Dim flags = TextFormatFlags.SingleLine Or If(tight, TextFormatFlags.NoPadding, TextFormatFlags.Default)
            Return TextRenderer.MeasureText(text, font, New Size(Integer.MaxValue, Integer.MaxValue), flags)
        End Function
    End Class

    ' ---------------------------------------------------------------- buttons

    Public Class ButtonItem
        Inherits BaseItem

        Private _image As Image
        Private _scaled As Image
        Private _checked As Boolean
        Private _dropDown As ContextMenuStrip
        Private _expanded As Boolean

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : _scaled = Nothing : Refresh()
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value : Refresh()
            End Set
        End Property

        Private _style As eButtonStyle
        Private _imagePosition As eImagePosition
        Private _foreColor As Color = Color.Empty
        Private _fontBold As Boolean

        Public Property ButtonStyle As eButtonStyle
            Get
                Return _style
            End Get
            Set(value As eButtonStyle)
                _style = value : Refresh()
            End Set
        End Property
        Public Property ImagePosition As eImagePosition
            Get
                Return _imagePosition
            End Get
            Set(value As eImagePosition)
                _imagePosition = value : Refresh()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : Refresh()
            End Set
        End Property
        Public Property FontBold As Boolean
            Get
                Return _fontBold
            End Get
            Set(value As Boolean)
                _fontBold = value : Refresh()
            End Set
        End Property
        Public Property FixedSize As Size
        Public Property ImageFixedSize As Size
        Public Property Icon As Icon
        Public Property PopupFont As Font
        ' Looks only.
        Public Property HoverImage As Image
        Public Property PressedImage As Image
        Public Property ColorTable As eButtonColor
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property SubItemsExpandWidth As Integer
        Public Property HotForeColor As Color
        Public Property HotFontBold As Boolean
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property AutoExpandOnClick As Boolean
        Public Property ShowSubItems As Boolean = True
        ''' <summary>
        ''' SplitButton changes nothing here, because the view stays one plain button; DotNetBar
        ''' gives a split button a separate arrow part that opens the sub-items.
        ''' </summary>
        Public Property SplitButton As Boolean
        Public Property PopupSide As ePopupSide
        Public Property PopupAnimation As ePopupAnimation
        Public Property PulseSpeed As Integer
        Public Property Shape As RoundRectangleShapeDescriptor

        ''' <summary>True while the drop-down of the SubItems is open.</summary>
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                If value Then
                    ShowDropDown()
                ElseIf _dropDown IsNot Nothing Then
                    _dropDown.Close()
                End If
            End Set
        End Property

        Friend Function HasVisibleSubItems() As Boolean
            For Each it In SubItems
                If it.Visible Then Return True
            Next
            Return False
        End Function

        Protected Overrides Sub OnClick()
            If HasVisibleSubItems() Then Expanded = Not Expanded
            MyBase.OnClick()
        End Sub

        Private Sub ShowDropDown()
            If _dropDown Is Nothing Then
                _dropDown = New ContextMenuStrip()
                AddHandler _dropDown.Closed, Sub(s, e) _expanded = False
            End If
            _dropDown.SuspendLayout()
            _dropDown.Items.Clear()
            For Each it In SubItems
                If it.Visible Then it.AddToMenu(_dropDown.Items)
            Next
            If PopupFont IsNot Nothing Then _dropDown.Font = PopupFont
            _dropDown.ResumeLayout()
            _expanded = True
            If View IsNot Nothing AndAlso View.IsHandleCreated AndAlso View.Visible Then
                _dropDown.Show(View, New Point(0, View.Height))
            Else
                _dropDown.Show(Cursor.Position)
            End If
        End Sub

        Friend Overrides Function CreateView() As Control
            Return New ItemButton(Me)
        End Function

        ''' <summary>The image as shown in a bar: its ImageFixedSize, or at most 32 pixels high.</summary>
        Friend Function ShownImage() As Image
            Dim img = _image
            If img Is Nothing AndAlso Icon IsNot Nothing Then img = Icon.ToBitmap()
            If img Is Nothing Then Return Nothing
            Dim sz = img.Size
            If ImageFixedSize.Width > 0 AndAlso ImageFixedSize.Height > 0 Then
                sz = ImageFixedSize
            ElseIf sz.Height > 32 Then
                sz = New Size(Math.Max(1, sz.Width * 32 \ sz.Height), 32)
            End If
            If sz = img.Size Then Return img
            If _scaled Is Nothing OrElse _scaled.Size <> sz Then _scaled = New Bitmap(img, sz)
            Return _scaled
        End Function

        Friend Overrides Sub UpdateView()
            Dim b = DirectCast(View, Button)
            Dim img = If(ButtonStyle = eButtonStyle.TextOnlyAlways, Nothing, ShownImage())
            Dim showText = Text <> "" AndAlso (img Is Nothing OrElse ButtonStyle <> eButtonStyle.Default)
            b.Text = If(showText, Text, "")
            b.Image = img
            b.ForeColor = If(ForeColor.IsEmpty, SystemColors.ControlText, ForeColor)
            If FontBold <> b.Font.Bold Then
                b.Font = If(FontBold, New Font(b.Font, FontStyle.Bold), Nothing)
            End If
            b.BackColor = If(_checked, Color.FromArgb(255, 213, 140), Color.Empty)
            Select Case ImagePosition
                Case eImagePosition.Top : b.TextImageRelation = TextImageRelation.ImageAboveText
                Case eImagePosition.Bottom : b.TextImageRelation = TextImageRelation.TextAboveImage
                Case eImagePosition.Right : b.TextImageRelation = TextImageRelation.TextBeforeImage
                Case Else : b.TextImageRelation = TextImageRelation.ImageBeforeText
            End Select
            Dim t = MeasureText(b.Text, b.Font, True)
            Dim i = If(img Is Nothing, Size.Empty, img.Size)
            Dim w, h As Integer
            If img IsNot Nothing AndAlso b.Text <> "" Then
                If ImagePosition = eImagePosition.Top OrElse ImagePosition = eImagePosition.Bottom Then
                    w = Math.Max(i.Width, t.Width) + 14 : h = i.Height + t.Height + 6
                Else
                    w = i.Width + t.Width + 18 : h = Math.Max(i.Height, t.Height) + 6
                End If
            ElseIf img IsNot Nothing Then
                w = i.Width + 8 : h = i.Height + 6
            Else
                w = t.Width + 14 : h = t.Height + 6
            End If
            b.TextAlign = If(HasVisibleSubItems(), ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)
            If HasVisibleSubItems() Then w += 10
            w = Math.Max(w, Math.Max(FixedSize.Width, 20))
            h = Math.Max(h, Math.Max(FixedSize.Height, 20))
            b.Size = New Size(w, h)
            b.Invalidate()
        End Sub

        Friend Overrides Sub AddToMenu(target As ToolStripItemCollection)
            If BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
            Dim mi As New ToolStripMenuItem(Text, If(_image, If(Icon IsNot Nothing, Icon.ToBitmap(), Nothing)))
            mi.Enabled = Enabled
            mi.Checked = _checked
            mi.ToolTipText = Tooltip
            If Not ForeColor.IsEmpty Then mi.ForeColor = ForeColor
            If FontBold Then mi.Font = New Font(mi.Font, FontStyle.Bold)
            If HasVisibleSubItems() Then
                For Each it In SubItems
                    If it.Visible Then it.AddToMenu(mi.DropDownItems)
                Next
            Else
                AddHandler mi.Click, Sub(s, e) RaiseClick()
            End If
            target.Add(mi)
        End Sub
    End Class

    ''' <summary>The control showing a ButtonItem.</summary>
    Friend Class ItemButton
        Inherits Button
        Private ReadOnly _item As ButtonItem

        Public Sub New(item As ButtonItem)
            _item = item
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderColor = Color.FromArgb(176, 190, 210)
            FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 231, 162)
            Padding = New Padding(0)
            TabStop = False
            UseMnemonic = True
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            _item.RaiseClick()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _item.HasVisibleSubItems() Then
                Dim x = Width - 10, y = Height \ 2 - 1
                Using br As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                    e.Graphics.FillPolygon(br, {New Point(x, y), New Point(x + 6, y), New Point(x + 3, y + 4)})
                End Using
            End If
        End Sub
    End Class

    ''' <summary>The application (start) button of a ribbon: a button that opens its SubItems as a menu.</summary>
    Public Class Office2007StartButton
        Inherits ButtonItem
    End Class

    ''' <summary>A tab of a RibbonControl; clicking it shows its Panel.</summary>
    Public Class RibbonTabItem
        Inherits ButtonItem

        Private _panel As RibbonPanel
        Private _selected As Boolean

        Public Shadows Property ColorTable As eRibbonTabColor

        Public Property Panel As RibbonPanel
            Get
                Return _panel
            End Get
            Set(value As RibbonPanel)
                _panel = value
                If Ribbon IsNot Nothing Then Ribbon.ShowSelectedPanel()
            End Set
        End Property

        ''' <summary>True for the tab whose panel is shown.</summary>
        Public Shadows Property Checked As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                If value = _selected Then Return
                _selected = value
                If value AndAlso Ribbon IsNot Nothing Then
                    For Each it In Ribbon.Items
                        Dim tab = TryCast(it, RibbonTabItem)
                        If tab IsNot Nothing AndAlso tab IsNot Me Then tab._selected = False : tab.Refresh()
                    Next
                    Ribbon.ShowSelectedPanel()
                End If
                Refresh()
            End Set
        End Property

        ''' <summary>Width the tab wants; the ribbon narrows tabs when the row is too short.</summary>
        Friend NaturalWidth As Integer

        Friend ReadOnly Property Ribbon As RibbonControl
            Get
                Return If(Collection Is Nothing, Nothing, TryCast(Collection.OwnerControl, RibbonControl))
            End Get
        End Property

        Protected Overrides Sub OnClick()
            Checked = True
            MyBase.OnClick()
            If Ribbon IsNot Nothing Then Ribbon.RaiseRibbonClick()
        End Sub

        Friend Overrides Function CreateView() As Control
            Dim l As New TabHeader With {.TextAlign = ContentAlignment.MiddleCenter, .UseMnemonic = True, .AutoEllipsis = True}
            AddHandler l.Click, Sub(s, e) RaiseClick()
            Return l
        End Function

        Friend Overrides Sub UpdateView()
            Dim l = DirectCast(View, TabHeader)
            l.Text = Text
            If FontBold <> l.Font.Bold Then l.Font = If(FontBold, New Font(l.Font, FontStyle.Bold), Nothing)
            l.BackColor = If(_selected, Color.White, Color.Transparent)
            l.Selected = _selected
            l.Invalidate()
            Dim t = MeasureText(Text, l.Font, True)
            NaturalWidth = t.Width + 12
            l.Size = New Size(NaturalWidth, 23)
        End Sub
    End Class

    ''' <summary>The control showing a RibbonTabItem; the selected tab gets a frame.</summary>
    Friend Class TabHeader
        Inherits Label
        Friend Selected As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Selected Then
                Using p As New Pen(Color.FromArgb(120, 132, 150))
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>The "customize quick access toolbar" item; shows nothing here.</summary>
    Public Class QatCustomizeItem
        Inherits BaseItem
        Friend Overrides Sub AddToMenu(target As ToolStripItemCollection)
        End Sub
    End Class

    ''' <summary>A button that lets the person choose a colour.</summary>
    Public Class ColorPickerDropDown
        Inherits ButtonItem

        Public Event SelectedColorChanged As EventHandler
        Private _color As Color = Color.Empty

        Public Property SelectedColor As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If value = _color Then Return
                _color = value
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick()
            MyBase.OnClick()
            ' The standard colour dialog opens after the usual ButtonItem click handling, whereas
            ' DotNetBar's ColorPickerDropDown pops up its own colour palette.
            Using dlg As New ColorDialog With {.Color = If(_color.IsEmpty, Color.Black, _color), .FullOpen = True}
                If dlg.ShowDialog() = DialogResult.OK Then SelectedColor = dlg.Color
            End Using
        End Sub
    End Class

    ' ---------------------------------------------------------------- check boxes, labels

    ''' <summary>A check box, or a radio button when CheckBoxStyle is RadioButton.</summary>
    Public Class CheckBoxItem
        Inherits BaseItem

        Public Event CheckedChanged As CheckBoxChangeEventHandler
        Private _state As CheckState = CheckState.Unchecked
        Private _style As eCheckBoxStyle
        Private _textColor As Color = Color.Empty

        Public Property Checked As Boolean
            Get
                Return _state <> CheckState.Unchecked
            End Get
            Set(value As Boolean)
                SetState(If(value, CheckState.Checked, CheckState.Unchecked), eEventSource.Code)
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return _state
            End Get
            Set(value As CheckState)
                SetState(value, eEventSource.Code)
            End Set
        End Property

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return _style
            End Get
            Set(value As eCheckBoxStyle)
                If value = _style Then Return
                _style = value
                RecreateView()
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return _textColor
            End Get
            Set(value As Color)
                _textColor = value : Refresh()
            End Set
        End Property

        Private Sub SetState(value As CheckState, source As eEventSource)
            If value = _state Then Return
            Dim wasChecked = Checked
            _state = value
            If Checked AndAlso _style = eCheckBoxStyle.RadioButton AndAlso Collection IsNot Nothing Then
                For Each it In Collection.ToArray()
                    Dim other = TryCast(it, CheckBoxItem)
                    If other IsNot Nothing AndAlso other IsNot Me AndAlso other._style = eCheckBoxStyle.RadioButton Then
                        other.SetState(CheckState.Unchecked, source)
                    End If
                Next
            End If
            Refresh()
            RaiseEvent CheckedChanged(Me, New CheckBoxChangeEventArgs(If(wasChecked, Me, Nothing), If(Checked, Me, Nothing), source))
        End Sub

        ''' <summary>A click checks a radio item, toggles a check box, then raises CheckedChanged and Click.</summary>
        Protected Overrides Sub OnClick()
            If _style = eCheckBoxStyle.RadioButton Then
                SetState(CheckState.Checked, eEventSource.Mouse)
            Else
                SetState(If(Checked, CheckState.Unchecked, CheckState.Checked), eEventSource.Mouse)
            End If
            MyBase.OnClick()
        End Sub

        Friend Overrides Function CreateView() As Control
            Dim c As ButtonBase
            If _style = eCheckBoxStyle.RadioButton Then
                c = New RadioButton With {.AutoCheck = False}
            Else
                c = New CheckBox With {.AutoCheck = False}
            End If
            c.TabStop = False
            AddHandler c.Click, Sub(s, e) RaiseClick()
            Return c
        End Function

        Friend Overrides Sub UpdateView()
            Dim c = DirectCast(View, ButtonBase)
            c.Text = Text
            c.ForeColor = If(_textColor.IsEmpty, SystemColors.ControlText, _textColor)
            If TypeOf c Is RadioButton Then
                DirectCast(c, RadioButton).Checked = Checked
            Else
                DirectCast(c, CheckBox).CheckState = _state
            End If
            Dim t = MeasureText(Text, c.Font, True)
            c.Size = New Size(t.Width + 25, Math.Max(t.Height + 2, 17))
        End Sub

        Friend Overrides Sub AddToMenu(target As ToolStripItemCollection)
            Dim mi As New ToolStripMenuItem(Text) With {.Checked = Checked, .Enabled = Enabled, .ToolTipText = Tooltip}
            If Not _textColor.IsEmpty Then mi.ForeColor = _textColor
            AddHandler mi.Click, Sub(s, e) RaiseClick()
            target.Add(mi)
        End Sub
    End Class

    Public Delegate Sub CheckBoxChangeEventHandler(sender As Object, e As CheckBoxChangeEventArgs)

    ''' <summary>Text (and optionally an image) in a bar or menu.</summary>
    Public Class LabelItem
        Inherits BaseItem

        Private _foreColor As Color = Color.Empty
        Private _font As Font
        Private _width As Integer
        Private _image As Image

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : Refresh()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : Refresh()
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Refresh()
            End Set
        End Property
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : Refresh()
            End Set
        End Property
        Public Property TextAlignment As StringAlignment
        Public Property Cursor As Cursor
        ' Looks only.
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer
        Public Property SingleLineColor As Color

        Friend Overrides Function CreateView() As Control
            Dim l As New Label With {.UseMnemonic = False, .BackColor = Color.Transparent}
            AddHandler l.Click, Sub(s, e) RaiseClick()
            Return l
        End Function

        Friend Overrides Sub UpdateView()
            Dim l = DirectCast(View, Label)
            l.Text = Text
            l.Image = _image
            l.ImageAlign = ContentAlignment.MiddleLeft
            l.Font = _font
            l.Cursor = Cursor
            l.ForeColor = If(_foreColor.IsEmpty, SystemColors.ControlText, _foreColor)
            Select Case TextAlignment
                Case StringAlignment.Center : l.TextAlign = ContentAlignment.MiddleCenter
                Case StringAlignment.Far : l.TextAlign = ContentAlignment.MiddleRight
                Case Else : l.TextAlign = ContentAlignment.MiddleLeft
            End Select
            Dim t = MeasureText(Text, l.Font, True)
            Dim w = t.Width + 6 + If(_image Is Nothing, 0, _image.Width + 2)
            Dim h = Math.Max(t.Height + 2, If(_image Is Nothing, 0, _image.Height))
            l.Size = New Size(If(_width > 0, _width, w), Math.Max(h, 15))
        End Sub

        Friend Overrides Sub AddToMenu(target As ToolStripItemCollection)
            Dim l As New ToolStripLabel(Text, _image) With {.Enabled = Enabled, .ToolTipText = Tooltip}
            If Not _foreColor.IsEmpty Then l.ForeColor = _foreColor
            If _font IsNot Nothing Then l.Font = _font
            AddHandler l.Click, Sub(s, e) RaiseClick()
            target.Add(l)
        End Sub
    End Class

    ' ---------------------------------------------------------------- control-based items

    ''' <summary>Shows a slider (Controls.Slider) in a bar or drop-down.</summary>
    Public Class SliderItem
        Inherits BaseItem

        Public Event ValueChanged As EventHandler
        Private _value As Integer
        Private _min As Integer
        Private _max As Integer = 100
        Private _textColor As Color = Color.Empty
        Private _host As ToolStripControlHost
        Private _pushing As Boolean

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                value = Math.Max(_min, Math.Min(_max, value))
                If value = _value Then Return
                _value = value
                Refresh()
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
                If _value < _min Then Me.Value = _min
                Refresh()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value
                If _min > _max Then _min = _max
                If _value > _max Then Me.Value = _max
                Refresh()
            End Set
        End Property
        Private _step As Integer = 1
        Private _labelWidth As Integer = 38
        Private _orientation As eOrientation

        Public Property [Step] As Integer
            Get
                Return _step
            End Get
            Set(value As Integer)
                _step = value : Refresh()
            End Set
        End Property
        Public Property LabelWidth As Integer
            Get
                Return _labelWidth
            End Get
            Set(value As Integer)
                _labelWidth = value : Refresh()
            End Set
        End Property
        Public Property SliderOrientation As eOrientation
            Get
                Return _orientation
            End Get
            Set(value As eOrientation)
                _orientation = value : Refresh()
            End Set
        End Property
        Public Property TextColor As Color
            Get
                Return _textColor
            End Get
            Set(value As Color)
                _textColor = value : Refresh()
            End Set
        End Property

        Friend Overrides Function CreateView() As Control
            Dim s As New Controls.Slider()
            AddHandler s.ValueChanged, Sub(o, e) If Not _pushing Then Value = s.Value
            Return s
        End Function

        Friend Overrides Sub UpdateView()
            Dim s = DirectCast(View, Controls.Slider)
            _pushing = True
            Try
                PushToView(s)
            Finally
                _pushing = False
            End Try
        End Sub

        Private Sub PushToView(s As Controls.Slider)
            s.Orientation = SliderOrientation
            s.Minimum = _min : s.Maximum = _max : s.Step = [Step]
            s.Value = _value
            s.Text = Text
            s.LabelWidth = LabelWidth
            s.TextColor = _textColor
            s.Size = If(SliderOrientation = eOrientation.Vertical, New Size(Math.Max(LabelWidth, 45), 130), New Size(LabelWidth + 110, 24))
        End Sub

        Friend Overrides Sub AddToMenu(target As ToolStripItemCollection)
            If _host Is Nothing Then _host = New ToolStripControlHost(GetView())
            target.Add(_host)
        End Sub
    End Class

    ''' <summary>Shows any control (its Control property) as an item.</summary>
    Public Class ControlContainerItem
        Inherits BaseItem

        Private _control As Control
        Private _host As ToolStripControlHost

        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                _host = Nothing
                RecreateView()
            End Set
        End Property
        Public Property AllowItemResize As Boolean = True
        Public Property MenuVisibility As eMenuVisibility

        Friend Overrides Function CreateView() As Control
            Return _control
        End Function

        Friend Overrides ReadOnly Property OwnsView As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overrides Sub AddToMenu(target As ToolStripItemCollection)
            If _control Is Nothing Then Return
            If _host Is Nothing Then _host = New ToolStripControlHost(GetView())
            target.Add(_host)
        End Sub
    End Class

    ' ---------------------------------------------------------------- containers

    ''' <summary>Groups items in a row or a column; unfolded into its items in menus.</summary>
    Public Class ItemContainer
        Inherits BaseItem

        Private _orientation As eOrientation

        Public Property LayoutOrientation As eOrientation
            Get
                Return _orientation
            End Get
            Set(value As eOrientation)
                _orientation = value
                If View IsNot Nothing Then View.PerformLayout()
                Refresh()
            End Set
        End Property
        Public Property ItemSpacing As Integer = 1
        Public Property MinimumSize As Size
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
        Public ReadOnly Property BackgroundStyle As New ElementStyle()

        Friend Overrides Function CreateView() As Control
            Return New ItemPanel(Me)
        End Function

        Friend Overrides Sub UpdateView()
            View.Size = DirectCast(View, ItemPanel).Measure(If(View.Parent Is Nothing, 60, ItemPanel.AvailableHeight(View.Parent)))
        End Sub

        Friend Overrides Sub AddToMenu(target As ToolStripItemCollection)
            If target.Count > 0 AndAlso Not TypeOf target(target.Count - 1) Is ToolStripSeparator Then
                target.Add(New ToolStripSeparator())
            End If
            For Each it In SubItems
                If it.Visible Then it.AddToMenu(target)
            Next
        End Sub
    End Class

    Public Class GalleryContainer
        Inherits ItemContainer
        ' Looks only.
        Public Property EnableGalleryPopup As Boolean = True
        Public Property MultiLine As Boolean = True
        Public Property PopupUsesStandardScrollbars As Boolean = True
        Public Property DefaultSize As Size
    End Class

    ''' <summary>The control showing an ItemContainer: lays out the views of its SubItems.</summary>
    Friend Class ItemPanel
        Inherits Control
        Implements IItemHost

        Private ReadOnly _container As ItemContainer
        Private ReadOnly _owned As New List(Of Control)

        Public Sub New(container As ItemContainer)
            _container = container
        End Sub

        Public Sub ItemsChanged() Implements IItemHost.ItemsChanged
            ItemLayout.SyncViews(Me, _container.SubItems, _owned)
            _container.Refresh()
            BaseItem.RequestLayout(Me)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ItemLayout.SyncViews(Me, _container.SubItems, _owned)
        End Sub

        Friend Function Measure(maxHeight As Integer) As Size
            ItemLayout.SyncViews(Me, _container.SubItems, _owned)
            Dim sz = ItemLayout.Arrange(_container.SubItems, New Rectangle(0, 0, 10000, maxHeight),
                                        _container.LayoutOrientation = eOrientation.Vertical, _container.ItemSpacing, False)
            Return New Size(Math.Max(sz.Width, _container.MinimumSize.Width), Math.Max(sz.Height, _container.MinimumSize.Height))
        End Function

        ''' <summary>The height items may use inside the given host.</summary>
        Friend Shared Function AvailableHeight(host As Control) As Integer
            Dim bar = TryCast(host, RibbonBar)
            If bar IsNot Nothing Then Return bar.ItemArea.Height
            Return Math.Max(host.Height, 20)
        End Function

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ItemLayout.Arrange(_container.SubItems, New Rectangle(0, 0, Width, Height),
                               _container.LayoutOrientation = eOrientation.Vertical, _container.ItemSpacing, True)
        End Sub
    End Class

    ''' <summary>Places item views inside hosts.</summary>
    Friend Module ItemLayout

        ''' <summary>Makes the views of the items children of the host; removes views of items it no longer has.</summary>
        Friend Sub SyncViews(host As Control, items As IEnumerable(Of BaseItem), owned As List(Of Control))
            Dim wanted As New List(Of Control)
            For Each it In items
                Dim v = it.GetView()
                If v IsNot Nothing Then wanted.Add(v)
            Next
            For Each c In owned
                If Not wanted.Contains(c) AndAlso c.Parent Is host Then host.Controls.Remove(c)
            Next
            For Each c In wanted
                If c.Parent IsNot host Then host.Controls.Add(c)
            Next
            owned.Clear()
            owned.AddRange(wanted)
        End Sub

        Friend Function MeasureView(c As Control, maxHeight As Integer) As Size
            Dim p = TryCast(c, ItemPanel)
            If p IsNot Nothing Then Return p.Measure(maxHeight)
            Return c.Size
        End Function

        ''' <summary>Puts the views of the visible items in a row (or in columns when vertical) inside area;
        ''' returns the size they take. A row too long for the area wraps when the rows fit its height;
        ''' rows are centred vertically in the area.</summary>
        Friend Function Arrange(items As IEnumerable(Of BaseItem), area As Rectangle, vertical As Boolean,
                                spacing As Integer, place As Boolean) As Size
            Dim views As New List(Of Control), sizes As New List(Of Size)
            For Each it In items
                If it.View Is Nothing OrElse Not it.Visible Then Continue For
                views.Add(it.View)
                sizes.Add(MeasureView(it.View, area.Height))
            Next
            If vertical Then
                Dim x = area.X, y = area.Y, colW = 0, usedW = 0, usedH = 0
                For i = 0 To views.Count - 1
                    Dim sz = sizes(i)
                    If y > area.Y AndAlso y + sz.Height > area.Bottom Then
                        x += colW + spacing + 2 : y = area.Y : colW = 0
                    End If
                    If place Then views(i).Bounds = New Rectangle(x, y, sz.Width, sz.Height)
                    y += sz.Height + spacing
                    colW = Math.Max(colW, sz.Width)
                    usedW = Math.Max(usedW, x + colW - area.X)
                    usedH = Math.Max(usedH, y - spacing - area.Y)
                Next
                Return New Size(usedW, usedH)
            End If
            ' Horizontal: split into rows, wrapping only if all rows fit the height.
            Dim rows = SplitRows(sizes, area.Width, spacing)
            If rows.Count > 1 AndAlso RowsHeight(rows, sizes) > area.Height Then rows = SplitRows(sizes, Integer.MaxValue, spacing)
            Dim total = RowsHeight(rows, sizes), width = 0
            Dim top = area.Y + Math.Max(0, (area.Height - total) \ 2)
            For Each row In rows
                Dim rowH = 0, x = area.X
                For Each i In row
                    rowH = Math.Max(rowH, sizes(i).Height)
                Next
                For Each i In row
                    If place Then views(i).Bounds = New Rectangle(x, top + (rowH - sizes(i).Height) \ 2, sizes(i).Width, sizes(i).Height)
                    x += sizes(i).Width + spacing
                Next
                width = Math.Max(width, x - spacing - area.X)
                top += rowH
            Next
            Return New Size(Math.Max(0, width), total)
        End Function

        Private Function SplitRows(sizes As List(Of Size), maxWidth As Integer, spacing As Integer) As List(Of List(Of Integer))
            Dim rows As New List(Of List(Of Integer)), row As New List(Of Integer), w = 0
            For i = 0 To sizes.Count - 1
                If row.Count > 0 AndAlso CLng(w) + spacing + sizes(i).Width > maxWidth Then
                    rows.Add(row) : row = New List(Of Integer) : w = 0
                End If
                w += If(row.Count > 0, spacing, 0) + sizes(i).Width
                row.Add(i)
            Next
            If row.Count > 0 Then rows.Add(row)
            Return rows
        End Function

        Private Function RowsHeight(rows As List(Of List(Of Integer)), sizes As List(Of Size)) As Integer
            Dim h = 0
            For Each row In rows
                Dim rowH = 0
                For Each i In row
                    rowH = Math.Max(rowH, sizes(i).Height)
                Next
                h += rowH
            Next
            Return h
        End Function
    End Module

End Namespace
