Partial Class DortazaVocab
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    '''
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DortazaVocab))
        Me.ButtonItem168.Tooltip = " 1 / 4 / 2"
        Me.ButtonItem169.HoverImage = CType(resources.GetObject("ButtonItem169.HoverImage"), System.Drawing.Image)
        Me.ButtonItem169.Image = CType(resources.GetObject("ButtonItem169.Image"), System.Drawing.Image)
        Me.ButtonItem169.ImagePaddingHorizontal = 0
        Me.ButtonItem169.ImagePaddingVertical = 0
        Me.ButtonItem169.Name = "ButtonItem169"
        Me.ButtonItem169.Text = " 1 / 4 / 3"
        Me.ButtonItem169.Tooltip = " 1 / 4 / 3"
        Me.ButtonItem170.HoverImage = CType(resources.GetObject("ButtonItem170.HoverImage"), System.Drawing.Image)
        Me.ButtonItem170.Image = CType(resources.GetObject("ButtonItem170.Image"), System.Drawing.Image)
        Me.ButtonItem170.ImagePaddingHorizontal = 0
        Me.ButtonItem170.ImagePaddingVertical = 0
        Me.ButtonItem170.Name = "ButtonItem170"
        Me.ButtonItem170.Text = " 1 / 4 / 4"
        Me.ButtonItem170.Tooltip = " 1 / 4 / 4"
        Me.ButtonItem171.HoverImage = CType(resources.GetObject("ButtonItem171.HoverImage"), System.Drawing.Image)
        Me.ButtonItem171.Image = CType(resources.GetObject("ButtonItem171.Image"), System.Drawing.Image)
        Me.ButtonItem171.ImagePaddingHorizontal = 0
        Me.ButtonItem171.ImagePaddingVertical = 0
        Me.ButtonItem171.Name = "ButtonItem171"
        Me.ButtonItem171.Text = " 1 / 4 / 5"
        Me.ButtonItem171.Tooltip = " 1 / 4 / 5"
        Me.ButtonItem172.HoverImage = CType(resources.GetObject("ButtonItem172.HoverImage"), System.Drawing.Image)
        Me.ButtonItem172.Image = CType(resources.GetObject("ButtonItem172.Image"), System.Drawing.Image)
        Me.ButtonItem172.ImagePaddingHorizontal = 0
        Me.ButtonItem172.ImagePaddingVertical = 0
        Me.ButtonItem172.Name = "ButtonItem172"
        Me.ButtonItem172.Text = " 1 / 4 / 6"
        Me.ButtonItem172.Tooltip = " 1 / 4 / 6"
        Me.ButtonItem173.HoverImage = CType(resources.GetObject("ButtonItem173.HoverImage"), System.Drawing.Image)
        Me.ButtonItem173.Image = CType(resources.GetObject("ButtonItem173.Image"), System.Drawing.Image)
        Me.ButtonItem173.ImagePaddingHorizontal = 0
        Me.ButtonItem173.ImagePaddingVertical = 0
        Me.ButtonItem173.Name = "ButtonItem173"
        Me.ButtonItem173.Text = " 1 / 4 / 7"
        Me.ButtonItem173.Tooltip = " 1 / 4 / 7"
        Me.ButtonItem174.HoverImage = CType(resources.GetObject("ButtonItem174.HoverImage"), System.Drawing.Image)
        Me.ButtonItem174.Image = CType(resources.GetObject("ButtonItem174.Image"), System.Drawing.Image)
        Me.ButtonItem174.ImagePaddingHorizontal = 0
        Me.ButtonItem174.ImagePaddingVertical = 0
        Me.ButtonItem174.Name = "ButtonItem174"
        Me.ButtonItem174.Text = " 1 / 4 / 8"
        Me.ButtonItem174.Tooltip = " 1 / 4 / 8"
        Me.ButtonItem175.HoverImage = CType(resources.GetObject("ButtonItem175.HoverImage"), System.Drawing.Image)
        Me.ButtonItem175.Image = CType(resources.GetObject("ButtonItem175.Image"), System.Drawing.Image)
        Me.ButtonItem175.ImagePaddingHorizontal = 0
        Me.ButtonItem175.ImagePaddingVertical = 0
        Me.ButtonItem175.Name = "ButtonItem175"
        Me.ButtonItem175.Text = " 1 / 4 / 9"
        Me.ButtonItem175.Tooltip = " 1 / 4 / 9"
        Me.ButtonItem176.HoverImage = CType(resources.GetObject("ButtonItem176.HoverImage"), System.Drawing.Image)
        Me.ButtonItem176.Image = CType(resources.GetObject("ButtonItem176.Image"), System.Drawing.Image)
        Me.ButtonItem176.ImagePaddingHorizontal = 0
        Me.ButtonItem176.ImagePaddingVertical = 0
        Me.ButtonItem176.Name = "ButtonItem176"
        Me.ButtonItem176.Text = " 1 / 4 / 10"
        Me.ButtonItem176.Tooltip = " 1 / 4 / 10"
        Me.ItemContainer27.Name = "ItemContainer27"
        Me.ItemContainer27.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem10})
        Me.LabelItem10.Name = "LabelItem10"
        Me.LabelItem10.Text = "LabelItem10"
        Me.LabelItem10.Visible = False
        '
        'Office2007StartButton2
        '
        Me.Office2007StartButton2.AutoExpandOnClick = True
        Me.Office2007StartButton2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Office2007StartButton2.CanCustomize = False
        Me.Office2007StartButton2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Office2007StartButton2.FixedSize = New System.Drawing.Size(25, 18)
        Me.Office2007StartButton2.ForeColor = System.Drawing.Color.White
        Me.Office2007StartButton2.HotFontBold = True
        Me.Office2007StartButton2.HotForeColor = System.Drawing.Color.Red
        Me.Office2007StartButton2.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.Office2007StartButton2.Icon = CType(resources.GetObject("Office2007StartButton2.Icon"), System.Drawing.Icon)
        Me.Office2007StartButton2.ImagePaddingHorizontal = 2
        Me.Office2007StartButton2.ImagePaddingVertical = 2
        Me.Office2007StartButton2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Office2007StartButton2.Name = "Office2007StartButton2"
        Me.Office2007StartButton2.PopupAnimation = DevComponents.DotNetBar.ePopupAnimation.SystemDefault
        Me.Office2007StartButton2.PopupFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Office2007StartButton2.PopupSide = DevComponents.DotNetBar.ePopupSide.Top
        Me.Office2007StartButton2.PulseSpeed = 5
        Me.Office2007StartButton2.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(5, 0, 0, 5)
        Me.Office2007StartButton2.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltA)
        Me.Office2007StartButton2.ShowSubItems = False
        Me.Office2007StartButton2.SplitButton = True
        Me.Office2007StartButton2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer5})
        Me.Office2007StartButton2.SubItemsExpandWidth = 5
        Me.Office2007StartButton2.Text = "Nao"
        Me.Office2007StartButton2.Visible = False
        '
        'ItemContainer5
        '
        Me.ItemContainer5.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.ItemContainer5.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemContainer5.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer5.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer5.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer5.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer5.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer5.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ItemContainer5.BackgroundStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemContainer5.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer5.Name = "ItemContainer5"
        Me.ItemContainer5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1, Me.ItemContainer6, Me.ItemContainer17})
        Me.ItemContainer5.Text = "dortaza.com"
        '
        'LabelItem1
        '
        Me.LabelItem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelItem1.ForeColor = System.Drawing.Color.White
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = " จองพื้นที่แสดงแบนเนอร์ ที่ : dortaza.com"
        '
        'ItemContainer6
        '
        Me.ItemContainer6.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer6.ItemSpacing = 0
        Me.ItemContainer6.Name = "ItemContainer6"
        Me.ItemContainer6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer7, Me.ItemContainer8, Me.ItemContainer9, Me.ItemContainer16})
        '
        'ItemContainer7
        '
        Me.ItemContainer7.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer7.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer7.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer7.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer7.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer7.Name = "ItemContainer7"
        Me.ItemContainer7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem16, Me.ButtonItem17, Me.ButtonItem24, Me.ButtonItem43, Me.ButtonItem44, Me.ButtonItem45, Me.ButtonItem46, Me.ButtonItem47, Me.ButtonItem48, Me.ButtonItem49})
        Me.ItemContainer7.Text = "dortaza.com"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.HoverImage = CType(resources.GetObject("ButtonItem16.HoverImage"), System.Drawing.Image)
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.ImagePaddingHorizontal = 0
        Me.ButtonItem16.ImagePaddingVertical = 0
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = " 2 / 1 / 1"
        Me.ButtonItem16.Tooltip = " 2 / 1 / 1"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.HoverImage = CType(resources.GetObject("ButtonItem17.HoverImage"), System.Drawing.Image)
        Me.ButtonItem17.Image = CType(resources.GetObject("ButtonItem17.Image"), System.Drawing.Image)
        Me.ButtonItem17.ImagePaddingHorizontal = 0
        Me.ButtonItem17.ImagePaddingVertical = 0
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Text = " 2 / 1 / 2"
        Me.ButtonItem17.Tooltip = " 2 / 1 / 2"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.HoverImage = CType(resources.GetObject("ButtonItem24.HoverImage"), System.Drawing.Image)
        Me.ButtonItem24.Image = CType(resources.GetObject("ButtonItem24.Image"), System.Drawing.Image)
        Me.ButtonItem24.ImagePaddingHorizontal = 0
        Me.ButtonItem24.ImagePaddingVertical = 0
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.Text = " 2 / 1 / 3"
        Me.ButtonItem24.Tooltip = " 2 / 1 / 3"
        '
        'ButtonItem43
        '
        Me.ButtonItem43.HoverImage = CType(resources.GetObject("ButtonItem43.HoverImage"), System.Drawing.Image)
        Me.ButtonItem43.Image = CType(resources.GetObject("ButtonItem43.Image"), System.Drawing.Image)
        Me.ButtonItem43.ImagePaddingHorizontal = 0
        Me.ButtonItem43.ImagePaddingVertical = 0
        Me.ButtonItem43.Name = "ButtonItem43"
        Me.ButtonItem43.Text = " 2 / 1 / 4"
        Me.ButtonItem43.Tooltip = " 2 / 1 / 4"
        '
        'ButtonItem44
        '
        Me.ButtonItem44.HoverImage = CType(resources.GetObject("ButtonItem44.HoverImage"), System.Drawing.Image)
        Me.ButtonItem44.Image = CType(resources.GetObject("ButtonItem44.Image"), System.Drawing.Image)
        Me.ButtonItem44.ImagePaddingHorizontal = 0
        Me.ButtonItem44.ImagePaddingVertical = 0
        Me.ButtonItem44.Name = "ButtonItem44"
        Me.ButtonItem44.Text = " 2 / 1 / 5"
        Me.ButtonItem44.Tooltip = " 2 / 1 / 5"
        '
        'ButtonItem45
        '
        Me.ButtonItem45.HoverImage = CType(resources.GetObject("ButtonItem45.HoverImage"), System.Drawing.Image)
        Me.ButtonItem45.Image = CType(resources.GetObject("ButtonItem45.Image"), System.Drawing.Image)
        Me.ButtonItem45.ImagePaddingHorizontal = 0
        Me.ButtonItem45.ImagePaddingVertical = 0
        Me.ButtonItem45.Name = "ButtonItem45"
        Me.ButtonItem45.Text = " 2 / 1 / 6"
        Me.ButtonItem45.Tooltip = " 2 / 1 / 6"
        '
        'ButtonItem46
        '
        Me.ButtonItem46.HoverImage = CType(resources.GetObject("ButtonItem46.HoverImage"), System.Drawing.Image)
        Me.ButtonItem46.Image = CType(resources.GetObject("ButtonItem46.Image"), System.Drawing.Image)
        Me.ButtonItem46.ImagePaddingHorizontal = 0
        Me.ButtonItem46.ImagePaddingVertical = 0
        Me.ButtonItem46.Name = "ButtonItem46"
        Me.ButtonItem46.Text = " 2 / 1 / 7"
        Me.ButtonItem46.Tooltip = " 2 / 1 / 7"
        '
        'ButtonItem47
        '
        Me.ButtonItem47.HoverImage = CType(resources.GetObject("ButtonItem47.HoverImage"), System.Drawing.Image)
        Me.ButtonItem47.Image = CType(resources.GetObject("ButtonItem47.Image"), System.Drawing.Image)
        Me.ButtonItem47.ImagePaddingHorizontal = 0
        Me.ButtonItem47.ImagePaddingVertical = 0
        Me.ButtonItem47.Name = "ButtonItem47"
        Me.ButtonItem47.Text = " 2 / 1 / 8"
        Me.ButtonItem47.Tooltip = " 2 / 1 / 8"
        '
        'ButtonItem48
        '
        Me.ButtonItem48.HoverImage = CType(resources.GetObject("ButtonItem48.HoverImage"), System.Drawing.Image)
        Me.ButtonItem48.Image = CType(resources.GetObject("ButtonItem48.Image"), System.Drawing.Image)
        Me.ButtonItem48.ImagePaddingHorizontal = 0
        Me.ButtonItem48.ImagePaddingVertical = 0
        Me.ButtonItem48.Name = "ButtonItem48"
        Me.ButtonItem48.Text = " 2 / 1 / 9"
        Me.ButtonItem48.Tooltip = " 2 / 1 / 9"
        '
        'ButtonItem49
        '
        Me.ButtonItem49.HoverImage = CType(resources.GetObject("ButtonItem49.HoverImage"), System.Drawing.Image)
        Me.ButtonItem49.Image = CType(resources.GetObject("ButtonItem49.Image"), System.Drawing.Image)
        Me.ButtonItem49.ImagePaddingHorizontal = 0
        Me.ButtonItem49.ImagePaddingVertical = 0
        Me.ButtonItem49.Name = "ButtonItem49"
        Me.ButtonItem49.Text = " 2 / 1 / 10"
        Me.ButtonItem49.Tooltip = " 2 / 1 / 10"
        '
        'ItemContainer8
        '
        Me.ItemContainer8.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer8.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer8.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer8.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer8.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer8.Name = "ItemContainer8"
        Me.ItemContainer8.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem50, Me.ButtonItem51, Me.ButtonItem52, Me.ButtonItem53, Me.ButtonItem54, Me.ButtonItem55, Me.ButtonItem56, Me.ButtonItem57, Me.ButtonItem58, Me.ButtonItem59})
        Me.ItemContainer8.Text = "dortaza.com"
        '
        'ButtonItem50
        '
        Me.ButtonItem50.HoverImage = CType(resources.GetObject("ButtonItem50.HoverImage"), System.Drawing.Image)
        Me.ButtonItem50.Image = CType(resources.GetObject("ButtonItem50.Image"), System.Drawing.Image)
        Me.ButtonItem50.ImagePaddingHorizontal = 0
        Me.ButtonItem50.ImagePaddingVertical = 0
        Me.ButtonItem50.Name = "ButtonItem50"
        Me.ButtonItem50.Text = " 2 / 2 / 1"
        Me.ButtonItem50.Tooltip = " 2 / 2 / 1"
        '
        'ButtonItem51
        '
        Me.ButtonItem51.HoverImage = CType(resources.GetObject("ButtonItem51.HoverImage"), System.Drawing.Image)
        Me.ButtonItem51.Image = CType(resources.GetObject("ButtonItem51.Image"), System.Drawing.Image)
        Me.ButtonItem51.ImagePaddingHorizontal = 0
        Me.ButtonItem51.ImagePaddingVertical = 0
        Me.ButtonItem51.Name = "ButtonItem51"
        Me.ButtonItem51.Text = " 2 / 2 / 2"
        Me.ButtonItem51.Tooltip = " 2 / 2 / 2"
        '
        'ButtonItem52
        '
        Me.ButtonItem52.HoverImage = CType(resources.GetObject("ButtonItem52.HoverImage"), System.Drawing.Image)
        Me.ButtonItem52.Image = CType(resources.GetObject("ButtonItem52.Image"), System.Drawing.Image)
        Me.ButtonItem52.ImagePaddingHorizontal = 0
        Me.ButtonItem52.ImagePaddingVertical = 0
        Me.ButtonItem52.Name = "ButtonItem52"
        Me.ButtonItem52.Text = " 2 / 2 / 3"
        Me.ButtonItem52.Tooltip = " 2 / 2 / 3"
        '
        'ButtonItem53
        '
        Me.ButtonItem53.HoverImage = CType(resources.GetObject("ButtonItem53.HoverImage"), System.Drawing.Image)
        Me.ButtonItem53.Image = CType(resources.GetObject("ButtonItem53.Image"), System.Drawing.Image)
        Me.ButtonItem53.ImagePaddingHorizontal = 0
        Me.ButtonItem53.ImagePaddingVertical = 0
        Me.ButtonItem53.Name = "ButtonItem53"
        Me.ButtonItem53.Text = " 2 / 2 / 4"
        Me.ButtonItem53.Tooltip = " 2 / 2 / 4"
        '
        'ButtonItem54
        '
        Me.ButtonItem54.HoverImage = CType(resources.GetObject("ButtonItem54.HoverImage"), System.Drawing.Image)
        Me.ButtonItem54.Image = CType(resources.GetObject("ButtonItem54.Image"), System.Drawing.Image)
        Me.ButtonItem54.ImagePaddingHorizontal = 0
        Me.ButtonItem54.ImagePaddingVertical = 0
        Me.ButtonItem54.Name = "ButtonItem54"
        Me.ButtonItem54.Text = " 2 / 2 / 5"
        Me.ButtonItem54.Tooltip = " 2 / 2 / 5"
        '
        'ButtonItem55
        '
        Me.ButtonItem55.HoverImage = CType(resources.GetObject("ButtonItem55.HoverImage"), System.Drawing.Image)
        Me.ButtonItem55.Image = CType(resources.GetObject("ButtonItem55.Image"), System.Drawing.Image)
        Me.ButtonItem55.ImagePaddingHorizontal = 0
        Me.ButtonItem55.ImagePaddingVertical = 0
        Me.ButtonItem55.Name = "ButtonItem55"
        Me.ButtonItem55.Text = " 2 / 2 / 6"
        Me.ButtonItem55.Tooltip = " 2 / 2 / 6"
        '
        'ButtonItem56
        '
        Me.ButtonItem56.HoverImage = CType(resources.GetObject("ButtonItem56.HoverImage"), System.Drawing.Image)
        Me.ButtonItem56.Image = CType(resources.GetObject("ButtonItem56.Image"), System.Drawing.Image)
        Me.ButtonItem56.ImagePaddingHorizontal = 0
        Me.ButtonItem56.ImagePaddingVertical = 0
        Me.ButtonItem56.Name = "ButtonItem56"
        Me.ButtonItem56.Text = " 2 / 2 / 7"
        Me.ButtonItem56.Tooltip = " 2 / 2 / 7"
        '
        'ButtonItem57
        '
        Me.ButtonItem57.HoverImage = CType(resources.GetObject("ButtonItem57.HoverImage"), System.Drawing.Image)
        Me.ButtonItem57.Image = CType(resources.GetObject("ButtonItem57.Image"), System.Drawing.Image)
        Me.ButtonItem57.ImagePaddingHorizontal = 0
        Me.ButtonItem57.ImagePaddingVertical = 0
        Me.ButtonItem57.Name = "ButtonItem57"
        Me.ButtonItem57.Text = " 2 / 2 / 8"
        Me.ButtonItem57.Tooltip = " 2 / 2 / 8"
        '
        'ButtonItem58
        '
        Me.ButtonItem58.HoverImage = CType(resources.GetObject("ButtonItem58.HoverImage"), System.Drawing.Image)
        Me.ButtonItem58.Image = CType(resources.GetObject("ButtonItem58.Image"), System.Drawing.Image)
        Me.ButtonItem58.ImagePaddingHorizontal = 0
        Me.ButtonItem58.ImagePaddingVertical = 0
        Me.ButtonItem58.Name = "ButtonItem58"
        Me.ButtonItem58.Text = " 2 / 2 / 9"
        Me.ButtonItem58.Tooltip = " 2 / 2 / 9"
        '
        'ButtonItem59
        '
        Me.ButtonItem59.HoverImage = CType(resources.GetObject("ButtonItem59.HoverImage"), System.Drawing.Image)
        Me.ButtonItem59.Image = CType(resources.GetObject("ButtonItem59.Image"), System.Drawing.Image)
        Me.ButtonItem59.ImagePaddingHorizontal = 0
        Me.ButtonItem59.ImagePaddingVertical = 0
        Me.ButtonItem59.Name = "ButtonItem59"
        Me.ButtonItem59.Text = " 2 / 2 / 10"
        Me.ButtonItem59.Tooltip = " 2 / 2 / 10"
        '
        'ItemContainer9
        '
        Me.ItemContainer9.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer9.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer9.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer9.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer9.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer9.Name = "ItemContainer9"
        Me.ItemContainer9.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem60, Me.ButtonItem61, Me.ButtonItem62, Me.ButtonItem63, Me.ButtonItem64, Me.ButtonItem65, Me.ButtonItem66, Me.ButtonItem67, Me.ButtonItem93, Me.ButtonItem94})
        Me.ItemContainer9.Text = "dortaza.com"
        '
        'ButtonItem60
        '
        Me.ButtonItem60.HoverImage = CType(resources.GetObject("ButtonItem60.HoverImage"), System.Drawing.Image)
        Me.ButtonItem60.Image = CType(resources.GetObject("ButtonItem60.Image"), System.Drawing.Image)
        Me.ButtonItem60.ImagePaddingHorizontal = 0
        Me.ButtonItem60.ImagePaddingVertical = 0
        Me.ButtonItem60.Name = "ButtonItem60"
        Me.ButtonItem60.Text = " 2 / 3 / 1"
        Me.ButtonItem60.Tooltip = " 2 / 3 / 1"
        '
        'ButtonItem61
        '
        Me.ButtonItem61.HoverImage = CType(resources.GetObject("ButtonItem61.HoverImage"), System.Drawing.Image)
        Me.ButtonItem61.Image = CType(resources.GetObject("ButtonItem61.Image"), System.Drawing.Image)
        Me.ButtonItem61.ImagePaddingHorizontal = 0
        Me.ButtonItem61.ImagePaddingVertical = 0
        Me.ButtonItem61.Name = "ButtonItem61"
        Me.ButtonItem61.Text = " 2 / 3 / 2"
        Me.ButtonItem61.Tooltip = " 2 / 3 / 2"
        '
        'ButtonItem62
        '
        Me.ButtonItem62.HoverImage = CType(resources.GetObject("ButtonItem62.HoverImage"), System.Drawing.Image)
        Me.ButtonItem62.Image = CType(resources.GetObject("ButtonItem62.Image"), System.Drawing.Image)
        Me.ButtonItem62.ImagePaddingHorizontal = 0
        Me.ButtonItem62.ImagePaddingVertical = 0
        Me.ButtonItem62.Name = "ButtonItem62"
        Me.ButtonItem62.Text = " 2 / 3 / 3"
        Me.ButtonItem62.Tooltip = " 2 / 3 / 3"
        '
        'ButtonItem63
        '
        Me.ButtonItem63.HoverImage = CType(resources.GetObject("ButtonItem63.HoverImage"), System.Drawing.Image)
        Me.ButtonItem63.Image = CType(resources.GetObject("ButtonItem63.Image"), System.Drawing.Image)
        Me.ButtonItem63.ImagePaddingHorizontal = 0
        Me.ButtonItem63.ImagePaddingVertical = 0
        Me.ButtonItem63.Name = "ButtonItem63"
        Me.ButtonItem63.Text = " 2 / 3 / 4"
        Me.ButtonItem63.Tooltip = " 2 / 3 / 4"
        '
        'ButtonItem64
        '
        Me.ButtonItem64.HoverImage = CType(resources.GetObject("ButtonItem64.HoverImage"), System.Drawing.Image)
        Me.ButtonItem64.Image = CType(resources.GetObject("ButtonItem64.Image"), System.Drawing.Image)
        Me.ButtonItem64.ImagePaddingHorizontal = 0
        Me.ButtonItem64.ImagePaddingVertical = 0
        Me.ButtonItem64.Name = "ButtonItem64"
        Me.ButtonItem64.Text = " 2 / 3 / 5"
        Me.ButtonItem64.Tooltip = " 2 / 3 / 5"
        '
        'ButtonItem65
        '
        Me.ButtonItem65.HoverImage = CType(resources.GetObject("ButtonItem65.HoverImage"), System.Drawing.Image)
        Me.ButtonItem65.Image = CType(resources.GetObject("ButtonItem65.Image"), System.Drawing.Image)
        Me.ButtonItem65.ImagePaddingHorizontal = 0
        Me.ButtonItem65.ImagePaddingVertical = 0
        Me.ButtonItem65.Name = "ButtonItem65"
        Me.ButtonItem65.Text = " 2 / 3 / 6"
        Me.ButtonItem65.Tooltip = " 2 / 3 / 6"
        '
        'ButtonItem66
        '
        Me.ButtonItem66.HoverImage = CType(resources.GetObject("ButtonItem66.HoverImage"), System.Drawing.Image)
        Me.ButtonItem66.Image = CType(resources.GetObject("ButtonItem66.Image"), System.Drawing.Image)
        Me.ButtonItem66.ImagePaddingHorizontal = 0
        Me.ButtonItem66.ImagePaddingVertical = 0
        Me.ButtonItem66.Name = "ButtonItem66"
        Me.ButtonItem66.Text = " 2 / 3 / 7"
        Me.ButtonItem66.Tooltip = " 2 / 3 / 7"
        '
        'ButtonItem67
        '
        Me.ButtonItem67.HoverImage = CType(resources.GetObject("ButtonItem67.HoverImage"), System.Drawing.Image)
        Me.ButtonItem67.Image = CType(resources.GetObject("ButtonItem67.Image"), System.Drawing.Image)
        Me.ButtonItem67.ImagePaddingHorizontal = 0
        Me.ButtonItem67.ImagePaddingVertical = 0
        Me.ButtonItem67.Name = "ButtonItem67"
        Me.ButtonItem67.Text = " 2 / 3 / 8"
        Me.ButtonItem67.Tooltip = " 2 / 3 / 8"
        '
        'ButtonItem93
        '
        Me.ButtonItem93.HoverImage = CType(resources.GetObject("ButtonItem93.HoverImage"), System.Drawing.Image)
        Me.ButtonItem93.Image = CType(resources.GetObject("ButtonItem93.Image"), System.Drawing.Image)
        Me.ButtonItem93.ImagePaddingHorizontal = 0
        Me.ButtonItem93.ImagePaddingVertical = 0
        Me.ButtonItem93.Name = "ButtonItem93"
        Me.ButtonItem93.Text = " 2 / 3 / 9"
        Me.ButtonItem93.Tooltip = " 2 / 3 / 9"
        '
        'ButtonItem94
        '
        Me.ButtonItem94.HoverImage = CType(resources.GetObject("ButtonItem94.HoverImage"), System.Drawing.Image)
        Me.ButtonItem94.Image = CType(resources.GetObject("ButtonItem94.Image"), System.Drawing.Image)
        Me.ButtonItem94.ImagePaddingHorizontal = 0
        Me.ButtonItem94.ImagePaddingVertical = 0
        Me.ButtonItem94.Name = "ButtonItem94"
        Me.ButtonItem94.Text = " 2 / 3 / 10"
        Me.ButtonItem94.Tooltip = " 2 / 3 / 10"
        '
        'ItemContainer16
        '
        Me.ItemContainer16.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer16.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer16.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer16.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer16.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer16.Name = "ItemContainer16"
        Me.ItemContainer16.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem95, Me.ButtonItem96, Me.ButtonItem97, Me.ButtonItem98, Me.ButtonItem99, Me.ButtonItem100, Me.ButtonItem101, Me.ButtonItem102, Me.ButtonItem103, Me.ButtonItem104})
        Me.ItemContainer16.Text = "dortaza.com"
        '
        'ButtonItem95
        '
        Me.ButtonItem95.HoverImage = CType(resources.GetObject("ButtonItem95.HoverImage"), System.Drawing.Image)
        Me.ButtonItem95.Image = CType(resources.GetObject("ButtonItem95.Image"), System.Drawing.Image)
        Me.ButtonItem95.ImagePaddingHorizontal = 0
        Me.ButtonItem95.ImagePaddingVertical = 0
        Me.ButtonItem95.Name = "ButtonItem95"
        Me.ButtonItem95.Text = " 2 / 4 / 1 "
        Me.ButtonItem95.Tooltip = " 2 / 4 / 1"
        '
        'ButtonItem96
        '
        Me.ButtonItem96.HoverImage = CType(resources.GetObject("ButtonItem96.HoverImage"), System.Drawing.Image)
        Me.ButtonItem96.Image = CType(resources.GetObject("ButtonItem96.Image"), System.Drawing.Image)
        Me.ButtonItem96.ImagePaddingHorizontal = 0
        Me.ButtonItem96.ImagePaddingVertical = 0
        Me.ButtonItem96.Name = "ButtonItem96"
        Me.ButtonItem96.Text = " 2 / 4 / 2"
        Me.ButtonItem96.Tooltip = " 2 / 4 / 2"
        '
        'ButtonItem97
        '
        Me.ButtonItem97.HoverImage = CType(resources.GetObject("ButtonItem97.HoverImage"), System.Drawing.Image)
        Me.ButtonItem97.Image = CType(resources.GetObject("ButtonItem97.Image"), System.Drawing.Image)
        Me.ButtonItem97.ImagePaddingHorizontal = 0
        Me.ButtonItem97.ImagePaddingVertical = 0
        Me.ButtonItem97.Name = "ButtonItem97"
        Me.ButtonItem97.Text = " 2 / 4 / 3"
        Me.ButtonItem97.Tooltip = " 2 / 4 / 3"
        '
        'ButtonItem98
        '
        Me.ButtonItem98.HoverImage = CType(resources.GetObject("ButtonItem98.HoverImage"), System.Drawing.Image)
        Me.ButtonItem98.Image = CType(resources.GetObject("ButtonItem98.Image"), System.Drawing.Image)
        Me.ButtonItem98.ImagePaddingHorizontal = 0
        Me.ButtonItem98.ImagePaddingVertical = 0
        Me.ButtonItem98.Name = "ButtonItem98"
        Me.ButtonItem98.Text = " 2 / 4 / 4"
        Me.ButtonItem98.Tooltip = " 2 / 4 / 4"
        '
        'ButtonItem99
        '
        Me.ButtonItem99.HoverImage = CType(resources.GetObject("ButtonItem99.HoverImage"), System.Drawing.Image)
        Me.ButtonItem99.Image = CType(resources.GetObject("ButtonItem99.Image"), System.Drawing.Image)
        Me.ButtonItem99.ImagePaddingHorizontal = 0
        Me.ButtonItem99.ImagePaddingVertical = 0
        Me.ButtonItem99.Name = "ButtonItem99"
        Me.ButtonItem99.Text = " 2 / 4 / 5"
        Me.ButtonItem99.Tooltip = " 2 / 4 / 5"
        '
        'ButtonItem100
        '
        Me.ButtonItem100.HoverImage = CType(resources.GetObject("ButtonItem100.HoverImage"), System.Drawing.Image)
        Me.ButtonItem100.Image = CType(resources.GetObject("ButtonItem100.Image"), System.Drawing.Image)
        Me.ButtonItem100.ImagePaddingHorizontal = 0
        Me.ButtonItem100.ImagePaddingVertical = 0
        Me.ButtonItem100.Name = "ButtonItem100"
        Me.ButtonItem100.Text = " 2 / 4 / 6"
        Me.ButtonItem100.Tooltip = " 2 / 4 / 6"
        '
        'ButtonItem101
        '
        Me.ButtonItem101.HoverImage = CType(resources.GetObject("ButtonItem101.HoverImage"), System.Drawing.Image)
        Me.ButtonItem101.Image = CType(resources.GetObject("ButtonItem101.Image"), System.Drawing.Image)
        Me.ButtonItem101.ImagePaddingHorizontal = 0
        Me.ButtonItem101.ImagePaddingVertical = 0
        Me.ButtonItem101.Name = "ButtonItem101"
        Me.ButtonItem101.Text = " 2 / 4 / 7"
        Me.ButtonItem101.Tooltip = " 2 / 4 / 7"
        '
        'ButtonItem102
        '
        Me.ButtonItem102.HoverImage = CType(resources.GetObject("ButtonItem102.HoverImage"), System.Drawing.Image)
        Me.ButtonItem102.Image = CType(resources.GetObject("ButtonItem102.Image"), System.Drawing.Image)
        Me.ButtonItem102.ImagePaddingHorizontal = 0
        Me.ButtonItem102.ImagePaddingVertical = 0
        Me.ButtonItem102.Name = "ButtonItem102"
        Me.ButtonItem102.Text = " 2 / 4 / 8"
        Me.ButtonItem102.Tooltip = " 2 / 4 / 8"
        '
        'ButtonItem103
        '
        Me.ButtonItem103.HoverImage = CType(resources.GetObject("ButtonItem103.HoverImage"), System.Drawing.Image)
        Me.ButtonItem103.Image = CType(resources.GetObject("ButtonItem103.Image"), System.Drawing.Image)
        Me.ButtonItem103.ImagePaddingHorizontal = 0
        Me.ButtonItem103.ImagePaddingVertical = 0
        Me.ButtonItem103.Name = "ButtonItem103"
        Me.ButtonItem103.Text = " 2 / 4 / 9"
        Me.ButtonItem103.Tooltip = " 2 / 4 / 9"
        '
        'ButtonItem104
        '
        Me.ButtonItem104.HoverImage = CType(resources.GetObject("ButtonItem104.HoverImage"), System.Drawing.Image)
        Me.ButtonItem104.Image = CType(resources.GetObject("ButtonItem104.Image"), System.Drawing.Image)
        Me.ButtonItem104.ImagePaddingHorizontal = 0
        Me.ButtonItem104.ImagePaddingVertical = 0
        Me.ButtonItem104.Name = "ButtonItem104"
        Me.ButtonItem104.Text = " 2 / 4 / 10"
        Me.ButtonItem104.Tooltip = " 2 / 4 / 10"
        '
        'ItemContainer17
        '
        Me.ItemContainer17.Name = "ItemContainer17"
        Me.ItemContainer17.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem11})
        Me.LabelItem11.Name = "LabelItem11"
        Me.LabelItem11.Text = "LabelItem11"
        Me.LabelItem11.Visible = False
        '
        'Office2007StartButton4
        '
        Me.Office2007StartButton4.AutoExpandOnClick = True
        Me.Office2007StartButton4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Office2007StartButton4.CanCustomize = False
        Me.Office2007StartButton4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Office2007StartButton4.FixedSize = New System.Drawing.Size(25, 18)
        Me.Office2007StartButton4.HotFontBold = True
        Me.Office2007StartButton4.HotForeColor = System.Drawing.Color.Red
        Me.Office2007StartButton4.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.Office2007StartButton4.Icon = CType(resources.GetObject("Office2007StartButton4.Icon"), System.Drawing.Icon)
        Me.Office2007StartButton4.ImagePaddingHorizontal = 2
        Me.Office2007StartButton4.ImagePaddingVertical = 2
        Me.Office2007StartButton4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Office2007StartButton4.Name = "Office2007StartButton4"
        Me.Office2007StartButton4.PopupAnimation = DevComponents.DotNetBar.ePopupAnimation.SystemDefault
        Me.Office2007StartButton4.PopupFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Office2007StartButton4.PopupSide = DevComponents.DotNetBar.ePopupSide.Top
        Me.Office2007StartButton4.PulseSpeed = 5
        Me.Office2007StartButton4.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(5, 0, 0, 5)
        Me.Office2007StartButton4.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltA)
        Me.Office2007StartButton4.ShowSubItems = False
        Me.Office2007StartButton4.SplitButton = True
        Me.Office2007StartButton4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer19})
        Me.Office2007StartButton4.SubItemsExpandWidth = 5
        Me.Office2007StartButton4.Text = "Nao"
        Me.Office2007StartButton4.Visible = False
        '
        'ItemContainer19
        '
        Me.ItemContainer19.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.ItemContainer19.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemContainer19.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer19.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer19.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer19.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer19.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer19.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ItemContainer19.BackgroundStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemContainer19.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer19.Name = "ItemContainer19"
        Me.ItemContainer19.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem2, Me.ItemContainer20, Me.ItemContainer31})
        Me.ItemContainer19.Text = "dortaza.com"
        '
        'LabelItem2
        '
        Me.LabelItem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelItem2.ForeColor = System.Drawing.Color.White
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Text = " จองพื้นที่แสดงแบนเนอร์ ที่ : dortaza.com"
        '
        'ItemContainer20
        '
        Me.ItemContainer20.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer20.ItemSpacing = 0
        Me.ItemContainer20.Name = "ItemContainer20"
        Me.ItemContainer20.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer21, Me.ItemContainer28, Me.ItemContainer29, Me.ItemContainer30})
        '
        'ItemContainer21
        '
        Me.ItemContainer21.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer21.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer21.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer21.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer21.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer21.Name = "ItemContainer21"
        Me.ItemContainer21.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem105, Me.ButtonItem106, Me.ButtonItem107, Me.ButtonItem108, Me.ButtonItem109, Me.ButtonItem110, Me.ButtonItem111, Me.ButtonItem112, Me.ButtonItem113, Me.ButtonItem114})
        Me.ItemContainer21.Text = "dortaza.com"
        '
        'ButtonItem105
        '
        Me.ButtonItem105.HoverImage = CType(resources.GetObject("ButtonItem105.HoverImage"), System.Drawing.Image)
        Me.ButtonItem105.Image = CType(resources.GetObject("ButtonItem105.Image"), System.Drawing.Image)
        Me.ButtonItem105.ImagePaddingHorizontal = 0
        Me.ButtonItem105.ImagePaddingVertical = 0
        Me.ButtonItem105.Name = "ButtonItem105"
        Me.ButtonItem105.Text = " 3 / 1 / 1"
        Me.ButtonItem105.Tooltip = " 3 / 1 / 1"
        '
        'ButtonItem106
        '
        Me.ButtonItem106.HoverImage = CType(resources.GetObject("ButtonItem106.HoverImage"), System.Drawing.Image)
        Me.ButtonItem106.Image = CType(resources.GetObject("ButtonItem106.Image"), System.Drawing.Image)
        Me.ButtonItem106.ImagePaddingHorizontal = 0
        Me.ButtonItem106.ImagePaddingVertical = 0
        Me.ButtonItem106.Name = "ButtonItem106"
        Me.ButtonItem106.Text = " 3 / 1 / 2"
        Me.ButtonItem106.Tooltip = " 3 / 1 / 2"
        '
        'ButtonItem107
        '
        Me.ButtonItem107.HoverImage = CType(resources.GetObject("ButtonItem107.HoverImage"), System.Drawing.Image)
        Me.ButtonItem107.Image = CType(resources.GetObject("ButtonItem107.Image"), System.Drawing.Image)
        Me.ButtonItem107.ImagePaddingHorizontal = 0
        Me.ButtonItem107.ImagePaddingVertical = 0
        Me.ButtonItem107.Name = "ButtonItem107"
        Me.ButtonItem107.Text = " 3 / 1 / 3"
        Me.ButtonItem107.Tooltip = " 3 / 1 / 3"
        '
        'ButtonItem108
        '
        Me.ButtonItem108.HoverImage = CType(resources.GetObject("ButtonItem108.HoverImage"), System.Drawing.Image)
        Me.ButtonItem108.Image = CType(resources.GetObject("ButtonItem108.Image"), System.Drawing.Image)
        Me.ButtonItem108.ImagePaddingHorizontal = 0
        Me.ButtonItem108.ImagePaddingVertical = 0
        Me.ButtonItem108.Name = "ButtonItem108"
        Me.ButtonItem108.Text = " 3 / 1 / 4"
        Me.ButtonItem108.Tooltip = " 3 / 1 / 4"
        '
        'ButtonItem109
        '
        Me.ButtonItem109.HoverImage = CType(resources.GetObject("ButtonItem109.HoverImage"), System.Drawing.Image)
        Me.ButtonItem109.Image = CType(resources.GetObject("ButtonItem109.Image"), System.Drawing.Image)
        Me.ButtonItem109.ImagePaddingHorizontal = 0
        Me.ButtonItem109.ImagePaddingVertical = 0
        Me.ButtonItem109.Name = "ButtonItem109"
        Me.ButtonItem109.Text = " 3 / 1 / 5"
        Me.ButtonItem109.Tooltip = " 3 / 1 / 5"
        '
        'ButtonItem110
        '
        Me.ButtonItem110.HoverImage = CType(resources.GetObject("ButtonItem110.HoverImage"), System.Drawing.Image)
        Me.ButtonItem110.Image = CType(resources.GetObject("ButtonItem110.Image"), System.Drawing.Image)
        Me.ButtonItem110.ImagePaddingHorizontal = 0
        Me.ButtonItem110.ImagePaddingVertical = 0
        Me.ButtonItem110.Name = "ButtonItem110"
        Me.ButtonItem110.Text = " 3 / 1 / 6"
        Me.ButtonItem110.Tooltip = " 3 / 1 / 6"
        '
        'ButtonItem111
        '
        Me.ButtonItem111.HoverImage = CType(resources.GetObject("ButtonItem111.HoverImage"), System.Drawing.Image)
        Me.ButtonItem111.Image = CType(resources.GetObject("ButtonItem111.Image"), System.Drawing.Image)
        Me.ButtonItem111.ImagePaddingHorizontal = 0
        Me.ButtonItem111.ImagePaddingVertical = 0
        Me.ButtonItem111.Name = "ButtonItem111"
        Me.ButtonItem111.Text = " 3 / 1 / 7"
        Me.ButtonItem111.Tooltip = " 3 / 1 / 7"
        '
        'ButtonItem112
        '
        Me.ButtonItem112.HoverImage = CType(resources.GetObject("ButtonItem112.HoverImage"), System.Drawing.Image)
        Me.ButtonItem112.Image = CType(resources.GetObject("ButtonItem112.Image"), System.Drawing.Image)
        Me.ButtonItem112.ImagePaddingHorizontal = 0
        Me.ButtonItem112.ImagePaddingVertical = 0
        Me.ButtonItem112.Name = "ButtonItem112"
        Me.ButtonItem112.Text = " 3 / 1 / 8"
        Me.ButtonItem112.Tooltip = " 3 / 1 / 8"
        '
        'ButtonItem113
        '
        Me.ButtonItem113.HoverImage = CType(resources.GetObject("ButtonItem113.HoverImage"), System.Drawing.Image)
        Me.ButtonItem113.Image = CType(resources.GetObject("ButtonItem113.Image"), System.Drawing.Image)
        Me.ButtonItem113.ImagePaddingHorizontal = 0
        Me.ButtonItem113.ImagePaddingVertical = 0
        Me.ButtonItem113.Name = "ButtonItem113"
        Me.ButtonItem113.Text = " 3 / 1 / 9"
        Me.ButtonItem113.Tooltip = " 3 / 1 / 9"
        '
        'ButtonItem114
        '
        Me.ButtonItem114.HoverImage = CType(resources.GetObject("ButtonItem114.HoverImage"), System.Drawing.Image)
        Me.ButtonItem114.Image = CType(resources.GetObject("ButtonItem114.Image"), System.Drawing.Image)
        Me.ButtonItem114.ImagePaddingHorizontal = 0
        Me.ButtonItem114.ImagePaddingVertical = 0
        Me.ButtonItem114.Name = "ButtonItem114"
        Me.ButtonItem114.Text = " 3 / 1 / 10"
        Me.ButtonItem114.Tooltip = " 3 / 1 / 10"
        '
        'ItemContainer28
        '
        Me.ItemContainer28.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer28.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer28.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer28.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer28.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer28.Name = "ItemContainer28"
        Me.ItemContainer28.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem115, Me.ButtonItem116, Me.ButtonItem117, Me.ButtonItem118, Me.ButtonItem119, Me.ButtonItem120, Me.ButtonItem121, Me.ButtonItem122, Me.ButtonItem123, Me.ButtonItem124})
        Me.ItemContainer28.Text = "dortaza.com"
        '
        'ButtonItem115
        '
        Me.ButtonItem115.HoverImage = CType(resources.GetObject("ButtonItem115.HoverImage"), System.Drawing.Image)
        Me.ButtonItem115.Image = CType(resources.GetObject("ButtonItem115.Image"), System.Drawing.Image)
        Me.ButtonItem115.ImagePaddingHorizontal = 0
        Me.ButtonItem115.ImagePaddingVertical = 0
        Me.ButtonItem115.Name = "ButtonItem115"
        Me.ButtonItem115.Text = " 3 / 2 / 1"
        Me.ButtonItem115.Tooltip = " 3 / 2 / 1"
        '
        'ButtonItem116
        '
        Me.ButtonItem116.HoverImage = CType(resources.GetObject("ButtonItem116.HoverImage"), System.Drawing.Image)
        Me.ButtonItem116.Image = CType(resources.GetObject("ButtonItem116.Image"), System.Drawing.Image)
        Me.ButtonItem116.ImagePaddingHorizontal = 0
        Me.ButtonItem116.ImagePaddingVertical = 0
        Me.ButtonItem116.Name = "ButtonItem116"
        Me.ButtonItem116.Text = " 3 / 2 / 2"
        Me.ButtonItem116.Tooltip = " 3 / 2 / 2"
        '
        'ButtonItem117
        '
        Me.ButtonItem117.HoverImage = CType(resources.GetObject("ButtonItem117.HoverImage"), System.Drawing.Image)
        Me.ButtonItem117.Image = CType(resources.GetObject("ButtonItem117.Image"), System.Drawing.Image)
        Me.ButtonItem117.ImagePaddingHorizontal = 0
        Me.ButtonItem117.ImagePaddingVertical = 0
        Me.ButtonItem117.Name = "ButtonItem117"
        Me.ButtonItem117.Text = " 3 / 2 / 3"
        Me.ButtonItem117.Tooltip = " 3 / 2 / 3"
        '
        'ButtonItem118
        '
        Me.ButtonItem118.HoverImage = CType(resources.GetObject("ButtonItem118.HoverImage"), System.Drawing.Image)
        Me.ButtonItem118.Image = CType(resources.GetObject("ButtonItem118.Image"), System.Drawing.Image)
        Me.ButtonItem118.ImagePaddingHorizontal = 0
        Me.ButtonItem118.ImagePaddingVertical = 0
        Me.ButtonItem118.Name = "ButtonItem118"
        Me.ButtonItem118.Text = " 3 / 2 / 4"
        Me.ButtonItem118.Tooltip = " 3 / 2 / 4"
        '
        'ButtonItem119
        '
        Me.ButtonItem119.HoverImage = CType(resources.GetObject("ButtonItem119.HoverImage"), System.Drawing.Image)
        Me.ButtonItem119.Image = CType(resources.GetObject("ButtonItem119.Image"), System.Drawing.Image)
        Me.ButtonItem119.ImagePaddingHorizontal = 0
        Me.ButtonItem119.ImagePaddingVertical = 0
        Me.ButtonItem119.Name = "ButtonItem119"
        Me.ButtonItem119.Text = " 3 / 2 / 5"
        Me.ButtonItem119.Tooltip = " 3 / 2 / 5"
        '
        'ButtonItem120
        '
        Me.ButtonItem120.HoverImage = CType(resources.GetObject("ButtonItem120.HoverImage"), System.Drawing.Image)
        Me.ButtonItem120.Image = CType(resources.GetObject("ButtonItem120.Image"), System.Drawing.Image)
        Me.ButtonItem120.ImagePaddingHorizontal = 0
        Me.ButtonItem120.ImagePaddingVertical = 0
        Me.ButtonItem120.Name = "ButtonItem120"
        Me.ButtonItem120.Text = " 3 / 2 / 6"
        Me.ButtonItem120.Tooltip = " 3 / 2 / 6"
        '
        'ButtonItem121
        '
        Me.ButtonItem121.HoverImage = CType(resources.GetObject("ButtonItem121.HoverImage"), System.Drawing.Image)
        Me.ButtonItem121.Image = CType(resources.GetObject("ButtonItem121.Image"), System.Drawing.Image)
        Me.ButtonItem121.ImagePaddingHorizontal = 0
        Me.ButtonItem121.ImagePaddingVertical = 0
        Me.ButtonItem121.Name = "ButtonItem121"
        Me.ButtonItem121.Text = " 3 / 2 / 7"
        Me.ButtonItem121.Tooltip = " 3 / 2 / 7"
        '
        'ButtonItem122
        '
        Me.ButtonItem122.HoverImage = CType(resources.GetObject("ButtonItem122.HoverImage"), System.Drawing.Image)
        Me.ButtonItem122.Image = CType(resources.GetObject("ButtonItem122.Image"), System.Drawing.Image)
        Me.ButtonItem122.ImagePaddingHorizontal = 0
        Me.ButtonItem122.ImagePaddingVertical = 0
        Me.ButtonItem122.Name = "ButtonItem122"
        Me.ButtonItem122.Text = " 3 / 2 / 8"
        Me.ButtonItem122.Tooltip = " 3 / 2 / 8"
        '
        'ButtonItem123
        '
        Me.ButtonItem123.HoverImage = CType(resources.GetObject("ButtonItem123.HoverImage"), System.Drawing.Image)
        Me.ButtonItem123.Image = CType(resources.GetObject("ButtonItem123.Image"), System.Drawing.Image)
        Me.ButtonItem123.ImagePaddingHorizontal = 0
        Me.ButtonItem123.ImagePaddingVertical = 0
        Me.ButtonItem123.Name = "ButtonItem123"
        Me.ButtonItem123.Text = " 3 / 2 / 9"
        Me.ButtonItem123.Tooltip = " 3 / 2 / 9"
        '
        'ButtonItem124
        '
        Me.ButtonItem124.HoverImage = CType(resources.GetObject("ButtonItem124.HoverImage"), System.Drawing.Image)
        Me.ButtonItem124.Image = CType(resources.GetObject("ButtonItem124.Image"), System.Drawing.Image)
        Me.ButtonItem124.ImagePaddingHorizontal = 0
        Me.ButtonItem124.ImagePaddingVertical = 0
        Me.ButtonItem124.Name = "ButtonItem124"
        Me.ButtonItem124.Text = " 3 / 2 / 10"
        Me.ButtonItem124.Tooltip = " 3 / 2 / 10"
        '
        'ItemContainer29
        '
        Me.ItemContainer29.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer29.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer29.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer29.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer29.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer29.Name = "ItemContainer29"
        Me.ItemContainer29.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem125, Me.ButtonItem126, Me.ButtonItem127, Me.ButtonItem128, Me.ButtonItem129, Me.ButtonItem130, Me.ButtonItem131, Me.ButtonItem132, Me.ButtonItem133, Me.ButtonItem134})
        Me.ItemContainer29.Text = "dortaza.com"
        '
        'ButtonItem125
        '
        Me.ButtonItem125.HoverImage = CType(resources.GetObject("ButtonItem125.HoverImage"), System.Drawing.Image)
        Me.ButtonItem125.Image = CType(resources.GetObject("ButtonItem125.Image"), System.Drawing.Image)
        Me.ButtonItem125.ImagePaddingHorizontal = 0
        Me.ButtonItem125.ImagePaddingVertical = 0
        Me.ButtonItem125.Name = "ButtonItem125"
        Me.ButtonItem125.Text = " 3 / 3 / 1"
        Me.ButtonItem125.Tooltip = " 3 / 3 / 1"
        '
        'ButtonItem126
        '
        Me.ButtonItem126.HoverImage = CType(resources.GetObject("ButtonItem126.HoverImage"), System.Drawing.Image)
        Me.ButtonItem126.Image = CType(resources.GetObject("ButtonItem126.Image"), System.Drawing.Image)
        Me.ButtonItem126.ImagePaddingHorizontal = 0
        Me.ButtonItem126.ImagePaddingVertical = 0
        Me.ButtonItem126.Name = "ButtonItem126"
        Me.ButtonItem126.Text = " 3 / 3 / 2"
        Me.ButtonItem126.Tooltip = " 3 / 3 / 2"
        '
        'ButtonItem127
        '
        Me.ButtonItem127.HoverImage = CType(resources.GetObject("ButtonItem127.HoverImage"), System.Drawing.Image)
        Me.ButtonItem127.Image = CType(resources.GetObject("ButtonItem127.Image"), System.Drawing.Image)
        Me.ButtonItem127.ImagePaddingHorizontal = 0
        Me.ButtonItem127.ImagePaddingVertical = 0
        Me.ButtonItem127.Name = "ButtonItem127"
        Me.ButtonItem127.Text = " 3 / 3 / 3"
        Me.ButtonItem127.Tooltip = " 3 / 3 / 3"
        '
        'ButtonItem128
        '
        Me.ButtonItem128.HoverImage = CType(resources.GetObject("ButtonItem128.HoverImage"), System.Drawing.Image)
        Me.ButtonItem128.Image = CType(resources.GetObject("ButtonItem128.Image"), System.Drawing.Image)
        Me.ButtonItem128.ImagePaddingHorizontal = 0
        Me.ButtonItem128.ImagePaddingVertical = 0
    End Sub
End Class
