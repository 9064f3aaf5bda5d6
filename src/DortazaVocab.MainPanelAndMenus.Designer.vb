Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports System.IO.File
Imports DevComponents.DotNetBar
Imports System.Drawing.Text
Imports System.Media
Imports System.Runtime.CompilerServices
Imports GoogleTranslateAPI.Compact


Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DortazaVocab))
        'ButtonItem128
        Me.ButtonItem128.Name = "ButtonItem128"
        Me.ButtonItem128.Text = " 3 / 3 / 4"
        Me.ButtonItem128.Tooltip = " 3 / 3 / 4"
        'ButtonItem129
        Me.ButtonItem129.HoverImage = CType(resources.GetObject("ButtonItem129.HoverImage"), System.Drawing.Image)
        Me.ButtonItem129.Image = CType(resources.GetObject("ButtonItem129.Image"), System.Drawing.Image)
        Me.ButtonItem129.ImagePaddingHorizontal = 0
        Me.ButtonItem129.ImagePaddingVertical = 0
        Me.ButtonItem129.Name = "ButtonItem129"
        Me.ButtonItem129.Text = " 3 / 3 / 5"
        Me.ButtonItem129.Tooltip = " 3 / 3 / 5"
        'ButtonItem130
        Me.ButtonItem130.HoverImage = CType(resources.GetObject("ButtonItem130.HoverImage"), System.Drawing.Image)
        Me.ButtonItem130.Image = CType(resources.GetObject("ButtonItem130.Image"), System.Drawing.Image)
        Me.ButtonItem130.ImagePaddingHorizontal = 0
        Me.ButtonItem130.ImagePaddingVertical = 0
        Me.ButtonItem130.Name = "ButtonItem130"
        Me.ButtonItem130.Text = " 3 / 3 / 6"
        Me.ButtonItem130.Tooltip = " 3 / 3 / 6"
        'ButtonItem131
        Me.ButtonItem131.HoverImage = CType(resources.GetObject("ButtonItem131.HoverImage"), System.Drawing.Image)
        Me.ButtonItem131.Image = CType(resources.GetObject("ButtonItem131.Image"), System.Drawing.Image)
        Me.ButtonItem131.ImagePaddingHorizontal = 0
        Me.ButtonItem131.ImagePaddingVertical = 0
        Me.ButtonItem131.Name = "ButtonItem131"
        Me.ButtonItem131.Text = " 3 / 3 / 7"
        Me.ButtonItem131.Tooltip = " 3 / 3 / 7"
        'ButtonItem132
        Me.ButtonItem132.HoverImage = CType(resources.GetObject("ButtonItem132.HoverImage"), System.Drawing.Image)
        Me.ButtonItem132.Image = CType(resources.GetObject("ButtonItem132.Image"), System.Drawing.Image)
        Me.ButtonItem132.ImagePaddingHorizontal = 0
        Me.ButtonItem132.ImagePaddingVertical = 0
        Me.ButtonItem132.Name = "ButtonItem132"
        Me.ButtonItem132.Text = " 3 / 3 / 8"
        Me.ButtonItem132.Tooltip = " 3 / 3 / 8"
        'ButtonItem133
        Me.ButtonItem133.HoverImage = CType(resources.GetObject("ButtonItem133.HoverImage"), System.Drawing.Image)
        Me.ButtonItem133.Image = CType(resources.GetObject("ButtonItem133.Image"), System.Drawing.Image)
        Me.ButtonItem133.ImagePaddingHorizontal = 0
        Me.ButtonItem133.ImagePaddingVertical = 0
        Me.ButtonItem133.Name = "ButtonItem133"
        Me.ButtonItem133.Text = " 3 / 3 / 9"
        Me.ButtonItem133.Tooltip = " 3 / 3 / 9"
        'ButtonItem134
        Me.ButtonItem134.HoverImage = CType(resources.GetObject("ButtonItem134.HoverImage"), System.Drawing.Image)
        Me.ButtonItem134.Image = CType(resources.GetObject("ButtonItem134.Image"), System.Drawing.Image)
        Me.ButtonItem134.ImagePaddingHorizontal = 0
        Me.ButtonItem134.ImagePaddingVertical = 0
        Me.ButtonItem134.Name = "ButtonItem134"
        Me.ButtonItem134.Text = " 3 / 3 / 10"
        Me.ButtonItem134.Tooltip = " 3 / 3 / 10"
        'ItemContainer30
        Me.ItemContainer30.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer30.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer30.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer30.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer30.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer30.Name = "ItemContainer30"
        Me.ItemContainer30.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem135, Me.ButtonItem136, Me.ButtonItem137, Me.ButtonItem138, Me.ButtonItem139, Me.ButtonItem140, Me.ButtonItem141, Me.ButtonItem142, Me.ButtonItem143, Me.ButtonItem144})
        Me.ItemContainer30.Text = "dortaza.example"
        'ButtonItem135
        Me.ButtonItem135.HoverImage = CType(resources.GetObject("ButtonItem135.HoverImage"), System.Drawing.Image)
        Me.ButtonItem135.Image = CType(resources.GetObject("ButtonItem135.Image"), System.Drawing.Image)
        Me.ButtonItem135.ImagePaddingHorizontal = 0
        Me.ButtonItem135.ImagePaddingVertical = 0
        Me.ButtonItem135.Name = "ButtonItem135"
        Me.ButtonItem135.Text = " 3 / 4 / 1 "
        Me.ButtonItem135.Tooltip = " 3 / 4 / 1"
        'ButtonItem136
        Me.ButtonItem136.HoverImage = CType(resources.GetObject("ButtonItem136.HoverImage"), System.Drawing.Image)
        Me.ButtonItem136.Image = CType(resources.GetObject("ButtonItem136.Image"), System.Drawing.Image)
        Me.ButtonItem136.ImagePaddingHorizontal = 0
        Me.ButtonItem136.ImagePaddingVertical = 0
        Me.ButtonItem136.Name = "ButtonItem136"
        Me.ButtonItem136.Text = " 3 / 4 / 2"
        Me.ButtonItem136.Tooltip = " 3 / 4 / 2"
        'ButtonItem137
        Me.ButtonItem137.HoverImage = CType(resources.GetObject("ButtonItem137.HoverImage"), System.Drawing.Image)
        Me.ButtonItem137.Image = CType(resources.GetObject("ButtonItem137.Image"), System.Drawing.Image)
        Me.ButtonItem137.ImagePaddingHorizontal = 0
        Me.ButtonItem137.ImagePaddingVertical = 0
        Me.ButtonItem137.Name = "ButtonItem137"
        Me.ButtonItem137.Text = " 3 / 4 / 3"
        Me.ButtonItem137.Tooltip = " 3 / 4 / 3"
        'ButtonItem138
        Me.ButtonItem138.HoverImage = CType(resources.GetObject("ButtonItem138.HoverImage"), System.Drawing.Image)
        Me.ButtonItem138.Image = CType(resources.GetObject("ButtonItem138.Image"), System.Drawing.Image)
        Me.ButtonItem138.ImagePaddingHorizontal = 0
        Me.ButtonItem138.ImagePaddingVertical = 0
        Me.ButtonItem138.Name = "ButtonItem138"
        Me.ButtonItem138.Text = " 3 / 4 / 4"
        Me.ButtonItem138.Tooltip = " 3 / 4 / 4"
        'ButtonItem139
        Me.ButtonItem139.HoverImage = CType(resources.GetObject("ButtonItem139.HoverImage"), System.Drawing.Image)
        Me.ButtonItem139.Image = CType(resources.GetObject("ButtonItem139.Image"), System.Drawing.Image)
        Me.ButtonItem139.ImagePaddingHorizontal = 0
        Me.ButtonItem139.ImagePaddingVertical = 0
        Me.ButtonItem139.Name = "ButtonItem139"
        Me.ButtonItem139.Text = " 3 / 4 / 5"
        Me.ButtonItem139.Tooltip = " 3 / 4 / 5"
        'ButtonItem140
        Me.ButtonItem140.HoverImage = CType(resources.GetObject("ButtonItem140.HoverImage"), System.Drawing.Image)
        Me.ButtonItem140.Image = CType(resources.GetObject("ButtonItem140.Image"), System.Drawing.Image)
        Me.ButtonItem140.ImagePaddingHorizontal = 0
        Me.ButtonItem140.ImagePaddingVertical = 0
        Me.ButtonItem140.Name = "ButtonItem140"
        Me.ButtonItem140.Text = " 3 / 4 / 6"
        Me.ButtonItem140.Tooltip = " 3 / 4 / 6"
        'ButtonItem141
        Me.ButtonItem141.HoverImage = CType(resources.GetObject("ButtonItem141.HoverImage"), System.Drawing.Image)
        Me.ButtonItem141.Image = CType(resources.GetObject("ButtonItem141.Image"), System.Drawing.Image)
        Me.ButtonItem141.ImagePaddingHorizontal = 0
        Me.ButtonItem141.ImagePaddingVertical = 0
        Me.ButtonItem141.Name = "ButtonItem141"
        Me.ButtonItem141.Text = " 3 / 4 / 7"
        Me.ButtonItem141.Tooltip = " 3 / 4 / 7"
        'ButtonItem142
        Me.ButtonItem142.HoverImage = CType(resources.GetObject("ButtonItem142.HoverImage"), System.Drawing.Image)
        Me.ButtonItem142.Image = CType(resources.GetObject("ButtonItem142.Image"), System.Drawing.Image)
        Me.ButtonItem142.ImagePaddingHorizontal = 0
        Me.ButtonItem142.ImagePaddingVertical = 0
        Me.ButtonItem142.Name = "ButtonItem142"
        Me.ButtonItem142.Text = " 3 / 4 / 8"
        Me.ButtonItem142.Tooltip = " 3 / 4 / 8"
        'ButtonItem143
        Me.ButtonItem143.HoverImage = CType(resources.GetObject("ButtonItem143.HoverImage"), System.Drawing.Image)
        Me.ButtonItem143.Image = CType(resources.GetObject("ButtonItem143.Image"), System.Drawing.Image)
        Me.ButtonItem143.ImagePaddingHorizontal = 0
        Me.ButtonItem143.ImagePaddingVertical = 0
        Me.ButtonItem143.Name = "ButtonItem143"
        Me.ButtonItem143.Text = " 3 / 4 / 9"
        Me.ButtonItem143.Tooltip = " 3 / 4 / 9"
        'ButtonItem144
        Me.ButtonItem144.HoverImage = CType(resources.GetObject("ButtonItem144.HoverImage"), System.Drawing.Image)
        Me.ButtonItem144.Image = CType(resources.GetObject("ButtonItem144.Image"), System.Drawing.Image)
        Me.ButtonItem144.ImagePaddingHorizontal = 0
        Me.ButtonItem144.ImagePaddingVertical = 0
        Me.ButtonItem144.Name = "ButtonItem144"
        Me.ButtonItem144.Text = " 3 / 4 / 10"
        Me.ButtonItem144.Tooltip = " 3 / 4 / 10"
        'ItemContainer31
        Me.ItemContainer31.Name = "ItemContainer31"
        Me.ItemContainer31.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem12})
        'LabelItem12
        Me.LabelItem12.Name = "LabelItem12"
        Me.LabelItem12.Text = "LabelItem12"
        Me.LabelItem12.Visible = False
        'Office2007StartButton1
        Me.Office2007StartButton1.AutoExpandOnClick = True
        Me.Office2007StartButton1.CanCustomize = False
        Me.Office2007StartButton1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.Office2007StartButton1.ImagePaddingHorizontal = 2
        Me.Office2007StartButton1.ImagePaddingVertical = 2
        Me.Office2007StartButton1.Name = "Office2007StartButton1"
        Me.Office2007StartButton1.ShowSubItems = False
        Me.Office2007StartButton1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        Me.Office2007StartButton1.Text = "&File"
        'ItemContainer1
        Me.ItemContainer1.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer2, Me.ItemContainer4})
        'ItemContainer2
        Me.ItemContainer2.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer2.ItemSpacing = 0
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer3, Me.GalleryContainer1})
        'ItemContainer3
        Me.ItemContainer3.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer3.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer3.Name = "ItemContainer3"
        Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem5, Me.ButtonItem6, Me.ButtonItem7})
        'ButtonItem2
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.ImagePaddingHorizontal = 8
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.SubItemsExpandWidth = 24
        Me.ButtonItem2.Text = "&New"
        'ButtonItem3
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.ImagePaddingHorizontal = 8
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.SubItemsExpandWidth = 24
        Me.ButtonItem3.Text = "&Open..."
        'ButtonItem4
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.ImagePaddingHorizontal = 8
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.SubItemsExpandWidth = 24
        Me.ButtonItem4.Text = "&Save..."
        'ButtonItem5
        Me.ButtonItem5.BeginGroup = True
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.ImagePaddingHorizontal = 8
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.SubItemsExpandWidth = 24
        Me.ButtonItem5.Text = "S&hare..."
        'ButtonItem6
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.ImagePaddingHorizontal = 8
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.SubItemsExpandWidth = 24
        Me.ButtonItem6.Text = "&Print..."
        'ButtonItem7
        Me.ButtonItem7.BeginGroup = True
        Me.ButtonItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem7.ImagePaddingHorizontal = 8
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.SubItemsExpandWidth = 24
        Me.ButtonItem7.Text = "&Close"
        'GalleryContainer1
        Me.GalleryContainer1.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer1.EnableGalleryPopup = False
        Me.GalleryContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer1.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer1.MultiLine = False
        Me.GalleryContainer1.Name = "GalleryContainer1"
        Me.GalleryContainer1.PopupUsesStandardScrollbars = False
        Me.GalleryContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.labelItem8, Me.ButtonItem8, Me.ButtonItem9, Me.ButtonItem10, Me.ButtonItem11})
        'labelItem8
        Me.labelItem8.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.labelItem8.BorderType = DevComponents.DotNetBar.eBorderType.Etched
        Me.labelItem8.CanCustomize = False
        Me.labelItem8.Name = "labelItem8"
        Me.labelItem8.PaddingBottom = 2
        Me.labelItem8.PaddingTop = 2
        Me.labelItem8.Stretch = True
        Me.labelItem8.Text = "Recent Documents"
        'ButtonItem8
        Me.ButtonItem8.ImagePaddingHorizontal = 8
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "&1. Short News 5-7.rtf"
        'ButtonItem9
        Me.ButtonItem9.ImagePaddingHorizontal = 8
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "&2. Prospect Email.rtf"
        'ButtonItem10
        Me.ButtonItem10.ImagePaddingHorizontal = 8
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "&3. Customer Email.rtf"
        'ButtonItem11
        Me.ButtonItem11.ImagePaddingHorizontal = 8
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "&4. example.rtf"
        'ItemContainer4
        Me.ItemContainer4.BackgroundStyle.Class = "RibbonFileMenuBottomContainer"
        Me.ItemContainer4.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.ItemContainer4.Name = "ItemContainer4"
        Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12, Me.ButtonItem13})
        'ButtonItem12
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonItem12.ImagePaddingHorizontal = 8
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.SubItemsExpandWidth = 24
        Me.ButtonItem12.Text = "Opt&ions"
        'ButtonItem13
        Me.ButtonItem13.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem13.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonItem13.ImagePaddingHorizontal = 8
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.SubItemsExpandWidth = 24
        Me.ButtonItem13.Text = "E&xit"
        'ButtonItem1
        Me.ButtonItem1.ImagePaddingHorizontal = 8
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "ButtonItem1"
        'QatCustomizeItem1
        Me.QatCustomizeItem1.Name = "QatCustomizeItem1"
        'GroupPanel_dortaza
        Me.GroupPanel_dortaza.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupPanel_dortaza.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_dortaza.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_dortaza.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_dortaza.ContextMenuStrip = Me.ContextMenu_AreaHome
        Me.GroupPanel_dortaza.Controls.Add(Me.ExpandablePanel1_VocabPicture)
        Me.GroupPanel_dortaza.Controls.Add(Me.Label2)
        Me.GroupPanel_dortaza.Controls.Add(Me.RichTextBoxVocab)
        Me.GroupPanel_dortaza.Controls.Add(Me.TextBox1_Typing)
        Me.GroupPanel_dortaza.Location = New System.Drawing.Point(0, 91)
        Me.GroupPanel_dortaza.Name = "GroupPanel_dortaza"
        Me.GroupPanel_dortaza.Size = New System.Drawing.Size(525, 522)
        Me.GroupPanel_dortaza.Style.BackColorGradientAngle = 90
        Me.GroupPanel_dortaza.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_dortaza.Style.BorderBottomWidth = 1
        Me.GroupPanel_dortaza.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.GroupPanel_dortaza.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_dortaza.Style.BorderLeftWidth = 1
        Me.GroupPanel_dortaza.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_dortaza.Style.BorderRightWidth = 1
        Me.GroupPanel_dortaza.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_dortaza.Style.BorderTopWidth = 1
        Me.GroupPanel_dortaza.Style.CornerDiameter = 4
        Me.GroupPanel_dortaza.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_dortaza.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_dortaza.Style.TextColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GroupPanel_dortaza.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel_dortaza.StyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.GroupPanel_dortaza.StyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel_dortaza.TabIndex = 1
        Me.GroupPanel_dortaza.Text = "                     DortaZa VoCab     V 1.0.3    www.dortaza.example                   ." & _
            "               "
        'ContextMenu_AreaHome
        Me.ContextMenu_AreaHome.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_AH_FontChang, Me.TSMI_AH_VocabListen, Me.TSMI_AM_VocabSpell, Me.TSMI_AH_TypingWrongDelete, Me.CheckBox_TopMost, Me.DortaZaVocabNewsToolStripMenuItem, Me.ToolStripSeparator2, Me.TSMI_AH_SlideNext, Me.TSMI_AH_SlideStop, Me.TSMI_AH_SlideBack, Me.ToolStripSeparator1, Me.ShowHeadTitleTool, Me.TSMI_AH_ShowMenuSlide, Me.TSMI_AH_NewBeginVocab})
        Me.ContextMenu_AreaHome.Name = "ContextMenuStrip1"
        Me.ContextMenu_AreaHome.Size = New System.Drawing.Size(217, 280)
        'TSMI_AH_FontChang
        Me.TSMI_AH_FontChang.Image = CType(resources.GetObject("TSMI_AH_FontChang.Image"), System.Drawing.Image)
        Me.TSMI_AH_FontChang.Name = "TSMI_AH_FontChang"
        Me.TSMI_AH_FontChang.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AH_FontChang.Text = "Font"
        'TSMI_AH_VocabListen
        Me.TSMI_AH_VocabListen.Image = CType(resources.GetObject("TSMI_AH_VocabListen.Image"), System.Drawing.Image)
        Me.TSMI_AH_VocabListen.Name = "TSMI_AH_VocabListen"
        Me.TSMI_AH_VocabListen.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AH_VocabListen.Text = "Vocab Listen"
        'TSMI_AM_VocabSpell
        Me.TSMI_AM_VocabSpell.Image = CType(resources.GetObject("TSMI_AM_VocabSpell.Image"), System.Drawing.Image)
        Me.TSMI_AM_VocabSpell.Name = "TSMI_AM_VocabSpell"
        Me.TSMI_AM_VocabSpell.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AM_VocabSpell.Text = "Vocab Spell"
        'TSMI_AH_TypingWrongDelete
        Me.TSMI_AH_TypingWrongDelete.Checked = True
        Me.TSMI_AH_TypingWrongDelete.CheckOnClick = True
        Me.TSMI_AH_TypingWrongDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TSMI_AH_TypingWrongDelete.Name = "TSMI_AH_TypingWrongDelete"
        Me.TSMI_AH_TypingWrongDelete.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AH_TypingWrongDelete.Text = "Deleat when typing correct"
        Me.TSMI_AH_TypingWrongDelete.Visible = False
        'CheckBox_TopMost
        Me.CheckBox_TopMost.CheckOnClick = True
        Me.CheckBox_TopMost.Name = "CheckBox_TopMost"
        Me.CheckBox_TopMost.Size = New System.Drawing.Size(216, 22)
        Me.CheckBox_TopMost.Text = "Form top"
        'DortaZaVocabNewsToolStripMenuItem
        Me.DortaZaVocabNewsToolStripMenuItem.Name = "DortaZaVocabNewsToolStripMenuItem"
        Me.DortaZaVocabNewsToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.DortaZaVocabNewsToolStripMenuItem.Text = "DortaZa Vocab News"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(213, 6)
        'TSMI_AH_SlideNext
        Me.TSMI_AH_SlideNext.Image = CType(resources.GetObject("TSMI_AH_SlideNext.Image"), System.Drawing.Image)
        Me.TSMI_AH_SlideNext.Name = "TSMI_AH_SlideNext"
        Me.TSMI_AH_SlideNext.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AH_SlideNext.Text = "Slide Next"
        'TSMI_AH_SlideStop
        Me.TSMI_AH_SlideStop.Image = CType(resources.GetObject("TSMI_AH_SlideStop.Image"), System.Drawing.Image)
        Me.TSMI_AH_SlideStop.Name = "TSMI_AH_SlideStop"
        Me.TSMI_AH_SlideStop.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AH_SlideStop.Text = "Slide Stop"
        'TSMI_AH_SlideBack
        Me.TSMI_AH_SlideBack.Image = CType(resources.GetObject("TSMI_AH_SlideBack.Image"), System.Drawing.Image)
        Me.TSMI_AH_SlideBack.Name = "TSMI_AH_SlideBack"
        Me.TSMI_AH_SlideBack.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AH_SlideBack.Text = "Slide Back"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(213, 6)
        'ShowHeadTitleTool
        Me.ShowHeadTitleTool.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ShowHeadTitleTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideTool, Me.ShowTool})
        Me.ShowHeadTitleTool.ForeColor = System.Drawing.Color.Green
        Me.ShowHeadTitleTool.Name = "ShowHeadTitleTool"
        Me.ShowHeadTitleTool.Size = New System.Drawing.Size(216, 22)
        Me.ShowHeadTitleTool.Text = "Hide Title File Name"
        'HideTool
        Me.HideTool.CheckOnClick = True
        Me.HideTool.Name = "HideTool"
        Me.HideTool.Size = New System.Drawing.Size(103, 22)
        Me.HideTool.Text = "Hide"
        'ShowTool
        Me.ShowTool.Checked = True
        Me.ShowTool.CheckOnClick = True
        Me.ShowTool.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowTool.Name = "ShowTool"
        Me.ShowTool.Size = New System.Drawing.Size(103, 22)
        Me.ShowTool.Text = "Show"
        'TSMI_AH_ShowMenuSlide
        Me.TSMI_AH_ShowMenuSlide.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSMI_AH_ShowMenuSlide.ForeColor = System.Drawing.Color.Green
        Me.TSMI_AH_ShowMenuSlide.Name = "TSMI_AH_ShowMenuSlide"
        Me.TSMI_AH_ShowMenuSlide.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AH_ShowMenuSlide.Text = "Menu Slide Show"
        'TSMI_AH_NewBeginVocab
        Me.TSMI_AH_NewBeginVocab.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSMI_AH_NewBeginVocab.ForeColor = System.Drawing.Color.Green
        Me.TSMI_AH_NewBeginVocab.Name = "TSMI_AH_NewBeginVocab"
        Me.TSMI_AH_NewBeginVocab.Size = New System.Drawing.Size(216, 22)
        Me.TSMI_AH_NewBeginVocab.Text = "Typing Renew"
        'ExpandablePanel1_VocabPicture
        Me.ExpandablePanel1_VocabPicture.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ExpandablePanel1_VocabPicture.CanvasColor = System.Drawing.Color.Wheat
        Me.ExpandablePanel1_VocabPicture.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ExpandablePanel1_VocabPicture.ContextMenuStrip = Me.ContextMenu_AreaHome
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.PictureVocab)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.Label_filename)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.tbConversations)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.CheckBox_Playback)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.lbPercent)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.lb_PVWM)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.Label1)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.Label10)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.lb_KeyCode_Char2)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.Label16)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.Label12)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.Label15)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.Label11)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.tbDataExplanations)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.tbDataWord)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.tbDadaMeaning)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.tbDataVocab)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.lbMeaning)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.lbWord)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.lbVocab)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.lb_KeyCode_Char1)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.RichTextBox1)
        Me.ExpandablePanel1_VocabPicture.Controls.Add(Me.Label_NoVocab)
        Me.ExpandablePanel1_VocabPicture.Expanded = False
        Me.ExpandablePanel1_VocabPicture.ExpandedBounds = New System.Drawing.Rectangle(0, 0, 519, 300)
        Me.ExpandablePanel1_VocabPicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ExpandablePanel1_VocabPicture.Location = New System.Drawing.Point(0, 0)
        Me.ExpandablePanel1_VocabPicture.Name = "ExpandablePanel1_VocabPicture"
        Me.ExpandablePanel1_VocabPicture.ShowFocusRectangle = True
        Me.ExpandablePanel1_VocabPicture.Size = New System.Drawing.Size(519, 26)
        Me.ExpandablePanel1_VocabPicture.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1_VocabPicture.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExpandablePanel1_VocabPicture.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExpandablePanel1_VocabPicture.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel1_VocabPicture.Style.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel1_VocabPicture.Style.GradientAngle = 90
        Me.ExpandablePanel1_VocabPicture.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExpandablePanel1_VocabPicture.TabIndex = 20
        Me.ExpandablePanel1_VocabPicture.Text = "No Picture"
        Me.ExpandablePanel1_VocabPicture.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1_VocabPicture.TitleStyle.BackColor1.Color = System.Drawing.Color.Gray
        Me.ExpandablePanel1_VocabPicture.TitleStyle.BackColor2.Color = System.Drawing.Color.Black
        Me.ExpandablePanel1_VocabPicture.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1_VocabPicture.TitleStyle.BorderColor.Color = System.Drawing.Color.Silver
        Me.ExpandablePanel1_VocabPicture.TitleStyle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.ExpandablePanel1_VocabPicture.TitleStyle.CornerDiameter = 5
        Me.ExpandablePanel1_VocabPicture.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.ExpandablePanel1_VocabPicture.TitleStyle.ForeColor.Color = System.Drawing.Color.White
        Me.ExpandablePanel1_VocabPicture.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1_VocabPicture.TitleStyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1_VocabPicture.TitleStyleMouseOver.BackColor1.Color = System.Drawing.Color.Gray
        Me.ExpandablePanel1_VocabPicture.TitleStyleMouseOver.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpandablePanel1_VocabPicture.TitleText = "Vocab Picture"
        'PictureVocab
        Me.PictureVocab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureVocab.BackColor = System.Drawing.Color.White
        Me.PictureVocab.BackgroundImage = CType(resources.GetObject("PictureVocab.BackgroundImage"), System.Drawing.Image)
        Me.PictureVocab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureVocab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureVocab.ContextMenuStrip = Me.ContextMenuPicture
        Me.PictureVocab.ErrorImage = CType(resources.GetObject("PictureVocab.ErrorImage"), System.Drawing.Image)
        Me.PictureVocab.InitialImage = Nothing
        Me.PictureVocab.Location = New System.Drawing.Point(0, 28)
        Me.PictureVocab.Name = "PictureVocab"
        Me.PictureVocab.Size = New System.Drawing.Size(519, 0)
        Me.PictureVocab.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureVocab.TabIndex = 32
        Me.PictureVocab.TabStop = False
        'ContextMenuPicture
        Me.ContextMenuPicture.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_Pt_VocabListen, Me.TSMI_Pt_VocabSpell, Me.TSMI_Pt_BackgroundColor, Me.ToolStripSeparator3, Me.TSMI_Pt_SlideNext, Me.TSMI_Pt_SlideStop, Me.TSMI_Pt_SlideBack, Me.ToolStripSeparator4, Me.TSMI_RTB1_TypingWrongDelete, Me.FormTop2, Me.DortaZaVocabNewsToolStripMenuItem1, Me.ToolStripMenuItem1, Me.TSMI_Pt_SlideMenuShow, Me.TSMI_Pt_NewBeginVocab})
        Me.ContextMenuPicture.Name = "ContextMenuPicture"
        Me.ContextMenuPicture.Size = New System.Drawing.Size(221, 280)
        'TSMI_Pt_VocabListen
        Me.TSMI_Pt_VocabListen.Image = CType(resources.GetObject("TSMI_Pt_VocabListen.Image"), System.Drawing.Image)
        Me.TSMI_Pt_VocabListen.Name = "TSMI_Pt_VocabListen"
        Me.TSMI_Pt_VocabListen.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_Pt_VocabListen.Text = "Listen Vocab"
        'TSMI_Pt_VocabSpell
        Me.TSMI_Pt_VocabSpell.Image = CType(resources.GetObject("TSMI_Pt_VocabSpell.Image"), System.Drawing.Image)
        Me.TSMI_Pt_VocabSpell.Name = "TSMI_Pt_VocabSpell"
        Me.TSMI_Pt_VocabSpell.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_Pt_VocabSpell.Text = "Spell Vocab"
        'TSMI_Pt_BackgroundColor
        Me.TSMI_Pt_BackgroundColor.Image = CType(resources.GetObject("TSMI_Pt_BackgroundColor.Image"), System.Drawing.Image)
        Me.TSMI_Pt_BackgroundColor.Name = "TSMI_Pt_BackgroundColor"
        Me.TSMI_Pt_BackgroundColor.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_Pt_BackgroundColor.Text = "Color Picturebox"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(217, 6)
        'TSMI_Pt_SlideNext
        Me.TSMI_Pt_SlideNext.Image = CType(resources.GetObject("TSMI_Pt_SlideNext.Image"), System.Drawing.Image)
        Me.TSMI_Pt_SlideNext.Name = "TSMI_Pt_SlideNext"
        Me.TSMI_Pt_SlideNext.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_Pt_SlideNext.Text = "Next Slied"
        'TSMI_Pt_SlideStop
        Me.TSMI_Pt_SlideStop.Image = CType(resources.GetObject("TSMI_Pt_SlideStop.Image"), System.Drawing.Image)
        Me.TSMI_Pt_SlideStop.Name = "TSMI_Pt_SlideStop"
        Me.TSMI_Pt_SlideStop.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_Pt_SlideStop.Text = "Stop Slide"
        'TSMI_Pt_SlideBack
        Me.TSMI_Pt_SlideBack.Image = CType(resources.GetObject("TSMI_Pt_SlideBack.Image"), System.Drawing.Image)
        Me.TSMI_Pt_SlideBack.Name = "TSMI_Pt_SlideBack"
        Me.TSMI_Pt_SlideBack.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_Pt_SlideBack.Text = "Back Slide"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(217, 6)
        'TSMI_RTB1_TypingWrongDelete
        Me.TSMI_RTB1_TypingWrongDelete.Checked = True
        Me.TSMI_RTB1_TypingWrongDelete.CheckOnClick = True
        Me.TSMI_RTB1_TypingWrongDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TSMI_RTB1_TypingWrongDelete.Name = "TSMI_RTB1_TypingWrongDelete"
        Me.TSMI_RTB1_TypingWrongDelete.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_RTB1_TypingWrongDelete.Text = "Delete When Worng Typing"
        Me.TSMI_RTB1_TypingWrongDelete.Visible = False
        'FormTop2
        Me.FormTop2.CheckOnClick = True
        Me.FormTop2.Name = "FormTop2"
        Me.FormTop2.Size = New System.Drawing.Size(220, 22)
        Me.FormTop2.Text = "Form top"
        'DortaZaVocabNewsToolStripMenuItem1
        Me.DortaZaVocabNewsToolStripMenuItem1.Name = "DortaZaVocabNewsToolStripMenuItem1"
        Me.DortaZaVocabNewsToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.DortaZaVocabNewsToolStripMenuItem1.Text = "DortaZa Vocab News"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideTool2, Me.ShowTool2})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem1.Text = "Hide Title File Name"
        'HideTool2
        Me.HideTool2.CheckOnClick = True
        Me.HideTool2.Name = "HideTool2"
        Me.HideTool2.Size = New System.Drawing.Size(103, 22)
        Me.HideTool2.Text = "Hide"
        'ShowTool2
        Me.ShowTool2.Checked = True
        Me.ShowTool2.CheckOnClick = True
        Me.ShowTool2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowTool2.Name = "ShowTool2"
        Me.ShowTool2.Size = New System.Drawing.Size(103, 22)
        Me.ShowTool2.Text = "Show"
        'TSMI_Pt_SlideMenuShow
        Me.TSMI_Pt_SlideMenuShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSMI_Pt_SlideMenuShow.ForeColor = System.Drawing.Color.Green
        Me.TSMI_Pt_SlideMenuShow.Name = "TSMI_Pt_SlideMenuShow"
        Me.TSMI_Pt_SlideMenuShow.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_Pt_SlideMenuShow.Text = "Show Menu Slide"
        'TSMI_Pt_NewBeginVocab
        Me.TSMI_Pt_NewBeginVocab.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSMI_Pt_NewBeginVocab.ForeColor = System.Drawing.Color.Green
        Me.TSMI_Pt_NewBeginVocab.Name = "TSMI_Pt_NewBeginVocab"
        Me.TSMI_Pt_NewBeginVocab.Size = New System.Drawing.Size(220, 22)
        Me.TSMI_Pt_NewBeginVocab.Text = "Renew Typing"
        'Label_filename
        Me.Label_filename.AutoSize = True
        Me.Label_filename.Enabled = False
        Me.Label_filename.Location = New System.Drawing.Point(356, 171)
        Me.Label_filename.Name = "Label_filename"
        Me.Label_filename.Size = New System.Drawing.Size(0, 16)
        Me.Label_filename.TabIndex = 33
        Me.Label_filename.Visible = False
        'tbConversations
        Me.tbConversations.Enabled = False
        Me.tbConversations.Location = New System.Drawing.Point(425, 46)
        Me.tbConversations.Name = "tbConversations"
        Me.tbConversations.Size = New System.Drawing.Size(85, 22)
        Me.tbConversations.TabIndex = 30
        'CheckBox_Playback
        Me.CheckBox_Playback.AutoSize = True
        Me.CheckBox_Playback.Enabled = False
        Me.CheckBox_Playback.Location = New System.Drawing.Point(354, 134)
        Me.CheckBox_Playback.Name = "CheckBox_Playback"
        Me.CheckBox_Playback.Size = New System.Drawing.Size(152, 20)
        Me.CheckBox_Playback.TabIndex = 29
        Me.CheckBox_Playback.Text = "CheckBox_Playback"
        Me.CheckBox_Playback.UseVisualStyleBackColor = True
        'lbPercent
        Me.lbPercent.AutoSize = True
        Me.lbPercent.Enabled = False
        Me.lbPercent.Location = New System.Drawing.Point(75, 46)
        Me.lbPercent.Name = "lbPercent"
        Me.lbPercent.Size = New System.Drawing.Size(65, 16)
        Me.lbPercent.TabIndex = 28
        Me.lbPercent.Text = "lbPercent"
        'lb_PVWM
        Me.lb_PVWM.AutoSize = True
        Me.lb_PVWM.Enabled = False
        Me.lb_PVWM.Location = New System.Drawing.Point(3, 117)
        Me.lb_PVWM.Name = "lb_PVWM"
        Me.lb_PVWM.Size = New System.Drawing.Size(68, 16)
        Me.lb_PVWM.TabIndex = 25
        Me.lb_PVWM.Text = "lb_PVWM"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Location = New System.Drawing.Point(139, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Label1"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.Location = New System.Drawing.Point(139, 183)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Label10"
        'lb_KeyCode_Char2
        Me.lb_KeyCode_Char2.AutoSize = True
        Me.lb_KeyCode_Char2.Enabled = False
        Me.lb_KeyCode_Char2.Location = New System.Drawing.Point(353, 115)
        Me.lb_KeyCode_Char2.Name = "lb_KeyCode_Char2"
        Me.lb_KeyCode_Char2.Size = New System.Drawing.Size(124, 16)
        Me.lb_KeyCode_Char2.TabIndex = 24
        Me.lb_KeyCode_Char2.Text = "lb_KeyCode_Char2"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Enabled = False
        Me.Label16.Location = New System.Drawing.Point(74, 183)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Label16"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Enabled = False
        Me.Label12.Location = New System.Drawing.Point(75, 154)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Label12"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Enabled = False
        Me.Label15.Location = New System.Drawing.Point(10, 183)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Label15"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Enabled = False
        Me.Label11.Location = New System.Drawing.Point(10, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Label11"
        'tbDataExplanations
        Me.tbDataExplanations.Enabled = False
        Me.tbDataExplanations.Location = New System.Drawing.Point(369, 46)
        Me.tbDataExplanations.Name = "tbDataExplanations"
        Me.tbDataExplanations.Size = New System.Drawing.Size(50, 22)
        Me.tbDataExplanations.TabIndex = 23
        'tbDataWord
        Me.tbDataWord.Enabled = False
        Me.tbDataWord.Location = New System.Drawing.Point(257, 46)
        Me.tbDataWord.Name = "tbDataWord"
        Me.tbDataWord.Size = New System.Drawing.Size(50, 22)
        Me.tbDataWord.TabIndex = 23
        'tbDadaMeaning
        Me.tbDadaMeaning.Enabled = False
        Me.tbDadaMeaning.Location = New System.Drawing.Point(313, 46)
        Me.tbDadaMeaning.Name = "tbDadaMeaning"
        Me.tbDadaMeaning.Size = New System.Drawing.Size(50, 22)
        Me.tbDadaMeaning.TabIndex = 23
        'tbDataVocab
        Me.tbDataVocab.Enabled = False
        Me.tbDataVocab.Location = New System.Drawing.Point(201, 46)
        Me.tbDataVocab.Name = "tbDataVocab"
        Me.tbDataVocab.Size = New System.Drawing.Size(50, 22)
        Me.tbDataVocab.TabIndex = 23
        'lbMeaning
        Me.lbMeaning.AutoSize = True
        Me.lbMeaning.Enabled = False
        Me.lbMeaning.Location = New System.Drawing.Point(3, 95)
        Me.lbMeaning.Name = "lbMeaning"
        Me.lbMeaning.Size = New System.Drawing.Size(60, 16)
        Me.lbMeaning.TabIndex = 22
        Me.lbMeaning.Text = "Meaning"
        'lbWord
        Me.lbWord.AutoSize = True
        Me.lbWord.Enabled = False
        Me.lbWord.Location = New System.Drawing.Point(3, 74)
        Me.lbWord.Name = "lbWord"
        Me.lbWord.Size = New System.Drawing.Size(41, 16)
        Me.lbWord.TabIndex = 22
        Me.lbWord.Text = "Word"
        'lbVocab
        Me.lbVocab.AutoSize = True
        Me.lbVocab.Enabled = False
        Me.lbVocab.ForeColor = System.Drawing.Color.Red
        Me.lbVocab.Location = New System.Drawing.Point(3, 46)
        Me.lbVocab.Name = "lbVocab"
        Me.lbVocab.Size = New System.Drawing.Size(48, 16)
        Me.lbVocab.TabIndex = 22
        Me.lbVocab.Text = "Vocab"
        'lb_KeyCode_Char1
        Me.lb_KeyCode_Char1.AutoSize = True
        Me.lb_KeyCode_Char1.Enabled = False
        Me.lb_KeyCode_Char1.Location = New System.Drawing.Point(353, 95)
        Me.lb_KeyCode_Char1.Name = "lb_KeyCode_Char1"
        Me.lb_KeyCode_Char1.Size = New System.Drawing.Size(124, 16)
        Me.lb_KeyCode_Char1.TabIndex = 16
        Me.lb_KeyCode_Char1.Text = "lb_KeyCode_Char1"
        'RichTextBox1
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuPicture
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, -43)
        Me.RichTextBox1.MaxLength = 200
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(518, 73)
        Me.RichTextBox1.TabIndex = 20
        Me.RichTextBox1.Text = "g"
        'Label_NoVocab
        Me.Label_NoVocab.AutoSize = True
        Me.Label_NoVocab.Enabled = False
        Me.Label_NoVocab.Location = New System.Drawing.Point(302, 75)
        Me.Label_NoVocab.Name = "Label_NoVocab"
        Me.Label_NoVocab.Size = New System.Drawing.Size(107, 16)
        Me.Label_NoVocab.TabIndex = 34
        Me.Label_NoVocab.Text = "Label_NoVocab"
        Me.Label_NoVocab.Visible = False
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(201, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "     www.dortaza.example     "
        Me.Label2.Visible = False
        'RichTextBoxVocab
        Me.RichTextBoxVocab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxVocab.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBoxVocab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBoxVocab.ContextMenuStrip = Me.ContextMenu_AreaHome
        Me.RichTextBoxVocab.EnableAutoDragDrop = True
        Me.RichTextBoxVocab.Enabled = False
        Me.RichTextBoxVocab.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RichTextBoxVocab.ForeColor = System.Drawing.Color.Black
        Me.RichTextBoxVocab.Location = New System.Drawing.Point(-8, 40)
        Me.RichTextBoxVocab.MaxLength = 250
        Me.RichTextBoxVocab.Multiline = False
        Me.RichTextBoxVocab.Name = "RichTextBoxVocab"
    End Sub
End Class
