' Stand-in for the DevComponents DotNetBar UI library, written from the program's callers.
' The ribbon: a row of tabs (and start buttons) whose clicks show panels of bars.
Namespace DevComponents.DotNetBar

    ''' <summary>Shows its Items (tabs, start buttons) and QuickToolbarItems in a row at its top;
    ''' the RibbonPanel of the checked tab fills the rest.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements IItemHost

        Friend Const StripHeight As Integer = 25
        Private ReadOnly _owned As New List(Of Control)

        Public Sub New()
            Items = New SubItemsCollection(Me)
            QuickToolbarItems = New SubItemsCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.FromArgb(206, 214, 226)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        Public ReadOnly Property QuickToolbarItems As SubItemsCollection
        ' Looks only.
        Public Property AutoExpand As Boolean = True
        ''' <summary>
        ''' CaptionVisible and KeyTipsFont are only stored: this stub draws no caption and no key
        ''' tips, so the tab row stays StripHeight pixels tall either way, whereas DotNetBar's
        ''' ribbon shows a form caption inside itself when CaptionVisible is set and shows key tips
        ''' in KeyTipsFont.
        ''' </summary>
        Public Property CaptionVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property Office2007ColorTable As Rendering.eOffice2007ColorScheme
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer
        Public Property UseExternalCustomization As Boolean

        ''' <summary>The panels sit below the row of tabs.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(0, StripHeight, ClientSize.Width, Math.Max(0, ClientSize.Height - StripHeight))
            End Get
        End Property

        Private Iterator Function AllItems() As IEnumerable(Of BaseItem)
            For Each it In Items
                Yield it
            Next
            For Each it In QuickToolbarItems
                Yield it
            Next
        End Function

        Public Sub ItemsChanged() Implements IItemHost.ItemsChanged
            ItemLayout.SyncViews(Me, AllItems(), _owned)
            ShowSelectedPanel()
            PerformLayout()
        End Sub

        ''' <summary>Shows the panel of the checked tab and hides the other tabs' panels.</summary>
        Friend Sub ShowSelectedPanel()
            Dim selected As RibbonTabItem = Nothing
            For Each it In Items
                Dim tab = TryCast(it, RibbonTabItem)
                If tab IsNot Nothing AndAlso tab.Checked Then selected = tab : Exit For
            Next
            If selected Is Nothing Then Return
            For Each it In Items
                Dim tab = TryCast(it, RibbonTabItem)
                If tab IsNot Nothing AndAlso tab.Panel IsNot Nothing Then tab.Panel.Visible = tab Is selected
            Next
        End Sub

        Friend Sub RaiseRibbonClick()
            OnClick(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ItemsChanged()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim row = New Rectangle(3, 1, Math.Max(0, Width - 6), StripHeight - 2)
            ' Narrow the tabs (their text ends in "...") when the row is too short for everything.
            Dim tabs As New List(Of RibbonTabItem)
            For Each it In Items
                Dim tab = TryCast(it, RibbonTabItem)
                If tab IsNot Nothing AndAlso tab.Visible AndAlso tab.View IsNot Nothing Then tabs.Add(tab) : tab.View.Width = tab.NaturalWidth
            Next
            Dim qat = ItemLayout.Arrange(QuickToolbarItems, row, False, 2, False)
            Dim excess = ItemLayout.Arrange(Items, row, False, 2, False).Width + If(qat.Width > 0, qat.Width + 12, 0) - row.Width
            If excess > 0 AndAlso tabs.Count > 0 Then
                ' The widest tabs give up width first: find the cap that removes the excess.
                Dim room = 0
                For Each t In tabs
                    room += t.NaturalWidth
                Next
                room -= excess
                Dim cap = 30
                Do While cap < 400
                    Dim total = 0
                    For Each t In tabs
                        total += Math.Min(t.NaturalWidth, cap + 1)
                    Next
                    If total > room Then Exit Do
                    cap += 1
                Loop
                For Each t In tabs
                    t.View.Width = Math.Min(t.NaturalWidth, cap)
                Next
            End If
            Dim used = ItemLayout.Arrange(Items, row, False, 2, True)
            Dim x = Math.Max(row.X + used.Width + 12, row.Right - qat.Width)
            ItemLayout.Arrange(QuickToolbarItems, New Rectangle(x, row.Y, qat.Width, row.Height), False, 2, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(Color.FromArgb(150, 160, 176))
                e.Graphics.DrawLine(p, 0, StripHeight - 1, Width, StripHeight - 1)
            End Using
        End Sub
    End Class

    ''' <summary>The page of a ribbon tab; holds RibbonBars.</summary>
    Public Class RibbonPanel
        Inherits Panel

        Public Sub New()
            BackColor = Color.FromArgb(234, 238, 244)
        End Sub

        Public Property ColorSchemeStyle As eDotNetBarStyle
    End Class

    ''' <summary>A group of items in a ribbon panel with its Text as caption at the bottom.
    ''' Controls added to it directly keep their places.</summary>
    Public Class RibbonBar
        Inherits Control
        Implements IItemHost

        Friend Const TitleHeight As Integer = 15
        Private ReadOnly _owned As New List(Of Control)

        Public Sub New()
            Items = New SubItemsCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            Scaling.ScaleLimits(Me, factor)
            MyBase.ScaleControl(factor, specified)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        ' Looks only.
        Public Property AutoOverflowEnabled As Boolean
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' OnPaint ignores TitleStyle and TitleStyleMouseOver and draws the caption in fixed
        ''' colours, whereas DotNetBar paints the caption with these styles, the second while the
        ''' mouse is over the bar.
        ''' </summary>
        Public ReadOnly Property TitleStyle As New ElementStyle()
        Public ReadOnly Property TitleStyleMouseOver As New ElementStyle()
        Public Property OverflowButtonImage As Image
        Public Property UseNativeDragDrop As Boolean

        ''' <summary>Where the items go: all but the caption.</summary>
        Friend ReadOnly Property ItemArea As Rectangle
            Get
                Return New Rectangle(2, 2, Math.Max(0, Width - 4), Math.Max(0, Height - TitleHeight - 3))
            End Get
        End Property

        Public Sub ItemsChanged() Implements IItemHost.ItemsChanged
            ItemLayout.SyncViews(Me, Items, _owned)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ItemsChanged()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ItemLayout.Arrange(Items, ItemArea, False, 2, True)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim title = New Rectangle(1, Height - TitleHeight - 1, Width - 2, TitleHeight)
            Using br As New SolidBrush(Color.FromArgb(60, 100, 110, 130))
                g.FillRectangle(br, title)
            End Using
            Using p As New Pen(Color.FromArgb(160, 170, 186))
                g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            TextRenderer.DrawText(g, Text, Font, title, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

End Namespace
