Partial Class DortazaVocab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DortazaVocab))
        '
        'Ribbon_Char2
        '
        Me.Ribbon_Char2.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ribbon_Char2.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.Ribbon_Char2.UseNativeDragDrop = True

        '
        'Tlb_Character2
        '
        Me.Tlb_Character2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_Character2.Name = "Tlb_Character2"
        Me.Tlb_Character2.Text = "  "
        Me.Tlb_Character2.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_Character2.Tooltip = "Characters"
        '
        'Ribbon_Char1
        '
        Me.Ribbon_Char1.AutoOverflowEnabled = True
        Me.Ribbon_Char1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ribbon_Char1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_Character1})
        Me.Ribbon_Char1.Location = New System.Drawing.Point(343, 0)
        Me.Ribbon_Char1.MaximumSize = New System.Drawing.Size(48, 0)
        Me.Ribbon_Char1.MinimumSize = New System.Drawing.Size(48, 0)
        Me.Ribbon_Char1.Name = "Ribbon_Char1"
        Me.Ribbon_Char1.Size = New System.Drawing.Size(48, 60)
        Me.Ribbon_Char1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Ribbon_Char1.TabIndex = 22
        Me.Ribbon_Char1.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ribbon_Char1.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center

        '
        'Tlb_Character1
        '
        Me.Tlb_Character1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_Character1.Name = "Tlb_Character1"
        Me.Tlb_Character1.Text = "  "
        Me.Tlb_Character1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_Character1.Tooltip = "Characters"
        '
        'Ribbon_AllChar
        '
        Me.Ribbon_AllChar.AutoOverflowEnabled = True
        Me.Ribbon_AllChar.Dock = System.Windows.Forms.DockStyle.Left
        Me.Ribbon_AllChar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ribbon_AllChar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_AllCharacter})
        Me.Ribbon_AllChar.Location = New System.Drawing.Point(305, 0)
        Me.Ribbon_AllChar.MaximumSize = New System.Drawing.Size(38, 0)
        Me.Ribbon_AllChar.MinimumSize = New System.Drawing.Size(38, 0)
        Me.Ribbon_AllChar.Name = "Ribbon_AllChar"
        Me.Ribbon_AllChar.Size = New System.Drawing.Size(38, 60)
        Me.Ribbon_AllChar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Ribbon_AllChar.TabIndex = 21
        Me.Ribbon_AllChar.Text = "All the characters"
        Me.Ribbon_AllChar.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ribbon_AllChar.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'Tlb_AllCharacter
        '
        Me.Tlb_AllCharacter.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_AllCharacter.ForeColor = System.Drawing.Color.Navy
        Me.Tlb_AllCharacter.Name = "Tlb_AllCharacter"
        Me.Tlb_AllCharacter.Text = "00"
        Me.Tlb_AllCharacter.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_AllCharacter.Tooltip = "All the characters"
        '
        'RibbonBar29
        '
        Me.RibbonBar29.AutoOverflowEnabled = True
        Me.RibbonBar29.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar29.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_CharacterPosition})
        Me.RibbonBar29.Location = New System.Drawing.Point(267, 0)
        Me.RibbonBar29.MaximumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar29.MinimumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar29.Name = "RibbonBar29"
        Me.RibbonBar29.Size = New System.Drawing.Size(38, 60)
        Me.RibbonBar29.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar29.TabIndex = 20
        Me.RibbonBar29.Text = "Character"
        Me.RibbonBar29.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar29.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'Tlb_CharacterPosition
        '
        Me.Tlb_CharacterPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_CharacterPosition.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Tlb_CharacterPosition.Name = "Tlb_CharacterPosition"
        Me.Tlb_CharacterPosition.Text = "00"
        Me.Tlb_CharacterPosition.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_CharacterPosition.Tooltip = "Character"
        '
        'RibbonBar7
        '
        Me.RibbonBar7.AutoOverflowEnabled = True
        Me.RibbonBar7.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar7.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_Delay})
        Me.RibbonBar7.Location = New System.Drawing.Point(229, 0)
        Me.RibbonBar7.MaximumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar7.MinimumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar7.Name = "RibbonBar7"
        Me.RibbonBar7.Size = New System.Drawing.Size(38, 60)
        Me.RibbonBar7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar7.TabIndex = 19
        Me.RibbonBar7.Text = "Delay"
        Me.RibbonBar7.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar7.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'Tlb_Delay
        '
        Me.Tlb_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_Delay.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Tlb_Delay.Name = "Tlb_Delay"
        Me.Tlb_Delay.Text = "00"
        Me.Tlb_Delay.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_Delay.Tooltip = "Delay"
        '
        'RibbonBar35
        '
        Me.RibbonBar35.AutoOverflowEnabled = True
        Me.RibbonBar35.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar35.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_Round})
        Me.RibbonBar35.Location = New System.Drawing.Point(191, 0)
        Me.RibbonBar35.MaximumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar35.MinimumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar35.Name = "RibbonBar35"
        Me.RibbonBar35.Size = New System.Drawing.Size(38, 60)
        Me.RibbonBar35.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar35.TabIndex = 18
        Me.RibbonBar35.Text = "Round"
        Me.RibbonBar35.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar35.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'Tlb_Round
        '
        Me.Tlb_Round.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_Round.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Tlb_Round.Name = "Tlb_Round"
        Me.Tlb_Round.Text = "00"
        Me.Tlb_Round.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_Round.Tooltip = "Round"
        '
        'RibbonBar22
        '
        Me.RibbonBar22.AutoOverflowEnabled = True
        Me.RibbonBar22.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar22.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_Wrong})
        Me.RibbonBar22.Location = New System.Drawing.Point(153, 0)
        Me.RibbonBar22.MaximumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar22.MinimumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar22.Name = "RibbonBar22"
        Me.RibbonBar22.Size = New System.Drawing.Size(38, 60)
        Me.RibbonBar22.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar22.TabIndex = 17
        Me.RibbonBar22.Text = "Wrong"
        Me.RibbonBar22.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar22.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'Tlb_Wrong
        '
        Me.Tlb_Wrong.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_Wrong.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tlb_Wrong.Name = "Tlb_Wrong"
        Me.Tlb_Wrong.Text = "00"
        Me.Tlb_Wrong.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_Wrong.Tooltip = "Wrong"
        '
        'RibbonBar21
        '
        Me.RibbonBar21.AutoOverflowEnabled = True
        Me.RibbonBar21.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar21.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_Correct})
        Me.RibbonBar21.Location = New System.Drawing.Point(115, 0)
        Me.RibbonBar21.MaximumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar21.MinimumSize = New System.Drawing.Size(38, 0)
        Me.RibbonBar21.Name = "RibbonBar21"
        Me.RibbonBar21.Size = New System.Drawing.Size(38, 60)
        Me.RibbonBar21.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar21.TabIndex = 16
        Me.RibbonBar21.Text = "Correct"
        Me.RibbonBar21.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar21.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'Tlb_Correct
        '
        Me.Tlb_Correct.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_Correct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tlb_Correct.Name = "Tlb_Correct"
        Me.Tlb_Correct.Text = "00"
        Me.Tlb_Correct.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_Correct.Tooltip = "Correct"
        '
        'RibbonBar20
        '
        Me.RibbonBar20.AutoOverflowEnabled = True
        Me.RibbonBar20.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar20.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_UseTime})
        Me.RibbonBar20.Location = New System.Drawing.Point(43, 0)
        Me.RibbonBar20.MinimumSize = New System.Drawing.Size(72, 60)
        Me.RibbonBar20.Name = "RibbonBar20"
        Me.RibbonBar20.Size = New System.Drawing.Size(72, 60)
        Me.RibbonBar20.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar20.TabIndex = 15
        Me.RibbonBar20.Text = "Time"
        Me.RibbonBar20.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar20.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'Tlb_UseTime
        '
        Me.Tlb_UseTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_UseTime.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Tlb_UseTime.Name = "Tlb_UseTime"
        Me.Tlb_UseTime.Text = "00.00"
        Me.Tlb_UseTime.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_UseTime.Tooltip = "Time use"
        '
        'RibbonBar19
        '
        Me.RibbonBar19.AutoOverflowEnabled = True
        Me.RibbonBar19.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar19.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tlb_No})
        Me.RibbonBar19.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar19.MaximumSize = New System.Drawing.Size(65, 0)
        Me.RibbonBar19.MinimumSize = New System.Drawing.Size(40, 0)
        Me.RibbonBar19.Name = "RibbonBar19"
        Me.RibbonBar19.Size = New System.Drawing.Size(40, 60)
        Me.RibbonBar19.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar19.TabIndex = 14
        Me.RibbonBar19.Text = "No"
        Me.RibbonBar19.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar19.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'Tlb_No
        '
        Me.Tlb_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tlb_No.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tlb_No.Name = "Tlb_No"
        Me.Tlb_No.Text = "00"
        Me.Tlb_No.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Tlb_No.Tooltip = "No"
        '
        'RibbonPanel5
        '
        Me.RibbonPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel5.Controls.Add(Me.RibbonBar10)
        Me.RibbonPanel5.Controls.Add(Me.RibbonBar17)
        Me.RibbonPanel5.Controls.Add(Me.RibbonBar9)
        Me.RibbonPanel5.Controls.Add(Me.VR_RibbonPlaySound)
        Me.RibbonPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel5.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel5.Name = "RibbonPanel5"
        Me.RibbonPanel5.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel5.Size = New System.Drawing.Size(525, 63)
        Me.RibbonPanel5.TabIndex = 5
        Me.RibbonPanel5.Visible = False
        '
        'RibbonBar10
        '
        Me.RibbonBar10.AutoOverflowEnabled = True
        Me.RibbonBar10.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar10.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem14})
        Me.RibbonBar10.Location = New System.Drawing.Point(461, 0)
        Me.RibbonBar10.MinimumSize = New System.Drawing.Size(48, 60)
        Me.RibbonBar10.Name = "RibbonBar10"
        Me.RibbonBar10.Size = New System.Drawing.Size(48, 60)
        Me.RibbonBar10.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar10.TabIndex = 10
        Me.RibbonBar10.Text = "Spell"
        Me.RibbonBar10.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar10.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'ButtonItem14
        '
        Me.ButtonItem14.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonItem14.HoverImage = CType(resources.GetObject("ButtonItem14.HoverImage"), System.Drawing.Image)
        Me.ButtonItem14.Image = CType(resources.GetObject("ButtonItem14.Image"), System.Drawing.Image)
        Me.ButtonItem14.ImagePaddingHorizontal = 8
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.SubItemsExpandWidth = 14
        Me.ButtonItem14.Tooltip = "  Spell Sound"
        '
        'RibbonBar17
        '
        Me.RibbonBar17.AutoOverflowEnabled = True
        Me.RibbonBar17.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar17.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem15})
        Me.RibbonBar17.Location = New System.Drawing.Point(413, 0)
        Me.RibbonBar17.MinimumSize = New System.Drawing.Size(48, 60)
        Me.RibbonBar17.Name = "RibbonBar17"
        Me.RibbonBar17.Size = New System.Drawing.Size(48, 60)
        Me.RibbonBar17.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar17.TabIndex = 9
        Me.RibbonBar17.Text = "Sound"
        Me.RibbonBar17.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar17.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonItem15.HoverImage = CType(resources.GetObject("ButtonItem15.HoverImage"), System.Drawing.Image)
        Me.ButtonItem15.Image = CType(resources.GetObject("ButtonItem15.Image"), System.Drawing.Image)
        Me.ButtonItem15.ImagePaddingHorizontal = 8
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.SubItemsExpandWidth = 14
        Me.ButtonItem15.Tooltip = "Vocab Sound"
        '
        'RibbonBar9
        '
        Me.RibbonBar9.AutoOverflowEnabled = True
        Me.RibbonBar9.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar9.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.VRrd_NoSlidSound, Me.VRrd_SoundSlide, Me.VRrd_SpellSlide, Me.VRrd_SoundFrom})
        Me.RibbonBar9.Location = New System.Drawing.Point(186, 0)
        Me.RibbonBar9.MinimumSize = New System.Drawing.Size(227, 60)
        Me.RibbonBar9.Name = "RibbonBar9"
        Me.RibbonBar9.Size = New System.Drawing.Size(227, 60)
        Me.RibbonBar9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar9.TabIndex = 8
        Me.RibbonBar9.Text = "Sound Slide"
        Me.RibbonBar9.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar9.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'VRrd_NoSlidSound
        '
        Me.VRrd_NoSlidSound.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VRrd_NoSlidSound.Checked = True
        Me.VRrd_NoSlidSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VRrd_NoSlidSound.Name = "VRrd_NoSlidSound"
        Me.VRrd_NoSlidSound.Text = "No"
        Me.VRrd_NoSlidSound.TextColor = System.Drawing.Color.Maroon
        Me.VRrd_NoSlidSound.Tooltip = "No Sound Slide"
        '
        'VRrd_SoundSlide
        '
        Me.VRrd_SoundSlide.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VRrd_SoundSlide.Name = "VRrd_SoundSlide"
        Me.VRrd_SoundSlide.Text = "Vocab"
        Me.VRrd_SoundSlide.Tooltip = "Slide Sound Vocab"
        '
        'VRrd_SpellSlide
        '
        Me.VRrd_SpellSlide.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VRrd_SpellSlide.Name = "VRrd_SpellSlide"
        Me.VRrd_SpellSlide.Text = "Spell"
        Me.VRrd_SpellSlide.Tooltip = "Slide Sound Spell"
        '
        'VRrd_SoundFrom
        '
        Me.VRrd_SoundFrom.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VRrd_SoundFrom.Enabled = False
        Me.VRrd_SoundFrom.Name = "VRrd_SoundFrom"
        Me.VRrd_SoundFrom.Text = "Vocab"
        Me.VRrd_SoundFrom.Tooltip = "Sound Form"
        '
        'VR_RibbonPlaySound
        '
        Me.VR_RibbonPlaySound.AutoOverflowEnabled = True
        Me.VR_RibbonPlaySound.Dock = System.Windows.Forms.DockStyle.Left
        Me.VR_RibbonPlaySound.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.VR_RibbonPlaySound.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.VRrd_NoSoud, Me.VRrd_Sound, Me.VRbt_SoundSelect})
        Me.VR_RibbonPlaySound.Location = New System.Drawing.Point(3, 0)
        Me.VR_RibbonPlaySound.MinimumSize = New System.Drawing.Size(183, 60)
        Me.VR_RibbonPlaySound.Name = "VR_RibbonPlaySound"
        Me.VR_RibbonPlaySound.Size = New System.Drawing.Size(183, 60)
        Me.VR_RibbonPlaySound.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.VR_RibbonPlaySound.TabIndex = 7
        Me.VR_RibbonPlaySound.Text = "Sound when correct typing"
        Me.VR_RibbonPlaySound.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.VR_RibbonPlaySound.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'VRrd_NoSoud
        '
        Me.VRrd_NoSoud.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VRrd_NoSoud.Checked = True
        Me.VRrd_NoSoud.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VRrd_NoSoud.Name = "VRrd_NoSoud"
        Me.VRrd_NoSoud.Text = "No Sound"
        Me.VRrd_NoSoud.TextColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VRrd_NoSoud.Tooltip = "No Sound when correct typing"
        '
        'VRrd_Sound
        '
        Me.VRrd_Sound.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VRrd_Sound.Name = "VRrd_Sound"
        Me.VRrd_Sound.Text = "Sound"
        Me.VRrd_Sound.Tooltip = " Sound when correct typing"
        '
        'VRbt_SoundSelect
        '
        Me.VRbt_SoundSelect.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.VRbt_SoundSelect.HoverImage = CType(resources.GetObject("VRbt_SoundSelect.HoverImage"), System.Drawing.Image)
        Me.VRbt_SoundSelect.Image = CType(resources.GetObject("VRbt_SoundSelect.Image"), System.Drawing.Image)
        Me.VRbt_SoundSelect.ImagePaddingHorizontal = 8
        Me.VRbt_SoundSelect.Name = "VRbt_SoundSelect"
        Me.VRbt_SoundSelect.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Sound6, Me.Sound1, Me.Sound2, Me.Sound3, Me.Sound4, Me.Sound5, Me.Sound7, Me.Sound8, Me.Sound9, Me.Sound10})
        Me.VRbt_SoundSelect.SubItemsExpandWidth = 14
        Me.VRbt_SoundSelect.Tooltip = " Select Sound  when correct typing"
        '
        'Sound6
        '
        Me.Sound6.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound6.Checked = True
        Me.Sound6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sound6.Name = "Sound6"
        Me.Sound6.Text = " Sound Vocab  "
        Me.Sound6.TextColor = System.Drawing.Color.Purple
        '
        'Sound1
        '
        Me.Sound1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound1.Name = "Sound1"
        Me.Sound1.Text = " Sound 1"
        '
        'Sound2
        '
        Me.Sound2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound2.Name = "Sound2"
        Me.Sound2.Text = " Sound 2"
        '
        'Sound3
        '
        Me.Sound3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound3.Name = "Sound3"
        Me.Sound3.Text = " Sound 3"
        '
        'Sound4
        '
        Me.Sound4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound4.Name = "Sound4"
        Me.Sound4.Text = " Sound 4"
        '
        'Sound5
        '
        Me.Sound5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound5.Name = "Sound5"
        Me.Sound5.Text = " Sound 5"
        '
        'Sound7
        '
        Me.Sound7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound7.Name = "Sound7"
        Me.Sound7.Text = " Sound 6"
        '
        'Sound8
        '
        Me.Sound8.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound8.Name = "Sound8"
        Me.Sound8.Text = " Sound 7"
        '
        'Sound9
        '
        Me.Sound9.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound9.Name = "Sound9"
        Me.Sound9.Text = "Sound Yahoo !  .  "
        '
        'Sound10
        '
        Me.Sound10.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound10.Name = "Sound10"
        Me.Sound10.Text = "Sound OK"

        '
        'RibbonPanel3
        '
        Me.RibbonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel3.Controls.Add(Me.TS_RibbonSound)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar_VocabSpell)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar_VocabListen)
        Me.RibbonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel3.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.RibbonPanel3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel3.Size = New System.Drawing.Size(525, 63)
        Me.RibbonPanel3.TabIndex = 3
        Me.RibbonPanel3.Visible = False
        '
        'TS_RibbonSound
        '
        Me.TS_RibbonSound.AutoOverflowEnabled = True
        Me.TS_RibbonSound.Dock = System.Windows.Forms.DockStyle.Left
        Me.TS_RibbonSound.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TS_RibbonSound.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TS_SliderSound})
        Me.TS_RibbonSound.Location = New System.Drawing.Point(416, 0)
        Me.TS_RibbonSound.MinimumSize = New System.Drawing.Size(77, 60)
        Me.TS_RibbonSound.Name = "TS_RibbonSound"
        Me.TS_RibbonSound.Size = New System.Drawing.Size(77, 60)
        Me.TS_RibbonSound.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TS_RibbonSound.TabIndex = 7
        Me.TS_RibbonSound.Text = "Volume 10"
        Me.TS_RibbonSound.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TS_RibbonSound.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'TS_SliderSound
        '
        Me.TS_SliderSound.FontBold = True
        Me.TS_SliderSound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TS_SliderSound.ImagePaddingHorizontal = 8
        Me.TS_SliderSound.Name = "TS_SliderSound"
        Me.TS_SliderSound.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TS_Volume})
        Me.TS_SliderSound.SubItemsExpandWidth = 14
        Me.TS_SliderSound.Text = "Volume"
        Me.TS_SliderSound.Tooltip = "Volume Sound"
        '
        'TS_Volume
        '
        Me.TS_Volume.LabelWidth = 70
        Me.TS_Volume.Minimum = 10
        Me.TS_Volume.Name = "TS_Volume"
        Me.TS_Volume.SliderOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.TS_Volume.Step = 10
        Me.TS_Volume.Text = "Volume"
        Me.TS_Volume.TextColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TS_Volume.Value = 100
        '
        'RibbonBar_VocabSpell
        '
        Me.RibbonBar_VocabSpell.AutoOverflowEnabled = True
        Me.RibbonBar_VocabSpell.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar_VocabSpell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar_VocabSpell.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TS_SliderVocabSpell, Me.TSbt_VocabSpell})
        Me.RibbonBar_VocabSpell.Location = New System.Drawing.Point(210, 0)
        Me.RibbonBar_VocabSpell.MinimumSize = New System.Drawing.Size(206, 60)
        Me.RibbonBar_VocabSpell.Name = "RibbonBar_VocabSpell"
        Me.RibbonBar_VocabSpell.Size = New System.Drawing.Size(206, 60)
        Me.RibbonBar_VocabSpell.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar_VocabSpell.TabIndex = 6
        Me.RibbonBar_VocabSpell.Text = "Spell"
        Me.RibbonBar_VocabSpell.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar_VocabSpell.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'TS_SliderVocabSpell
        '
        Me.TS_SliderVocabSpell.LabelWidth = 20
        Me.TS_SliderVocabSpell.Name = "TS_SliderVocabSpell"
        Me.TS_SliderVocabSpell.Step = 5
        Me.TS_SliderVocabSpell.Text = "0"
        Me.TS_SliderVocabSpell.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TS_SliderVocabSpell.Tooltip = "Level Speed Spell Vocab"
        Me.TS_SliderVocabSpell.Value = 50
        '
        'TSbt_VocabSpell
        '
        Me.TSbt_VocabSpell.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TSbt_VocabSpell.HoverImage = CType(resources.GetObject("TSbt_VocabSpell.HoverImage"), System.Drawing.Image)
        Me.TSbt_VocabSpell.Image = CType(resources.GetObject("TSbt_VocabSpell.Image"), System.Drawing.Image)
        Me.TSbt_VocabSpell.ImagePaddingHorizontal = 8
        Me.TSbt_VocabSpell.Name = "TSbt_VocabSpell"
        Me.TSbt_VocabSpell.SubItemsExpandWidth = 14
        Me.TSbt_VocabSpell.Tooltip = " Vocab Spell"
        '
        'RibbonBar_VocabListen
        '
        Me.RibbonBar_VocabListen.AutoOverflowEnabled = True
        Me.RibbonBar_VocabListen.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar_VocabListen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar_VocabListen.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TS_SliderSpeedListen, Me.TSbt_VocabListen})
        Me.RibbonBar_VocabListen.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar_VocabListen.MinimumSize = New System.Drawing.Size(206, 60)
        Me.RibbonBar_VocabListen.Name = "RibbonBar_VocabListen"
        Me.RibbonBar_VocabListen.Size = New System.Drawing.Size(207, 60)
        Me.RibbonBar_VocabListen.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar_VocabListen.TabIndex = 5
        Me.RibbonBar_VocabListen.Text = "Vocab"
        Me.RibbonBar_VocabListen.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar_VocabListen.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'TS_SliderSpeedListen
        '
        Me.TS_SliderSpeedListen.LabelWidth = 20
        Me.TS_SliderSpeedListen.Name = "TS_SliderSpeedListen"
        Me.TS_SliderSpeedListen.Step = 5
        Me.TS_SliderSpeedListen.Text = "0"
        Me.TS_SliderSpeedListen.TextColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TS_SliderSpeedListen.Tooltip = "Level Speed Read Vocab"
        Me.TS_SliderSpeedListen.Value = 50
        '
        'TSbt_VocabListen
        '
        Me.TSbt_VocabListen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TSbt_VocabListen.HoverImage = CType(resources.GetObject("TSbt_VocabListen.HoverImage"), System.Drawing.Image)
        Me.TSbt_VocabListen.Image = CType(resources.GetObject("TSbt_VocabListen.Image"), System.Drawing.Image)
        Me.TSbt_VocabListen.ImagePaddingHorizontal = 8
        Me.TSbt_VocabListen.Name = "TSbt_VocabListen"
        Me.TSbt_VocabListen.SubItemsExpandWidth = 14
        Me.TSbt_VocabListen.Tooltip = " Vocab Sound"
        '
        'RibbonPanel4
        '
        Me.RibbonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar36)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar8)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar30)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar27)
        Me.RibbonPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel4.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel4.Name = "RibbonPanel4"
        Me.RibbonPanel4.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel4.Size = New System.Drawing.Size(525, 63)
        Me.RibbonPanel4.TabIndex = 4
        Me.RibbonPanel4.Visible = False
        '
        'RibbonBar36
        '
        Me.RibbonBar36.AutoOverflowEnabled = True
        Me.RibbonBar36.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar36.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CL_VocabSpell})
        Me.RibbonBar36.Location = New System.Drawing.Point(446, 0)
        Me.RibbonBar36.MinimumSize = New System.Drawing.Size(48, 60)
        Me.RibbonBar36.Name = "RibbonBar36"
        Me.RibbonBar36.Size = New System.Drawing.Size(48, 60)
        Me.RibbonBar36.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar36.TabIndex = 8
        Me.RibbonBar36.Text = "Spell"
        Me.RibbonBar36.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar36.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'CL_VocabSpell
        '
        Me.CL_VocabSpell.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CL_VocabSpell.HoverImage = CType(resources.GetObject("CL_VocabSpell.HoverImage"), System.Drawing.Image)
        Me.CL_VocabSpell.Image = CType(resources.GetObject("CL_VocabSpell.Image"), System.Drawing.Image)
        Me.CL_VocabSpell.ImagePaddingHorizontal = 8
        Me.CL_VocabSpell.Name = "CL_VocabSpell"
        Me.CL_VocabSpell.SubItemsExpandWidth = 14
        Me.CL_VocabSpell.Tooltip = "  Spell Sound"
        '
        'RibbonBar8
        '
        Me.RibbonBar8.AutoOverflowEnabled = True
        Me.RibbonBar8.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar8.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CL_VocabListen})
        Me.RibbonBar8.Location = New System.Drawing.Point(398, 0)
        Me.RibbonBar8.MinimumSize = New System.Drawing.Size(48, 60)
        Me.RibbonBar8.Name = "RibbonBar8"
        Me.RibbonBar8.Size = New System.Drawing.Size(48, 60)
        Me.RibbonBar8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar8.TabIndex = 7
        Me.RibbonBar8.Text = "Sound"
        Me.RibbonBar8.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar8.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'CL_VocabListen
        '
        Me.CL_VocabListen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CL_VocabListen.HoverImage = CType(resources.GetObject("CL_VocabListen.HoverImage"), System.Drawing.Image)
        Me.CL_VocabListen.Image = CType(resources.GetObject("CL_VocabListen.Image"), System.Drawing.Image)
        Me.CL_VocabListen.ImagePaddingHorizontal = 8
        Me.CL_VocabListen.Name = "CL_VocabListen"
        Me.CL_VocabListen.SubItemsExpandWidth = 14
        Me.CL_VocabListen.Tooltip = "Vocab Sound"
        '
        'RibbonBar30
        '
        Me.RibbonBar30.AutoOverflowEnabled = True
        Me.RibbonBar30.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar30.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CL_ColorBackground, Me.CL_ColorCorrect})
        Me.RibbonBar30.Location = New System.Drawing.Point(195, 0)
        Me.RibbonBar30.MinimumSize = New System.Drawing.Size(201, 60)
        Me.RibbonBar30.Name = "RibbonBar30"
        Me.RibbonBar30.Size = New System.Drawing.Size(203, 60)
        Me.RibbonBar30.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar30.TabIndex = 6
        Me.RibbonBar30.Text = "Correct Color"
        Me.RibbonBar30.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar30.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'CL_ColorBackground
        '
        Me.CL_ColorBackground.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.CL_ColorBackground.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CL_ColorBackground.FontBold = True
        Me.CL_ColorBackground.ForeColor = System.Drawing.Color.Black
        Me.CL_ColorBackground.HoverImage = CType(resources.GetObject("CL_ColorBackground.HoverImage"), System.Drawing.Image)
        Me.CL_ColorBackground.Image = CType(resources.GetObject("CL_ColorBackground.Image"), System.Drawing.Image)
        Me.CL_ColorBackground.ImagePaddingHorizontal = 8
        Me.CL_ColorBackground.Name = "CL_ColorBackground"
        Me.CL_ColorBackground.SubItemsExpandWidth = 14
        Me.CL_ColorBackground.Text = "Ground"
        Me.CL_ColorBackground.Tooltip = " Ground Color"
        '
        'CL_ColorCorrect
        '
        Me.CL_ColorCorrect.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.CL_ColorCorrect.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CL_ColorCorrect.FontBold = True
        Me.CL_ColorCorrect.ForeColor = System.Drawing.Color.Black
        Me.CL_ColorCorrect.HoverImage = CType(resources.GetObject("CL_ColorCorrect.HoverImage"), System.Drawing.Image)
        Me.CL_ColorCorrect.Image = CType(resources.GetObject("CL_ColorCorrect.Image"), System.Drawing.Image)
        Me.CL_ColorCorrect.ImagePaddingHorizontal = 8
        Me.CL_ColorCorrect.Name = "CL_ColorCorrect"
        Me.CL_ColorCorrect.SubItemsExpandWidth = 14
        Me.CL_ColorCorrect.Text = "Correct"
        Me.CL_ColorCorrect.Tooltip = "  Correct Color"
        '
        'RibbonBar27
        '
        Me.RibbonBar27.AutoOverflowEnabled = True
        Me.RibbonBar27.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar27.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CL_ColorVocab, Me.CL_ColorTypign})
        Me.RibbonBar27.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar27.MinimumSize = New System.Drawing.Size(192, 60)
        Me.RibbonBar27.Name = "RibbonBar27"
        Me.RibbonBar27.Size = New System.Drawing.Size(192, 60)
        Me.RibbonBar27.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar27.TabIndex = 5
        Me.RibbonBar27.Text = "Text Color"
        Me.RibbonBar27.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar27.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'CL_ColorVocab
        '
        Me.CL_ColorVocab.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.CL_ColorVocab.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CL_ColorVocab.FontBold = True
    End Sub
End Class
