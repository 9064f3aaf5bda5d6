Partial Class DortazaVocab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DortazaVocab))
        Me.RichTextBoxVocab.Size = New System.Drawing.Size(533, 112)
        Me.RichTextBoxVocab.TabIndex = 18
        Me.RichTextBoxVocab.Text = ""
        '
        'TextBox1_Typing
        '
        Me.TextBox1_Typing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1_Typing.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1_Typing.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1_Typing.ContextMenu = Nothing
        Me.TextBox1_Typing.ContextMenuStrip = Me.ContextMenuPicture
        Me.TextBox1_Typing.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox1_Typing.Location = New System.Drawing.Point(-10, 306)
        Me.TextBox1_Typing.Name = "TextBox1_Typing"
        Me.TextBox1_Typing.Size = New System.Drawing.Size(537, 109)
        Me.TextBox1_Typing.TabIndex = 0
        Me.TextBox1_Typing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupPanel_menuSlide
        '
        Me.GroupPanel_menuSlide.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupPanel_menuSlide.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GroupPanel_menuSlide.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_menuSlide.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_menuSlide.ContextMenuStrip = Me.ContextMenuHideMenuSlide
        Me.GroupPanel_menuSlide.Controls.Add(Me.RibbonBar15)
        Me.GroupPanel_menuSlide.Controls.Add(Me.RibbonBar14)
        Me.GroupPanel_menuSlide.Controls.Add(Me.RibbonBar13)
        Me.GroupPanel_menuSlide.Controls.Add(Me.RibbonBar4)
        Me.GroupPanel_menuSlide.Controls.Add(Me.RibbonBar3)
        Me.GroupPanel_menuSlide.Controls.Add(Me.RibbonBar12)
        Me.GroupPanel_menuSlide.Controls.Add(Me.RibbonBar11)
        Me.GroupPanel_menuSlide.Location = New System.Drawing.Point(2, 541)
        Me.GroupPanel_menuSlide.MaximumSize = New System.Drawing.Size(521, 58)
        Me.GroupPanel_menuSlide.MinimumSize = New System.Drawing.Size(521, 58)
        Me.GroupPanel_menuSlide.Name = "GroupPanel_menuSlide"
        Me.GroupPanel_menuSlide.Size = New System.Drawing.Size(521, 58)
        '
        '
        '
        Me.GroupPanel_menuSlide.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.GroupPanel_menuSlide.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.GroupPanel_menuSlide.Style.BackColorGradientAngle = 90
        Me.GroupPanel_menuSlide.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_menuSlide.Style.BorderBottomWidth = 1
        Me.GroupPanel_menuSlide.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_menuSlide.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_menuSlide.Style.BorderLeftWidth = 1
        Me.GroupPanel_menuSlide.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_menuSlide.Style.BorderRightWidth = 1
        Me.GroupPanel_menuSlide.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_menuSlide.Style.BorderTopWidth = 1
        Me.GroupPanel_menuSlide.Style.CornerDiameter = 4
        Me.GroupPanel_menuSlide.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_menuSlide.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_menuSlide.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_menuSlide.TabIndex = 2
        Me.GroupPanel_menuSlide.TitleImagePosition = DevComponents.DotNetBar.eTitleImagePosition.Center
        '
        'ContextMenuHideMenuSlide
        '
        Me.ContextMenuHideMenuSlide.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_AH_HideMenuSlide})
        Me.ContextMenuHideMenuSlide.Name = "ContextMenuStrip3"
        Me.ContextMenuHideMenuSlide.Size = New System.Drawing.Size(162, 26)
        '
        'TSMI_AH_HideMenuSlide
        '
        Me.TSMI_AH_HideMenuSlide.Name = "TSMI_AH_HideMenuSlide"
        Me.TSMI_AH_HideMenuSlide.Size = New System.Drawing.Size(161, 22)
        Me.TSMI_AH_HideMenuSlide.Text = "Hide Menu Slide"
        '
        'RibbonBar15
        '
        Me.RibbonBar15.AutoOverflowEnabled = True
        Me.RibbonBar15.ContextMenuStrip = Me.ContextMenuHideMenuSlide
        Me.RibbonBar15.Controls.Add(Me.ComboTimeDelay)
        Me.RibbonBar15.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.bt_BackSlide, Me.bt_StopSlide, Me.bt_NextSlide})
        Me.RibbonBar15.Location = New System.Drawing.Point(354, 0)
        Me.RibbonBar15.MaximumSize = New System.Drawing.Size(162, 52)
        Me.RibbonBar15.MinimumSize = New System.Drawing.Size(162, 52)
        Me.RibbonBar15.Name = "RibbonBar15"
        Me.RibbonBar15.Size = New System.Drawing.Size(162, 52)
        Me.RibbonBar15.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar15.TabIndex = 8
        Me.RibbonBar15.Text = "   Slide           Delay"
        '
        'ComboTimeDelay
        '
        Me.ComboTimeDelay.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboTimeDelay.ForeColor = System.Drawing.Color.Green
        Me.ComboTimeDelay.FormattingEnabled = True
        Me.ComboTimeDelay.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.ComboTimeDelay.Location = New System.Drawing.Point(99, 6)
        Me.ComboTimeDelay.Name = "ComboTimeDelay"
        Me.ComboTimeDelay.Size = New System.Drawing.Size(43, 21)
        Me.ComboTimeDelay.TabIndex = 1
        Me.ComboTimeDelay.Text = "9"
        Me.ToolTip1_Voic.SetToolTip(Me.ComboTimeDelay, "Slide Delay")
        '
        'bt_BackSlide
        '
        Me.bt_BackSlide.HoverImage = CType(resources.GetObject("bt_BackSlide.HoverImage"), System.Drawing.Image)
        Me.bt_BackSlide.Image = CType(resources.GetObject("bt_BackSlide.Image"), System.Drawing.Image)
        Me.bt_BackSlide.ImagePaddingHorizontal = 8
        Me.bt_BackSlide.Name = "bt_BackSlide"
        Me.bt_BackSlide.PressedImage = CType(resources.GetObject("bt_BackSlide.PressedImage"), System.Drawing.Image)
        Me.bt_BackSlide.Shortcuts.Add(CType(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Left, DevComponents.DotNetBar.eShortcut))
        Me.bt_BackSlide.SubItemsExpandWidth = 14
        Me.bt_BackSlide.Text = "<<"
        Me.bt_BackSlide.Tooltip = "Back Slide"
        '
        'bt_StopSlide
        '
        Me.bt_StopSlide.HoverImage = CType(resources.GetObject("bt_StopSlide.HoverImage"), System.Drawing.Image)
        Me.bt_StopSlide.Image = CType(resources.GetObject("bt_StopSlide.Image"), System.Drawing.Image)
        Me.bt_StopSlide.ImagePaddingHorizontal = 8
        Me.bt_StopSlide.Name = "bt_StopSlide"
        Me.bt_StopSlide.PressedImage = CType(resources.GetObject("bt_StopSlide.PressedImage"), System.Drawing.Image)
        Me.bt_StopSlide.Shortcuts.Add(CType(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Up, DevComponents.DotNetBar.eShortcut))
        Me.bt_StopSlide.Shortcuts.Add(CType(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Down, DevComponents.DotNetBar.eShortcut))
        Me.bt_StopSlide.SubItemsExpandWidth = 14
        Me.bt_StopSlide.Text = "หยุด"
        Me.bt_StopSlide.Tooltip = "Stop"
        '
        'bt_NextSlide
        '
        Me.bt_NextSlide.HoverImage = CType(resources.GetObject("bt_NextSlide.HoverImage"), System.Drawing.Image)
        Me.bt_NextSlide.Image = CType(resources.GetObject("bt_NextSlide.Image"), System.Drawing.Image)
        Me.bt_NextSlide.ImagePaddingHorizontal = 8
        Me.bt_NextSlide.Name = "bt_NextSlide"
        Me.bt_NextSlide.PressedImage = CType(resources.GetObject("bt_NextSlide.PressedImage"), System.Drawing.Image)
        Me.bt_NextSlide.Shortcuts.Add(CType(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Right, DevComponents.DotNetBar.eShortcut))
        Me.bt_NextSlide.SubItemsExpandWidth = 14
        Me.bt_NextSlide.Text = ">>"
        Me.bt_NextSlide.Tooltip = "Next Slide"
        '
        'RibbonBar14
        '
        Me.RibbonBar14.AutoOverflowEnabled = True
        Me.RibbonBar14.ContextMenuStrip = Me.ContextMenuHideMenuSlide
        Me.RibbonBar14.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.bt_Back, Me.bt_Stop, Me.bt_Next})
        Me.RibbonBar14.Location = New System.Drawing.Point(249, 0)
        Me.RibbonBar14.MaximumSize = New System.Drawing.Size(104, 52)
        Me.RibbonBar14.MinimumSize = New System.Drawing.Size(104, 52)
        Me.RibbonBar14.Name = "RibbonBar14"
        Me.RibbonBar14.Size = New System.Drawing.Size(104, 52)
        Me.RibbonBar14.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar14.TabIndex = 7
        Me.RibbonBar14.Text = "Back Begin Next"
        '
        'bt_Back
        '
        Me.bt_Back.HoverImage = CType(resources.GetObject("bt_Back.HoverImage"), System.Drawing.Image)
        Me.bt_Back.Image = CType(resources.GetObject("bt_Back.Image"), System.Drawing.Image)
        Me.bt_Back.ImagePaddingHorizontal = 8
        Me.bt_Back.Name = "bt_Back"
        Me.bt_Back.PressedImage = CType(resources.GetObject("bt_Back.PressedImage"), System.Drawing.Image)
        Me.bt_Back.Shortcuts.Add(CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left, DevComponents.DotNetBar.eShortcut))
        Me.bt_Back.SubItemsExpandWidth = 14
        Me.bt_Back.Tooltip = "Back"
        '
        'bt_Stop
        '
        Me.bt_Stop.HoverImage = CType(resources.GetObject("bt_Stop.HoverImage"), System.Drawing.Image)
        Me.bt_Stop.Image = CType(resources.GetObject("bt_Stop.Image"), System.Drawing.Image)
        Me.bt_Stop.ImagePaddingHorizontal = 8
        Me.bt_Stop.Name = "bt_Stop"
        Me.bt_Stop.PressedImage = CType(resources.GetObject("bt_Stop.PressedImage"), System.Drawing.Image)
        Me.bt_Stop.Shortcuts.Add(CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up, DevComponents.DotNetBar.eShortcut))
        Me.bt_Stop.Shortcuts.Add(CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Down, DevComponents.DotNetBar.eShortcut))
        Me.bt_Stop.SubItemsExpandWidth = 14
        Me.bt_Stop.Tooltip = "  Typing Renew"
        '
        'bt_Next
        '
        Me.bt_Next.HoverImage = CType(resources.GetObject("bt_Next.HoverImage"), System.Drawing.Image)
        Me.bt_Next.Image = CType(resources.GetObject("bt_Next.Image"), System.Drawing.Image)
        Me.bt_Next.ImagePaddingHorizontal = 8
        Me.bt_Next.Name = "bt_Next"
        Me.bt_Next.PressedImage = CType(resources.GetObject("bt_Next.PressedImage"), System.Drawing.Image)
        Me.bt_Next.Shortcuts.Add(CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right, DevComponents.DotNetBar.eShortcut))
        Me.bt_Next.SubItemsExpandWidth = 14
        Me.bt_Next.Tooltip = "Next"
        '
        'RibbonBar13
        '
        Me.RibbonBar13.AutoOverflowEnabled = True
        Me.RibbonBar13.ContextMenuStrip = Me.ContextMenuHideMenuSlide
        Me.RibbonBar13.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lbAllWrong})
        Me.RibbonBar13.Location = New System.Drawing.Point(132, 0)
        Me.RibbonBar13.MaximumSize = New System.Drawing.Size(43, 52)
        Me.RibbonBar13.MinimumSize = New System.Drawing.Size(43, 52)
        Me.RibbonBar13.Name = "RibbonBar13"
        Me.RibbonBar13.Size = New System.Drawing.Size(43, 52)
        Me.RibbonBar13.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar13.TabIndex = 5
        Me.RibbonBar13.Text = "Wrong"
        '
        'lbAllWrong
        '
        Me.lbAllWrong.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbAllWrong.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbAllWrong.Name = "lbAllWrong"
        Me.lbAllWrong.Text = "00"
        Me.lbAllWrong.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lbAllWrong.Tooltip = "Wrong"
        '
        'RibbonBar4
        '
        Me.RibbonBar4.AutoOverflowEnabled = True
        Me.RibbonBar4.ContextMenuStrip = Me.ContextMenuHideMenuSlide
        Me.RibbonBar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lbAllRight})
        Me.RibbonBar4.Location = New System.Drawing.Point(88, 0)
        Me.RibbonBar4.Name = "RibbonBar4"
        Me.RibbonBar4.Size = New System.Drawing.Size(43, 52)
        Me.RibbonBar4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar4.TabIndex = 6
        Me.RibbonBar4.Text = "Correct"
        '
        'lbAllRight
        '
        Me.lbAllRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbAllRight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbAllRight.Name = "lbAllRight"
        Me.lbAllRight.Text = "00"
        Me.lbAllRight.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lbAllRight.Tooltip = "Correct"
        '
        'RibbonBar3
        '
        Me.RibbonBar3.AutoOverflowEnabled = True
        Me.RibbonBar3.ContextMenuStrip = Me.ContextMenuHideMenuSlide
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Time_Label})
        Me.RibbonBar3.Location = New System.Drawing.Point(176, 0)
        Me.RibbonBar3.MaximumSize = New System.Drawing.Size(72, 52)
        Me.RibbonBar3.MinimumSize = New System.Drawing.Size(72, 52)
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.RibbonBar3.Size = New System.Drawing.Size(72, 52)
        Me.RibbonBar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar3.TabIndex = 5
        Me.RibbonBar3.Text = "Times"
        '
        'Time_Label
        '
        Me.Time_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Time_Label.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Time_Label.Name = "Time_Label"
        Me.Time_Label.Text = "00.00"
        Me.Time_Label.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Time_Label.Tooltip = "Time"
        '
        'RibbonBar12
        '
        Me.RibbonBar12.AutoOverflowEnabled = True
        Me.RibbonBar12.ContextMenuStrip = Me.ContextMenuHideMenuSlide
        Me.RibbonBar12.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lbRound})
        Me.RibbonBar12.Location = New System.Drawing.Point(44, 0)
        Me.RibbonBar12.MaximumSize = New System.Drawing.Size(43, 52)
        Me.RibbonBar12.MinimumSize = New System.Drawing.Size(43, 52)
        Me.RibbonBar12.Name = "RibbonBar12"
        Me.RibbonBar12.Size = New System.Drawing.Size(43, 52)
        Me.RibbonBar12.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar12.TabIndex = 4
        Me.RibbonBar12.Text = "Round"
        '
        'lbRound
        '
        Me.lbRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbRound.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lbRound.Name = "lbRound"
        Me.lbRound.Text = "00"
        Me.lbRound.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lbRound.Tooltip = "Round"
        '
        'RibbonBar11
        '
        Me.RibbonBar11.AutoOverflowEnabled = True
        Me.RibbonBar11.ContextMenuStrip = Me.ContextMenuHideMenuSlide
        Me.RibbonBar11.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar11.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_No})
        Me.RibbonBar11.Location = New System.Drawing.Point(0, 0)
        Me.RibbonBar11.MaximumSize = New System.Drawing.Size(43, 52)
        Me.RibbonBar11.MinimumSize = New System.Drawing.Size(43, 52)
        Me.RibbonBar11.Name = "RibbonBar11"
        Me.RibbonBar11.Size = New System.Drawing.Size(43, 52)
        Me.RibbonBar11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar11.TabIndex = 3
        Me.RibbonBar11.Text = "No"
        '
        'Label_No
        '
        Me.Label_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_No.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_No.Name = "Label_No"
        Me.Label_No.Text = "00"
        Me.Label_No.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Label_No.Tooltip = "No"
        '
        'FontDialog3_threeWord
        '
        Me.FontDialog3_threeWord.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'FontDialog_ChangFongUnderPicture
        '
        Me.FontDialog_ChangFongUnderPicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'ToolTip1_Voic
        '
        Me.ToolTip1_Voic.AutomaticDelay = 1000
        '
        'DORTAZA
        '
        Me.DORTAZA.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.DORTAZA.BalloonTipText = "Dortaza Vocab V 1.0.2"
        Me.DORTAZA.BalloonTipTitle = "www.dortaza.example"
        Me.DORTAZA.ContextMenuStrip = Me.ContextMenu_NotifyIcon
        Me.DORTAZA.Icon = CType(resources.GetObject("DORTAZA.Icon"), System.Drawing.Icon)
        Me.DORTAZA.Text = "Dortaza Vocab V 1.0.2"
        Me.DORTAZA.Visible = True
        '
        'ContextMenu_NotifyIcon
        '
        Me.ContextMenu_NotifyIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ContextMenu_NotifyIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenu_NotifyIcon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_NI_Show, Me.TSMI_NI_Hide, Me.TSMI_NI_ContactDortaza, Me.TSMI_NI_CloseProgram})
        Me.ContextMenu_NotifyIcon.Name = "ContextMenu_NotifyIcon"
        Me.ContextMenu_NotifyIcon.Size = New System.Drawing.Size(122, 92)
        '
        'TSMI_NI_Show
        '
        Me.TSMI_NI_Show.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSMI_NI_Show.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TSMI_NI_Show.Name = "TSMI_NI_Show"
        Me.TSMI_NI_Show.Size = New System.Drawing.Size(121, 22)
        Me.TSMI_NI_Show.Text = "Show"
        '
        'TSMI_NI_Hide
        '
        Me.TSMI_NI_Hide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSMI_NI_Hide.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TSMI_NI_Hide.Name = "TSMI_NI_Hide"
        Me.TSMI_NI_Hide.Size = New System.Drawing.Size(121, 22)
        Me.TSMI_NI_Hide.Text = "Hide"
        '
        'TSMI_NI_ContactDortaza
        '
        Me.TSMI_NI_ContactDortaza.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSMI_NI_ContactDortaza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TSMI_NI_ContactDortaza.Image = CType(resources.GetObject("TSMI_NI_ContactDortaza.Image"), System.Drawing.Image)
        Me.TSMI_NI_ContactDortaza.Name = "TSMI_NI_ContactDortaza"
        Me.TSMI_NI_ContactDortaza.Size = New System.Drawing.Size(121, 22)
        Me.TSMI_NI_ContactDortaza.Text = "Contact"
        '
        'TSMI_NI_CloseProgram
        '
        Me.TSMI_NI_CloseProgram.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TSMI_NI_CloseProgram.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TSMI_NI_CloseProgram.Image = CType(resources.GetObject("TSMI_NI_CloseProgram.Image"), System.Drawing.Image)
        Me.TSMI_NI_CloseProgram.Name = "TSMI_NI_CloseProgram"
        Me.TSMI_NI_CloseProgram.Size = New System.Drawing.Size(121, 22)
        Me.TSMI_NI_CloseProgram.Text = "Close"
        '
        'FontDialog2
        '
        Me.FontDialog2.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'ColorDialog4
        '
        Me.ColorDialog4.Color = System.Drawing.Color.DimGray
        '
        'TimerTimeNow
        '
        Me.TimerTimeNow.Enabled = True
        '
        'Colorbackpicword
        '
        Me.Colorbackpicword.FullOpen = True
        '
        'Timer6_SliceDown
        '
        Me.Timer6_SliceDown.Interval = 1
        '
        'ColorBlackpicbird
        '
        Me.ColorBlackpicbird.AnyColor = True
        Me.ColorBlackpicbird.Color = System.Drawing.Color.White
        Me.ColorBlackpicbird.FullOpen = True
        Me.ColorBlackpicbird.SolidColorOnly = True
        '
        'ContextTb1_Typing
        '
        Me.ContextTb1_Typing.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_FontChangTyping})
        Me.ContextTb1_Typing.Name = "ContextMenuStrip2"
        Me.ContextTb1_Typing.Size = New System.Drawing.Size(216, 26)
        '
        'ToolStrip_FontChangTyping
        '
        Me.ToolStrip_FontChangTyping.Image = CType(resources.GetObject("ToolStrip_FontChangTyping.Image"), System.Drawing.Image)
        Me.ToolStrip_FontChangTyping.Name = "ToolStrip_FontChangTyping"
        Me.ToolStrip_FontChangTyping.Size = New System.Drawing.Size(215, 22)
        Me.ToolStrip_FontChangTyping.Text = "เปลี่ยนขนาดและแบบตัวอักษร"
        '
        'Timer6_SlideDownVocab
        '
        Me.Timer6_SlideDownVocab.Interval = 1
        '
        'ContextMenuRichTextBox1
        '
        Me.ContextMenuRichTextBox1.Name = "ContextMenuStrip4"
        Me.ContextMenuRichTextBox1.Size = New System.Drawing.Size(61, 4)
        '
        'Timer1_TimeNow
        '
        Me.Timer1_TimeNow.Enabled = True
        Me.Timer1_TimeNow.Interval = 1000.0R
        Me.Timer1_TimeNow.SynchronizingObject = Me
        '
        'ContextMenuRichTextBox2
        '
        Me.ContextMenuRichTextBox2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_RTB2_FontChang, Me.TSMI_RTB2_BackgroundCorlor, Me.TSCbB_RTB2_Delimiters, Me.TSMI_RTS2_DeleteWorngTyping})
        Me.ContextMenuRichTextBox2.Name = "ContextMenuThreeWord"
        Me.ContextMenuRichTextBox2.Size = New System.Drawing.Size(182, 97)
        '
        'TSMI_RTB2_FontChang
        '
        Me.TSMI_RTB2_FontChang.Image = CType(resources.GetObject("TSMI_RTB2_FontChang.Image"), System.Drawing.Image)
        Me.TSMI_RTB2_FontChang.Name = "TSMI_RTB2_FontChang"
        Me.TSMI_RTB2_FontChang.Size = New System.Drawing.Size(181, 22)
        Me.TSMI_RTB2_FontChang.Text = "เปลี่ยนขนาดข้อความ"
        '
        'TSMI_RTB2_BackgroundCorlor
        '
        Me.TSMI_RTB2_BackgroundCorlor.Image = CType(resources.GetObject("TSMI_RTB2_BackgroundCorlor.Image"), System.Drawing.Image)
        Me.TSMI_RTB2_BackgroundCorlor.Name = "TSMI_RTB2_BackgroundCorlor"
        Me.TSMI_RTB2_BackgroundCorlor.Size = New System.Drawing.Size(181, 22)
        Me.TSMI_RTB2_BackgroundCorlor.Text = "เปลี่ยนสีพื้นหลัง"
        '
        'TSCbB_RTB2_Delimiters
        '
        Me.TSCbB_RTB2_Delimiters.Items.AddRange(New Object() {" ", "--", "_", "__", "_ _", "/", "//", "\", "\\", "=", "==", ".", ". .", ". . .", "|", "||", "| |", """", """ """, ":", "::", ":::", ": :", ": : :", "<", "<<", "< <", ">", ">>", "> >", "^", "^^", "^ ^", "^_^", ":)", """-"""})
        Me.TSCbB_RTB2_Delimiters.Name = "TSCbB_RTB2_Delimiters"
        Me.TSCbB_RTB2_Delimiters.Size = New System.Drawing.Size(121, 23)
        Me.TSCbB_RTB2_Delimiters.Text = "ตัวคั่นคำศัพท์"
        '
        'TSMI_RTS2_DeleteWorngTyping
        '
        Me.TSMI_RTS2_DeleteWorngTyping.Checked = True
        Me.TSMI_RTS2_DeleteWorngTyping.CheckOnClick = True
        Me.TSMI_RTS2_DeleteWorngTyping.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TSMI_RTS2_DeleteWorngTyping.Name = "TSMI_RTS2_DeleteWorngTyping"
        Me.TSMI_RTS2_DeleteWorngTyping.Size = New System.Drawing.Size(181, 22)
        Me.TSMI_RTS2_DeleteWorngTyping.Text = "ลบทันทีเมื่อพิมพ์ผิด"
        '
        'Timer3_NextSlideVocab
        '
        Me.Timer3_NextSlideVocab.Interval = 1
        '
        'Timer5_Stopwatch
        '
        Me.Timer5_Stopwatch.Interval = 1000
        '
        'Timer4_BackSlideVocab
        '
        Me.Timer4_BackSlideVocab.Interval = 1
        '
        'Timer2_Flashing
        '
        Me.Timer2_Flashing.Interval = 1
        '
        'Timer6_VocabSpell
        '
        Me.Timer6_VocabSpell.Interval = 1
        '
        'FontDialog1
        '
        Me.FontDialog1.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FontDialog1.FontMustExist = True
        Me.FontDialog1.MaxSize = 100
        '
        'Timer_labelTextSlide
        '
        Me.Timer_labelTextSlide.Interval = 200
        '
        'ButtonItem73
        '
        Me.ButtonItem73.Image = CType(resources.GetObject("ButtonItem73.Image"), System.Drawing.Image)
        Me.ButtonItem73.ImagePaddingHorizontal = 0
        Me.ButtonItem73.ImagePaddingVertical = 0
        Me.ButtonItem73.Name = "ButtonItem73"
        Me.ButtonItem73.Text = " Share file"
        Me.ButtonItem73.Tooltip = " แชร์ไฟล์คำศัพท์"
        '
        'Color_VocabPicture
        '
        Me.Color_VocabPicture.Color = System.Drawing.Color.Gray
        '
        'Context_VocabPicture
        '
        Me.Context_VocabPicture.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackColorToolStripMenuItem, Me.FontColorToolStripMenuItem})
        Me.Context_VocabPicture.Name = "Context_VocabPicture"
        Me.Context_VocabPicture.Size = New System.Drawing.Size(171, 48)
        '
        'BackColorToolStripMenuItem
        '
        Me.BackColorToolStripMenuItem.Name = "BackColorToolStripMenuItem"
        Me.BackColorToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BackColorToolStripMenuItem.Text = "Background Color"
        '
        'FontColorToolStripMenuItem
        '
        Me.FontColorToolStripMenuItem.Name = "FontColorToolStripMenuItem"
        Me.FontColorToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.FontColorToolStripMenuItem.Text = "Font Color"
        '
        'ContextFileNameHide
        '
        Me.ContextFileNameHide.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem})
        Me.ContextFileNameHide.Name = "ContextFileNameHide"
        Me.ContextFileNameHide.Size = New System.Drawing.Size(100, 26)
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'DortazaVocab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(525, 602)
        Me.Controls.Add(Me.GroupPanel_menuSlide)
        Me.Controls.Add(Me.GroupPanel_dortaza)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(406, 235)
        Me.Name = "DortazaVocab"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " DortaZa VoCab V 1.0.3 "
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RibbonControl1.ResumeLayout(False)
        Me.RibbonControl1.PerformLayout()
        Me.RibbonPanel1.ResumeLayout(False)
        Me.RibbonPanel6.ResumeLayout(False)
        Me.RB_selectUpdownFont.ResumeLayout(False)
        Me.RibbonPanel7.ResumeLayout(False)
        Me.RibbonPanel2.ResumeLayout(False)
        Me.RibbonPanel5.ResumeLayout(False)
        Me.RibbonPanel3.ResumeLayout(False)
        Me.RibbonPanel4.ResumeLayout(False)
        Me.GroupPanel_dortaza.ResumeLayout(False)
        Me.GroupPanel_dortaza.PerformLayout()
        Me.ContextMenu_AreaHome.ResumeLayout(False)
        Me.ExpandablePanel1_VocabPicture.ResumeLayout(False)
        Me.ExpandablePanel1_VocabPicture.PerformLayout()
        CType(Me.PictureVocab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuPicture.ResumeLayout(False)
        Me.GroupPanel_menuSlide.ResumeLayout(False)
        Me.ContextMenuHideMenuSlide.ResumeLayout(False)
        Me.RibbonBar15.ResumeLayout(False)
        Me.ContextMenu_NotifyIcon.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextTb1_Typing.ResumeLayout(False)
        CType(Me.Timer1_TimeNow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuRichTextBox2.ResumeLayout(False)
        Me.Context_VocabPicture.ResumeLayout(False)
        Me.ContextFileNameHide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
