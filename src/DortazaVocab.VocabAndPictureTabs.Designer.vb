Imports DevComponents.DotNetBar

Partial Class DortazaVocab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DortazaVocab))
        Me.RibbonBar26.AutoOverflowEnabled = True
        Me.RibbonBar26.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar26.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.VCbt_VocabSpell})
        Me.RibbonBar26.Location = New System.Drawing.Point(465, 0)
        Me.RibbonBar26.MinimumSize = New System.Drawing.Size(48, 60)
        Me.RibbonBar26.Name = "RibbonBar26"
        Me.RibbonBar26.Size = New System.Drawing.Size(48, 60)
        Me.RibbonBar26.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar26.TabIndex = 13
        Me.RibbonBar26.Text = "Spell"
        '
        '
        '
        Me.RibbonBar26.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar26.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'VCbt_VocabSpell
        '
        Me.VCbt_VocabSpell.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.VCbt_VocabSpell.HoverImage = CType(resources.GetObject("VCbt_VocabSpell.HoverImage"), System.Drawing.Image)
        Me.VCbt_VocabSpell.Image = CType(resources.GetObject("VCbt_VocabSpell.Image"), System.Drawing.Image)
        Me.VCbt_VocabSpell.ImagePaddingHorizontal = 8
        Me.VCbt_VocabSpell.Name = "VCbt_VocabSpell"
        Me.VCbt_VocabSpell.PressedImage = CType(resources.GetObject("VCbt_VocabSpell.PressedImage"), System.Drawing.Image)
        Me.VCbt_VocabSpell.SubItemsExpandWidth = 14
        Me.VCbt_VocabSpell.Tooltip = "  Spell Sound"
        '
        'RibbonBar18
        '
        Me.RibbonBar18.AutoOverflowEnabled = True
        Me.RibbonBar18.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar18.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.VCbt_VocabSound})
        Me.RibbonBar18.Location = New System.Drawing.Point(417, 0)
        Me.RibbonBar18.MinimumSize = New System.Drawing.Size(48, 60)
        Me.RibbonBar18.Name = "RibbonBar18"
        Me.RibbonBar18.Size = New System.Drawing.Size(48, 60)
        Me.RibbonBar18.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar18.TabIndex = 12
        Me.RibbonBar18.Text = "Sound"
        '
        '
        '
        Me.RibbonBar18.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar18.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'VCbt_VocabSound
        '
        Me.VCbt_VocabSound.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.VCbt_VocabSound.HoverImage = CType(resources.GetObject("VCbt_VocabSound.HoverImage"), System.Drawing.Image)
        Me.VCbt_VocabSound.Image = CType(resources.GetObject("VCbt_VocabSound.Image"), System.Drawing.Image)
        Me.VCbt_VocabSound.ImagePaddingHorizontal = 8
        Me.VCbt_VocabSound.Name = "VCbt_VocabSound"
        Me.VCbt_VocabSound.PressedImage = CType(resources.GetObject("VCbt_VocabSound.PressedImage"), System.Drawing.Image)
        Me.VCbt_VocabSound.SubItemsExpandWidth = 14
        Me.VCbt_VocabSound.Tooltip = "  Vocab Sound"
        '
        'RB_selectUpdownFont
        '
        Me.RB_selectUpdownFont.AutoOverflowEnabled = True
        Me.RB_selectUpdownFont.Controls.Add(Me.VCcb_CharacterSelect)
        Me.RB_selectUpdownFont.Dock = System.Windows.Forms.DockStyle.Left
        Me.RB_selectUpdownFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RB_selectUpdownFont.ForeColor = System.Drawing.Color.DarkGray
        Me.RB_selectUpdownFont.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ControlContainerItem3})
        Me.RB_selectUpdownFont.Location = New System.Drawing.Point(257, 0)
        Me.RB_selectUpdownFont.MinimumSize = New System.Drawing.Size(160, 60)
        Me.RB_selectUpdownFont.Name = "RB_selectUpdownFont"
        Me.RB_selectUpdownFont.Size = New System.Drawing.Size(160, 60)
        Me.RB_selectUpdownFont.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RB_selectUpdownFont.TabIndex = 11
        Me.RB_selectUpdownFont.Text = "Select Lowercase Or Uppercase "
        '
        '
        '
        Me.RB_selectUpdownFont.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RB_selectUpdownFont.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ToolTip1_Voic.SetToolTip(Me.RB_selectUpdownFont, "Select Lowercase Or Uppercase")
        '
        'VCcb_CharacterSelect
        '
        Me.VCcb_CharacterSelect.BackColor = System.Drawing.Color.Gray
        Me.VCcb_CharacterSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.VCcb_CharacterSelect.ForeColor = System.Drawing.Color.Gainsboro
        Me.VCcb_CharacterSelect.FormattingEnabled = True
        Me.VCcb_CharacterSelect.Items.AddRange(New Object() {"Normal             AaA", "Lowercase        aaa", "Propercase       Aaa", "Uppercase        AAA"})
        Me.VCcb_CharacterSelect.Location = New System.Drawing.Point(6, 10)
        Me.VCcb_CharacterSelect.Name = "VCcb_CharacterSelect"
        Me.VCcb_CharacterSelect.Size = New System.Drawing.Size(133, 23)
        Me.VCcb_CharacterSelect.TabIndex = 16
        Me.VCcb_CharacterSelect.Text = "Normal             AaA"
        Me.ToolTip1_Voic.SetToolTip(Me.VCcb_CharacterSelect, "Select Lowercase Or Uppercase")
        '
        'ControlContainerItem3
        '
        Me.ControlContainerItem3.AllowItemResize = False
        Me.ControlContainerItem3.Control = Me.VCcb_CharacterSelect
        Me.ControlContainerItem3.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem3.Name = "ControlContainerItem3"
        '
        'RibbonBar_select_V_W_M
        '
        Me.RibbonBar_select_V_W_M.AutoOverflowEnabled = True
        Me.RibbonBar_select_V_W_M.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar_select_V_W_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar_select_V_W_M.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.VCrd_Vocab, Me.VCrd_Word, Me.VCrd_Meaning})
        Me.RibbonBar_select_V_W_M.Location = New System.Drawing.Point(72, 0)
        Me.RibbonBar_select_V_W_M.MinimumSize = New System.Drawing.Size(185, 60)
        Me.RibbonBar_select_V_W_M.Name = "RibbonBar_select_V_W_M"
        Me.RibbonBar_select_V_W_M.Size = New System.Drawing.Size(185, 60)
        Me.RibbonBar_select_V_W_M.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar_select_V_W_M.TabIndex = 10
        Me.RibbonBar_select_V_W_M.Text = "Select"
        '
        '
        '
        Me.RibbonBar_select_V_W_M.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar_select_V_W_M.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'VCrd_Vocab
        '
        Me.VCrd_Vocab.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VCrd_Vocab.Checked = True
        Me.VCrd_Vocab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VCrd_Vocab.Name = "VCrd_Vocab"
        Me.VCrd_Vocab.Text = "Vocab"
        Me.VCrd_Vocab.TextColor = System.Drawing.Color.Black
        Me.VCrd_Vocab.Tooltip = " Typing Vocab"
        '
        'VCrd_Word
        '
        Me.VCrd_Word.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VCrd_Word.Name = "VCrd_Word"
        Me.VCrd_Word.Text = "Word"
        Me.VCrd_Word.TextColor = System.Drawing.Color.Black
        Me.VCrd_Word.Tooltip = " Typing Word"
        '
        'VCrd_Meaning
        '
        Me.VCrd_Meaning.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VCrd_Meaning.Name = "VCrd_Meaning"
        Me.VCrd_Meaning.Text = "Meaning"
        Me.VCrd_Meaning.TextColor = System.Drawing.Color.Black
        Me.VCrd_Meaning.Tooltip = " Typing Meaning"
        '
        'RibbonBar_VocabHide
        '
        Me.RibbonBar_VocabHide.AutoOverflowEnabled = True
        Me.RibbonBar_VocabHide.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar_VocabHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar_VocabHide.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.VCcb_VocabHiden})
        Me.RibbonBar_VocabHide.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar_VocabHide.MinimumSize = New System.Drawing.Size(69, 60)
        Me.RibbonBar_VocabHide.Name = "RibbonBar_VocabHide"
        Me.RibbonBar_VocabHide.Size = New System.Drawing.Size(69, 60)
        Me.RibbonBar_VocabHide.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar_VocabHide.TabIndex = 9
        Me.RibbonBar_VocabHide.Text = "Vocab Hide"
        '
        '
        '
        Me.RibbonBar_VocabHide.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar_VocabHide.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'VCcb_VocabHiden
        '
        Me.VCcb_VocabHiden.Name = "VCcb_VocabHiden"
        Me.VCcb_VocabHiden.Text = "Hide"
        Me.VCcb_VocabHiden.Tooltip = "Vocab Hide"
        '
        'RibbonPanel7
        '
        Me.RibbonPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel7.Controls.Add(Me.RibbonBar23)
        Me.RibbonPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel7.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel7.Name = "RibbonPanel7"
        Me.RibbonPanel7.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel7.Size = New System.Drawing.Size(525, 63)
        Me.RibbonPanel7.TabIndex = 7
        Me.RibbonPanel7.Visible = False
        '
        'RibbonBar23
        '
        Me.RibbonBar23.AutoOverflowEnabled = True
        Me.RibbonBar23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonBar23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar23.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.PTrd_PictureClose, Me.PTrd_Picture, Me.PTrd_PictureVocab, Me.PTrd_PictureWord, Me.PTrd_PictureMeaning, Me.PTrd_VWM, Me.bt_News, Me.Office2007StartButton6})
        Me.RibbonBar23.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar23.MaximumSize = New System.Drawing.Size(519, 60)
        Me.RibbonBar23.MinimumSize = New System.Drawing.Size(519, 60)
        Me.RibbonBar23.Name = "RibbonBar23"
        Me.RibbonBar23.OverflowButtonImage = CType(resources.GetObject("RibbonBar23.OverflowButtonImage"), System.Drawing.Image)
        Me.RibbonBar23.Size = New System.Drawing.Size(519, 60)
        Me.RibbonBar23.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar23.TabIndex = 8
        Me.RibbonBar23.Text = "Picturt + Vocab"
        '
        '
        '
        Me.RibbonBar23.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar23.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'PTrd_PictureClose
        '
        Me.PTrd_PictureClose.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.PTrd_PictureClose.Checked = True
        Me.PTrd_PictureClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PTrd_PictureClose.Name = "PTrd_PictureClose"
        Me.PTrd_PictureClose.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F12)
        Me.PTrd_PictureClose.Text = "Close"
        Me.PTrd_PictureClose.TextColor = System.Drawing.Color.Maroon
        Me.PTrd_PictureClose.Tooltip = "Close Picture"
        '
        'PTrd_Picture
        '
        Me.PTrd_Picture.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.PTrd_Picture.Name = "PTrd_Picture"
        Me.PTrd_Picture.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F7)
        Me.PTrd_Picture.Text = "Picture"
        Me.PTrd_Picture.TextColor = System.Drawing.Color.Olive
        Me.PTrd_Picture.Tooltip = "Picture"
        '
        'PTrd_PictureVocab
        '
        Me.PTrd_PictureVocab.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.PTrd_PictureVocab.Name = "PTrd_PictureVocab"
        Me.PTrd_PictureVocab.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F8)
        Me.PTrd_PictureVocab.Text = "P + Vocab"
        Me.PTrd_PictureVocab.TextColor = System.Drawing.Color.Green
        Me.PTrd_PictureVocab.Tooltip = "Picture + Vocab"
        '
        'PTrd_PictureWord
        '
        Me.PTrd_PictureWord.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.PTrd_PictureWord.Name = "PTrd_PictureWord"
        Me.PTrd_PictureWord.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F9)
        Me.PTrd_PictureWord.Text = "P + Word"
        Me.PTrd_PictureWord.TextColor = System.Drawing.Color.Brown
        Me.PTrd_PictureWord.Tooltip = "Picture + Word"
        '
        'PTrd_PictureMeaning
        '
        Me.PTrd_PictureMeaning.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.PTrd_PictureMeaning.Name = "PTrd_PictureMeaning"
        Me.PTrd_PictureMeaning.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F10)
        Me.PTrd_PictureMeaning.Text = "P + Meaning"
        Me.PTrd_PictureMeaning.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PTrd_PictureMeaning.Tooltip = "Picture + Meaning"
        '
        'PTrd_VWM
        '
        Me.PTrd_VWM.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.PTrd_VWM.Name = "PTrd_VWM"
        Me.PTrd_VWM.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F11)
        Me.PTrd_VWM.Text = "P + V + W + M"
        Me.PTrd_VWM.TextColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PTrd_VWM.Tooltip = "Picture + Vocab + Word + Meaning"
        '
        'bt_News
        '
        Me.bt_News.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.bt_News.FontBold = True
        Me.bt_News.ForeColor = System.Drawing.Color.Green
        Me.bt_News.HotForeColor = System.Drawing.Color.White
        Me.bt_News.ImagePaddingHorizontal = 8
        Me.bt_News.Name = "bt_News"
        Me.bt_News.SubItemsExpandWidth = 14
        Me.bt_News.Text = "News"
        Me.bt_News.Tooltip = " Dortaza Vacab News.  "
        '
        'Office2007StartButton6
        '
        Me.Office2007StartButton6.AutoExpandOnClick = True
        Me.Office2007StartButton6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.TextOnlyAlways
        Me.Office2007StartButton6.CanCustomize = False
        Me.Office2007StartButton6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.Office2007StartButton6.Enabled = False
        Me.Office2007StartButton6.FixedSize = New System.Drawing.Size(30, 18)
        Me.Office2007StartButton6.ForeColor = System.Drawing.Color.White
        Me.Office2007StartButton6.HotFontBold = True
        Me.Office2007StartButton6.HotForeColor = System.Drawing.Color.Red
        Me.Office2007StartButton6.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.Office2007StartButton6.Icon = CType(resources.GetObject("Office2007StartButton6.Icon"), System.Drawing.Icon)
        Me.Office2007StartButton6.ImagePaddingHorizontal = 2
        Me.Office2007StartButton6.ImagePaddingVertical = 2
        Me.Office2007StartButton6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.Office2007StartButton6.Name = "Office2007StartButton6"
        Me.Office2007StartButton6.PopupAnimation = DevComponents.DotNetBar.ePopupAnimation.SystemDefault
        Me.Office2007StartButton6.PopupFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Office2007StartButton6.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.Office2007StartButton6.PulseSpeed = 5
        Me.Office2007StartButton6.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(5, 0, 0, 5)
        Me.Office2007StartButton6.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.Office2007StartButton6.ShowSubItems = False
        Me.Office2007StartButton6.SplitButton = True
        Me.Office2007StartButton6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer33})
        Me.Office2007StartButton6.SubItemsExpandWidth = 5
        Me.Office2007StartButton6.Text = "Nao"
        Me.Office2007StartButton6.Visible = False
        '
        'ItemContainer33
        '
        Me.ItemContainer33.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.ItemContainer33.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemContainer33.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer33.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer33.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer33.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ItemContainer33.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer33.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ItemContainer33.BackgroundStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemContainer33.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer33.Name = "ItemContainer33"
        Me.ItemContainer33.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem14, Me.ItemContainer34, Me.ItemContainer39})
        Me.ItemContainer33.Text = "dortaza.com"
        '
        'LabelItem14
        '
        Me.LabelItem14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelItem14.ForeColor = System.Drawing.Color.White
        Me.LabelItem14.Name = "LabelItem14"
        Me.LabelItem14.Text = " จองพื้นที่แสดงแบร์เนอร์ ที่ : dortaza.com"
        '
        'ItemContainer34
        '
        Me.ItemContainer34.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer34.ItemSpacing = 0
        Me.ItemContainer34.Name = "ItemContainer34"
        Me.ItemContainer34.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer35, Me.ItemContainer36, Me.ItemContainer37, Me.ItemContainer38})
        '
        'ItemContainer35
        '
        Me.ItemContainer35.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer35.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer35.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer35.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer35.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer35.Name = "ItemContainer35"
        Me.ItemContainer35.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem82, Me.ButtonItem145, Me.ButtonItem146, Me.ButtonItem147, Me.ButtonItem148, Me.ButtonItem149, Me.ButtonItem150, Me.ButtonItem151, Me.ButtonItem152, Me.ButtonItem153})
        Me.ItemContainer35.Text = "dortaza.com"
        '
        'ButtonItem82
        '
        Me.ButtonItem82.HoverImage = CType(resources.GetObject("ButtonItem82.HoverImage"), System.Drawing.Image)
        Me.ButtonItem82.Image = CType(resources.GetObject("ButtonItem82.Image"), System.Drawing.Image)
        Me.ButtonItem82.ImagePaddingHorizontal = 0
        Me.ButtonItem82.ImagePaddingVertical = 0
        Me.ButtonItem82.Name = "ButtonItem82"
        Me.ButtonItem82.Text = " 2 / 1 / 1"
        Me.ButtonItem82.Tooltip = " 2 / 1 / 1"
        '
        'ButtonItem145
        '
        Me.ButtonItem145.HoverImage = CType(resources.GetObject("ButtonItem145.HoverImage"), System.Drawing.Image)
        Me.ButtonItem145.Image = CType(resources.GetObject("ButtonItem145.Image"), System.Drawing.Image)
        Me.ButtonItem145.ImagePaddingHorizontal = 0
        Me.ButtonItem145.ImagePaddingVertical = 0
        Me.ButtonItem145.Name = "ButtonItem145"
        Me.ButtonItem145.Text = " 2 / 1 / 2"
        Me.ButtonItem145.Tooltip = " 2 / 1 / 2"
        '
        'ButtonItem146
        '
        Me.ButtonItem146.HoverImage = CType(resources.GetObject("ButtonItem146.HoverImage"), System.Drawing.Image)
        Me.ButtonItem146.Image = CType(resources.GetObject("ButtonItem146.Image"), System.Drawing.Image)
        Me.ButtonItem146.ImagePaddingHorizontal = 0
        Me.ButtonItem146.ImagePaddingVertical = 0
        Me.ButtonItem146.Name = "ButtonItem146"
        Me.ButtonItem146.Text = " 2 / 1 / 3"
        Me.ButtonItem146.Tooltip = " 2 / 1 / 3"
        '
        'ButtonItem147
        '
        Me.ButtonItem147.HoverImage = CType(resources.GetObject("ButtonItem147.HoverImage"), System.Drawing.Image)
        Me.ButtonItem147.Image = CType(resources.GetObject("ButtonItem147.Image"), System.Drawing.Image)
        Me.ButtonItem147.ImagePaddingHorizontal = 0
        Me.ButtonItem147.ImagePaddingVertical = 0
        Me.ButtonItem147.Name = "ButtonItem147"
        Me.ButtonItem147.Text = " 2 / 1 / 4"
        Me.ButtonItem147.Tooltip = " 2 / 1 / 4"
        '
        'ButtonItem148
        '
        Me.ButtonItem148.HoverImage = CType(resources.GetObject("ButtonItem148.HoverImage"), System.Drawing.Image)
        Me.ButtonItem148.Image = CType(resources.GetObject("ButtonItem148.Image"), System.Drawing.Image)
        Me.ButtonItem148.ImagePaddingHorizontal = 0
        Me.ButtonItem148.ImagePaddingVertical = 0
        Me.ButtonItem148.Name = "ButtonItem148"
        Me.ButtonItem148.Text = " 2 / 1 / 5"
        Me.ButtonItem148.Tooltip = " 2 / 1 / 5"
        '
        'ButtonItem149
        '
        Me.ButtonItem149.HoverImage = CType(resources.GetObject("ButtonItem149.HoverImage"), System.Drawing.Image)
        Me.ButtonItem149.Image = CType(resources.GetObject("ButtonItem149.Image"), System.Drawing.Image)
        Me.ButtonItem149.ImagePaddingHorizontal = 0
        Me.ButtonItem149.ImagePaddingVertical = 0
        Me.ButtonItem149.Name = "ButtonItem149"
        Me.ButtonItem149.Text = " 2 / 1 / 6"
        Me.ButtonItem149.Tooltip = " 2 / 1 / 6"
        '
        'ButtonItem150
        '
        Me.ButtonItem150.HoverImage = CType(resources.GetObject("ButtonItem150.HoverImage"), System.Drawing.Image)
        Me.ButtonItem150.Image = CType(resources.GetObject("ButtonItem150.Image"), System.Drawing.Image)
        Me.ButtonItem150.ImagePaddingHorizontal = 0
        Me.ButtonItem150.ImagePaddingVertical = 0
        Me.ButtonItem150.Name = "ButtonItem150"
        Me.ButtonItem150.Text = " 2 / 1 / 7"
        Me.ButtonItem150.Tooltip = " 2 / 1 / 7"
        '
        'ButtonItem151
        '
        Me.ButtonItem151.HoverImage = CType(resources.GetObject("ButtonItem151.HoverImage"), System.Drawing.Image)
        Me.ButtonItem151.Image = CType(resources.GetObject("ButtonItem151.Image"), System.Drawing.Image)
        Me.ButtonItem151.ImagePaddingHorizontal = 0
        Me.ButtonItem151.ImagePaddingVertical = 0
        Me.ButtonItem151.Name = "ButtonItem151"
        Me.ButtonItem151.Text = " 2 / 1 / 8"
        Me.ButtonItem151.Tooltip = " 2 / 1 / 8"
        '
        'ButtonItem152
        '
        Me.ButtonItem152.HoverImage = CType(resources.GetObject("ButtonItem152.HoverImage"), System.Drawing.Image)
        Me.ButtonItem152.Image = CType(resources.GetObject("ButtonItem152.Image"), System.Drawing.Image)
        Me.ButtonItem152.ImagePaddingHorizontal = 0
        Me.ButtonItem152.ImagePaddingVertical = 0
        Me.ButtonItem152.Name = "ButtonItem152"
        Me.ButtonItem152.Text = " 2 / 1 / 9"
        Me.ButtonItem152.Tooltip = " 2 / 1 / 9"
        '
        'ButtonItem153
        '
        Me.ButtonItem153.HoverImage = CType(resources.GetObject("ButtonItem153.HoverImage"), System.Drawing.Image)
        Me.ButtonItem153.Image = CType(resources.GetObject("ButtonItem153.Image"), System.Drawing.Image)
        Me.ButtonItem153.ImagePaddingHorizontal = 0
        Me.ButtonItem153.ImagePaddingVertical = 0
        Me.ButtonItem153.Name = "ButtonItem153"
        Me.ButtonItem153.Text = " 2 / 1 / 10"
        Me.ButtonItem153.Tooltip = " 2 / 1 / 10"
        '
        'ItemContainer36
        '
        Me.ItemContainer36.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer36.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer36.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer36.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer36.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer36.Name = "ItemContainer36"
        Me.ItemContainer36.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem154, Me.ButtonItem155, Me.ButtonItem156, Me.ButtonItem157, Me.ButtonItem158, Me.ButtonItem159, Me.ButtonItem160, Me.ButtonItem167, Me.ButtonItem177, Me.ButtonItem178})
        Me.ItemContainer36.Text = "dortaza.com"
        '
        'ButtonItem154
        '
        Me.ButtonItem154.HoverImage = CType(resources.GetObject("ButtonItem154.HoverImage"), System.Drawing.Image)
        Me.ButtonItem154.Image = CType(resources.GetObject("ButtonItem154.Image"), System.Drawing.Image)
        Me.ButtonItem154.ImagePaddingHorizontal = 0
        Me.ButtonItem154.ImagePaddingVertical = 0
        Me.ButtonItem154.Name = "ButtonItem154"
        Me.ButtonItem154.Text = " 2 / 2 / 1"
        Me.ButtonItem154.Tooltip = " 2 / 2 / 1"
        '
        'ButtonItem155
        '
        Me.ButtonItem155.HoverImage = CType(resources.GetObject("ButtonItem155.HoverImage"), System.Drawing.Image)
        Me.ButtonItem155.Image = CType(resources.GetObject("ButtonItem155.Image"), System.Drawing.Image)
        Me.ButtonItem155.ImagePaddingHorizontal = 0
        Me.ButtonItem155.ImagePaddingVertical = 0
        Me.ButtonItem155.Name = "ButtonItem155"
        Me.ButtonItem155.Text = " 2 / 2 / 2"
        Me.ButtonItem155.Tooltip = " 2 / 2 / 2"
        '
        'ButtonItem156
        '
        Me.ButtonItem156.HoverImage = CType(resources.GetObject("ButtonItem156.HoverImage"), System.Drawing.Image)
        Me.ButtonItem156.Image = CType(resources.GetObject("ButtonItem156.Image"), System.Drawing.Image)
        Me.ButtonItem156.ImagePaddingHorizontal = 0
        Me.ButtonItem156.ImagePaddingVertical = 0
        Me.ButtonItem156.Name = "ButtonItem156"
        Me.ButtonItem156.Text = " 2 / 2 / 3"
        Me.ButtonItem156.Tooltip = " 2 / 2 / 3"
        '
        'ButtonItem157
        '
        Me.ButtonItem157.HoverImage = CType(resources.GetObject("ButtonItem157.HoverImage"), System.Drawing.Image)
        Me.ButtonItem157.Image = CType(resources.GetObject("ButtonItem157.Image"), System.Drawing.Image)
        Me.ButtonItem157.ImagePaddingHorizontal = 0
        Me.ButtonItem157.ImagePaddingVertical = 0
        Me.ButtonItem157.Name = "ButtonItem157"
        Me.ButtonItem157.Text = " 2 / 2 / 4"
        Me.ButtonItem157.Tooltip = " 2 / 2 / 4"
        '
        'ButtonItem158
        '
        Me.ButtonItem158.HoverImage = CType(resources.GetObject("ButtonItem158.HoverImage"), System.Drawing.Image)
        Me.ButtonItem158.Image = CType(resources.GetObject("ButtonItem158.Image"), System.Drawing.Image)
        Me.ButtonItem158.ImagePaddingHorizontal = 0
        Me.ButtonItem158.ImagePaddingVertical = 0
        Me.ButtonItem158.Name = "ButtonItem158"
        Me.ButtonItem158.Text = " 2 / 2 / 5"
        Me.ButtonItem158.Tooltip = " 2 / 2 / 5"
        '
        'ButtonItem159
        '
        Me.ButtonItem159.HoverImage = CType(resources.GetObject("ButtonItem159.HoverImage"), System.Drawing.Image)
        Me.ButtonItem159.Image = CType(resources.GetObject("ButtonItem159.Image"), System.Drawing.Image)
        Me.ButtonItem159.ImagePaddingHorizontal = 0
        Me.ButtonItem159.ImagePaddingVertical = 0
        Me.ButtonItem159.Name = "ButtonItem159"
        Me.ButtonItem159.Text = " 2 / 2 / 6"
        Me.ButtonItem159.Tooltip = " 2 / 2 / 6"
        '
        'ButtonItem160
        '
        Me.ButtonItem160.HoverImage = CType(resources.GetObject("ButtonItem160.HoverImage"), System.Drawing.Image)
        Me.ButtonItem160.Image = CType(resources.GetObject("ButtonItem160.Image"), System.Drawing.Image)
        Me.ButtonItem160.ImagePaddingHorizontal = 0
        Me.ButtonItem160.ImagePaddingVertical = 0
        Me.ButtonItem160.Name = "ButtonItem160"
        Me.ButtonItem160.Text = " 2 / 2 / 7"
        Me.ButtonItem160.Tooltip = " 2 / 2 / 7"
        '
        'ButtonItem167
        '
        Me.ButtonItem167.HoverImage = CType(resources.GetObject("ButtonItem167.HoverImage"), System.Drawing.Image)
        Me.ButtonItem167.Image = CType(resources.GetObject("ButtonItem167.Image"), System.Drawing.Image)
        Me.ButtonItem167.ImagePaddingHorizontal = 0
        Me.ButtonItem167.ImagePaddingVertical = 0
        Me.ButtonItem167.Name = "ButtonItem167"
        Me.ButtonItem167.Text = " 2 / 2 / 8"
        Me.ButtonItem167.Tooltip = " 2 / 2 / 8"
        '
        'ButtonItem177
        '
        Me.ButtonItem177.HoverImage = CType(resources.GetObject("ButtonItem177.HoverImage"), System.Drawing.Image)
        Me.ButtonItem177.Image = CType(resources.GetObject("ButtonItem177.Image"), System.Drawing.Image)
        Me.ButtonItem177.ImagePaddingHorizontal = 0
        Me.ButtonItem177.ImagePaddingVertical = 0
        Me.ButtonItem177.Name = "ButtonItem177"
        Me.ButtonItem177.Text = " 2 / 2 / 9"
        Me.ButtonItem177.Tooltip = " 2 / 2 / 9"
        '
        'ButtonItem178
        '
        Me.ButtonItem178.HoverImage = CType(resources.GetObject("ButtonItem178.HoverImage"), System.Drawing.Image)
        Me.ButtonItem178.Image = CType(resources.GetObject("ButtonItem178.Image"), System.Drawing.Image)
        Me.ButtonItem178.ImagePaddingHorizontal = 0
        Me.ButtonItem178.ImagePaddingVertical = 0
        Me.ButtonItem178.Name = "ButtonItem178"
        Me.ButtonItem178.Text = " 2 / 2 / 10"
        Me.ButtonItem178.Tooltip = " 2 / 2 / 10"
        '
        'ItemContainer37
        '
        Me.ItemContainer37.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer37.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer37.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer37.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer37.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer37.Name = "ItemContainer37"
        Me.ItemContainer37.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem179, Me.ButtonItem180, Me.ButtonItem181, Me.ButtonItem182, Me.ButtonItem183, Me.ButtonItem184, Me.ButtonItem185, Me.ButtonItem186, Me.ButtonItem187, Me.ButtonItem188})
        Me.ItemContainer37.Text = "dortaza.com"
        '
        'ButtonItem179
        '
        Me.ButtonItem179.HoverImage = CType(resources.GetObject("ButtonItem179.HoverImage"), System.Drawing.Image)
        Me.ButtonItem179.Image = CType(resources.GetObject("ButtonItem179.Image"), System.Drawing.Image)
        Me.ButtonItem179.ImagePaddingHorizontal = 0
        Me.ButtonItem179.ImagePaddingVertical = 0
        Me.ButtonItem179.Name = "ButtonItem179"
        Me.ButtonItem179.Text = " 2 / 3 / 1"
        Me.ButtonItem179.Tooltip = " 2 / 3 / 1"
        '
        'ButtonItem180
        '
        Me.ButtonItem180.HoverImage = CType(resources.GetObject("ButtonItem180.HoverImage"), System.Drawing.Image)
        Me.ButtonItem180.Image = CType(resources.GetObject("ButtonItem180.Image"), System.Drawing.Image)
        Me.ButtonItem180.ImagePaddingHorizontal = 0
        Me.ButtonItem180.ImagePaddingVertical = 0
        Me.ButtonItem180.Name = "ButtonItem180"
        Me.ButtonItem180.Text = " 2 / 3 / 2"
        Me.ButtonItem180.Tooltip = " 2 / 3 / 2"
        '
        'ButtonItem181
        '
        Me.ButtonItem181.HoverImage = CType(resources.GetObject("ButtonItem181.HoverImage"), System.Drawing.Image)
        Me.ButtonItem181.Image = CType(resources.GetObject("ButtonItem181.Image"), System.Drawing.Image)
        Me.ButtonItem181.ImagePaddingHorizontal = 0
        Me.ButtonItem181.ImagePaddingVertical = 0
        Me.ButtonItem181.Name = "ButtonItem181"
        Me.ButtonItem181.Text = " 2 / 3 / 3"
        Me.ButtonItem181.Tooltip = " 2 / 3 / 3"
        '
        'ButtonItem182
        '
        Me.ButtonItem182.HoverImage = CType(resources.GetObject("ButtonItem182.HoverImage"), System.Drawing.Image)
        Me.ButtonItem182.Image = CType(resources.GetObject("ButtonItem182.Image"), System.Drawing.Image)
        Me.ButtonItem182.ImagePaddingHorizontal = 0
        Me.ButtonItem182.ImagePaddingVertical = 0
        Me.ButtonItem182.Name = "ButtonItem182"
        Me.ButtonItem182.Text = " 2 / 3 / 4"
        Me.ButtonItem182.Tooltip = " 2 / 3 / 4"
        '
        'ButtonItem183
        '
        Me.ButtonItem183.HoverImage = CType(resources.GetObject("ButtonItem183.HoverImage"), System.Drawing.Image)
        Me.ButtonItem183.Image = CType(resources.GetObject("ButtonItem183.Image"), System.Drawing.Image)
        Me.ButtonItem183.ImagePaddingHorizontal = 0
        Me.ButtonItem183.ImagePaddingVertical = 0
        Me.ButtonItem183.Name = "ButtonItem183"
        Me.ButtonItem183.Text = " 2 / 3 / 5"
        Me.ButtonItem183.Tooltip = " 2 / 3 / 5"
        '
        'ButtonItem184
        '
        Me.ButtonItem184.HoverImage = CType(resources.GetObject("ButtonItem184.HoverImage"), System.Drawing.Image)
        Me.ButtonItem184.Image = CType(resources.GetObject("ButtonItem184.Image"), System.Drawing.Image)
        Me.ButtonItem184.ImagePaddingHorizontal = 0
        Me.ButtonItem184.ImagePaddingVertical = 0
        Me.ButtonItem184.Name = "ButtonItem184"
        Me.ButtonItem184.Text = " 2 / 3 / 6"
        Me.ButtonItem184.Tooltip = " 2 / 3 / 6"
        '
        'ButtonItem185
        '
        Me.ButtonItem185.HoverImage = CType(resources.GetObject("ButtonItem185.HoverImage"), System.Drawing.Image)
        Me.ButtonItem185.Image = CType(resources.GetObject("ButtonItem185.Image"), System.Drawing.Image)
        Me.ButtonItem185.ImagePaddingHorizontal = 0
        Me.ButtonItem185.ImagePaddingVertical = 0
        Me.ButtonItem185.Name = "ButtonItem185"
        Me.ButtonItem185.Text = " 2 / 3 / 7"
        Me.ButtonItem185.Tooltip = " 2 / 3 / 7"
        '
        'ButtonItem186
        '
        Me.ButtonItem186.HoverImage = CType(resources.GetObject("ButtonItem186.HoverImage"), System.Drawing.Image)
        Me.ButtonItem186.Image = CType(resources.GetObject("ButtonItem186.Image"), System.Drawing.Image)
        Me.ButtonItem186.ImagePaddingHorizontal = 0
        Me.ButtonItem186.ImagePaddingVertical = 0
        Me.ButtonItem186.Name = "ButtonItem186"
        Me.ButtonItem186.Text = " 2 / 3 / 8"
        Me.ButtonItem186.Tooltip = " 2 / 3 / 8"
        '
        'ButtonItem187
        '
        Me.ButtonItem187.HoverImage = CType(resources.GetObject("ButtonItem187.HoverImage"), System.Drawing.Image)
        Me.ButtonItem187.Image = CType(resources.GetObject("ButtonItem187.Image"), System.Drawing.Image)
        Me.ButtonItem187.ImagePaddingHorizontal = 0
        Me.ButtonItem187.ImagePaddingVertical = 0
        Me.ButtonItem187.Name = "ButtonItem187"
        Me.ButtonItem187.Text = " 2 / 3 / 9"
        Me.ButtonItem187.Tooltip = " 2 / 3 / 9"
        '
        'ButtonItem188
        '
        Me.ButtonItem188.HoverImage = CType(resources.GetObject("ButtonItem188.HoverImage"), System.Drawing.Image)
        Me.ButtonItem188.Image = CType(resources.GetObject("ButtonItem188.Image"), System.Drawing.Image)
        Me.ButtonItem188.ImagePaddingHorizontal = 0
        Me.ButtonItem188.ImagePaddingVertical = 0
        Me.ButtonItem188.Name = "ButtonItem188"
        Me.ButtonItem188.Text = " 2 / 3 / 10"
        Me.ButtonItem188.Tooltip = " 2 / 3 / 10"
        '
        'ItemContainer38
        '
        Me.ItemContainer38.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer38.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer38.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer38.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer38.MinimumSize = New System.Drawing.Size(140, 370)
        Me.ItemContainer38.Name = "ItemContainer38"
        Me.ItemContainer38.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem189, Me.ButtonItem190, Me.ButtonItem191, Me.ButtonItem192, Me.ButtonItem193, Me.ButtonItem194, Me.ButtonItem195, Me.ButtonItem196, Me.ButtonItem197, Me.ButtonItem198})
        Me.ItemContainer38.Text = "dortaza.com"
        '
        'ButtonItem189
        '
        Me.ButtonItem189.HoverImage = CType(resources.GetObject("ButtonItem189.HoverImage"), System.Drawing.Image)
        Me.ButtonItem189.Image = CType(resources.GetObject("ButtonItem189.Image"), System.Drawing.Image)
        Me.ButtonItem189.ImagePaddingHorizontal = 0
        Me.ButtonItem189.ImagePaddingVertical = 0
        Me.ButtonItem189.Name = "ButtonItem189"
        Me.ButtonItem189.Text = " 2 / 4 / 1 "
        Me.ButtonItem189.Tooltip = " 2 / 4 / 1"
        '
        'ButtonItem190
        '
        Me.ButtonItem190.HoverImage = CType(resources.GetObject("ButtonItem190.HoverImage"), System.Drawing.Image)
        Me.ButtonItem190.Image = CType(resources.GetObject("ButtonItem190.Image"), System.Drawing.Image)
        Me.ButtonItem190.ImagePaddingHorizontal = 0
        Me.ButtonItem190.ImagePaddingVertical = 0
        Me.ButtonItem190.Name = "ButtonItem190"
        Me.ButtonItem190.Text = " 2 / 4 / 2"
        Me.ButtonItem190.Tooltip = " 2 / 4 / 2"
        '
        'ButtonItem191
        '
        Me.ButtonItem191.HoverImage = CType(resources.GetObject("ButtonItem191.HoverImage"), System.Drawing.Image)
        Me.ButtonItem191.Image = CType(resources.GetObject("ButtonItem191.Image"), System.Drawing.Image)
        Me.ButtonItem191.ImagePaddingHorizontal = 0
        Me.ButtonItem191.ImagePaddingVertical = 0
        Me.ButtonItem191.Name = "ButtonItem191"
        Me.ButtonItem191.Text = " 2 / 4 / 3"
        Me.ButtonItem191.Tooltip = " 2 / 4 / 3"
        '
        'ButtonItem192
        '
        Me.ButtonItem192.HoverImage = CType(resources.GetObject("ButtonItem192.HoverImage"), System.Drawing.Image)
        Me.ButtonItem192.Image = CType(resources.GetObject("ButtonItem192.Image"), System.Drawing.Image)
        Me.ButtonItem192.ImagePaddingHorizontal = 0
        Me.ButtonItem192.ImagePaddingVertical = 0
        Me.ButtonItem192.Name = "ButtonItem192"
        Me.ButtonItem192.Text = " 2 / 4 / 4"
        Me.ButtonItem192.Tooltip = " 2 / 4 / 4"
        '
        'ButtonItem193
        '
        Me.ButtonItem193.HoverImage = CType(resources.GetObject("ButtonItem193.HoverImage"), System.Drawing.Image)
        Me.ButtonItem193.Image = CType(resources.GetObject("ButtonItem193.Image"), System.Drawing.Image)
        Me.ButtonItem193.ImagePaddingHorizontal = 0
        Me.ButtonItem193.ImagePaddingVertical = 0
        Me.ButtonItem193.Name = "ButtonItem193"
        Me.ButtonItem193.Text = " 2 / 4 / 5"
        Me.ButtonItem193.Tooltip = " 2 / 4 / 5"
        '
        'ButtonItem194
        '
        Me.ButtonItem194.HoverImage = CType(resources.GetObject("ButtonItem194.HoverImage"), System.Drawing.Image)
        Me.ButtonItem194.Image = CType(resources.GetObject("ButtonItem194.Image"), System.Drawing.Image)
        Me.ButtonItem194.ImagePaddingHorizontal = 0
        Me.ButtonItem194.ImagePaddingVertical = 0
        Me.ButtonItem194.Name = "ButtonItem194"
        Me.ButtonItem194.Text = " 2 / 4 / 6"
        Me.ButtonItem194.Tooltip = " 2 / 4 / 6"
        '
        'ButtonItem195
        '
        Me.ButtonItem195.HoverImage = CType(resources.GetObject("ButtonItem195.HoverImage"), System.Drawing.Image)
        Me.ButtonItem195.Image = CType(resources.GetObject("ButtonItem195.Image"), System.Drawing.Image)
        Me.ButtonItem195.ImagePaddingHorizontal = 0
        Me.ButtonItem195.ImagePaddingVertical = 0
        Me.ButtonItem195.Name = "ButtonItem195"
        Me.ButtonItem195.Text = " 2 / 4 / 7"
        Me.ButtonItem195.Tooltip = " 2 / 4 / 7"
        '
        'ButtonItem196
        '
        Me.ButtonItem196.HoverImage = CType(resources.GetObject("ButtonItem196.HoverImage"), System.Drawing.Image)
        Me.ButtonItem196.Image = CType(resources.GetObject("ButtonItem196.Image"), System.Drawing.Image)
        Me.ButtonItem196.ImagePaddingHorizontal = 0
        Me.ButtonItem196.ImagePaddingVertical = 0
        Me.ButtonItem196.Name = "ButtonItem196"
        Me.ButtonItem196.Text = " 2 / 4 / 8"
        Me.ButtonItem196.Tooltip = " 2 / 4 / 8"
        '
        'ButtonItem197
        '
        Me.ButtonItem197.HoverImage = CType(resources.GetObject("ButtonItem197.HoverImage"), System.Drawing.Image)
        Me.ButtonItem197.Image = CType(resources.GetObject("ButtonItem197.Image"), System.Drawing.Image)
        Me.ButtonItem197.ImagePaddingHorizontal = 0
        Me.ButtonItem197.ImagePaddingVertical = 0
        Me.ButtonItem197.Name = "ButtonItem197"
        Me.ButtonItem197.Text = " 2 / 4 / 9"
        Me.ButtonItem197.Tooltip = " 2 / 4 / 9"
        '
        'ButtonItem198
        '
        Me.ButtonItem198.HoverImage = CType(resources.GetObject("ButtonItem198.HoverImage"), System.Drawing.Image)
        Me.ButtonItem198.Image = CType(resources.GetObject("ButtonItem198.Image"), System.Drawing.Image)
        Me.ButtonItem198.ImagePaddingHorizontal = 0
        Me.ButtonItem198.ImagePaddingVertical = 0
        Me.ButtonItem198.Name = "ButtonItem198"
        Me.ButtonItem198.Text = " 2 / 4 / 10"
        Me.ButtonItem198.Tooltip = " 2 / 4 / 10"
        '
        'ItemContainer39
        '
        Me.ItemContainer39.Name = "ItemContainer39"
        Me.ItemContainer39.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem15})
        '
        'LabelItem15
        '
        Me.LabelItem15.Name = "LabelItem15"
        Me.LabelItem15.Text = "LabelItem11"
        Me.LabelItem15.Visible = False
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar5)
        Me.RibbonPanel2.Controls.Add(Me.Ribbon_Char2)
        Me.RibbonPanel2.Controls.Add(Me.Ribbon_Char1)
        Me.RibbonPanel2.Controls.Add(Me.Ribbon_AllChar)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar29)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar7)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar35)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar22)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar21)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar20)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar19)
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel2.Size = New System.Drawing.Size(525, 63)
        Me.RibbonPanel2.TabIndex = 2
        Me.RibbonPanel2.Visible = False
        '
        'RibbonBar5
        '
        Me.RibbonBar5.AutoOverflowEnabled = True
        Me.RibbonBar5.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lb_timeNow})
        Me.RibbonBar5.Location = New System.Drawing.Point(439, 0)
        Me.RibbonBar5.MinimumSize = New System.Drawing.Size(66, 60)
        Me.RibbonBar5.Name = "RibbonBar5"
        Me.RibbonBar5.Size = New System.Drawing.Size(66, 60)
        Me.RibbonBar5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar5.TabIndex = 24
        '
        '
        '
        Me.RibbonBar5.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar5.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'lb_timeNow
        '
        Me.lb_timeNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lb_timeNow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lb_timeNow.Name = "lb_timeNow"
        Me.lb_timeNow.Text = "             "
        Me.lb_timeNow.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Ribbon_Char2
        '
        Me.Ribbon_Char2.AutoOverflowEnabled = True
        Me.Ribbon_Char2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ribbon_Char2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_Character2})
        Me.Ribbon_Char2.Location = New System.Drawing.Point(391, 0)
        Me.Ribbon_Char2.MaximumSize = New System.Drawing.Size(48, 0)
        Me.Ribbon_Char2.MinimumSize = New System.Drawing.Size(48, 0)
        Me.Ribbon_Char2.Name = "Ribbon_Char2"
        Me.Ribbon_Char2.Size = New System.Drawing.Size(48, 60)
        Me.Ribbon_Char2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Ribbon_Char2.TabIndex = 23
    End Sub

End Class
