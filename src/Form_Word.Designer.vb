<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Word
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Word))
        Me.ColorPicker_BorderBackground = New DevComponents.DotNetBar.ColorPickerButton()
        Me.ContextMenuWord = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripComboBox_SortText = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripMenu_FontChang = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu_VocabListen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu_VocabSpell = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Timers.Timer()
        Me.CheckBox_TopMost = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ColorPicker_FontColor = New DevComponents.DotNetBar.ColorPickerButton()
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CheckBox_ShowMenu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBox_Width = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorPicker_GroundTop = New DevComponents.DotNetBar.ColorPickerButton()
        Me.ColorPicker_GroundUnder = New DevComponents.DotNetBar.ColorPickerButton()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.la_Word = New System.Windows.Forms.Label()
        Me.ContextMenuWord.SuspendLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColorPicker_BorderBackground
        '
        Me.ColorPicker_BorderBackground.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_BorderBackground.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_BorderBackground.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_BorderBackground.Image = CType(resources.GetObject("ColorPicker_BorderBackground.Image"), System.Drawing.Image)
        Me.ColorPicker_BorderBackground.Location = New System.Drawing.Point(0, 3)
        Me.ColorPicker_BorderBackground.Name = "ColorPicker_BorderBackground"
        Me.ColorPicker_BorderBackground.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_BorderBackground.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_BorderBackground, New DevComponents.DotNetBar.SuperTooltipInfo("Border color", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, True, New System.Drawing.Size(80, 20)))
        Me.ColorPicker_BorderBackground.TabIndex = 21
        '
        'ContextMenuWord
        '
        Me.ContextMenuWord.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox_SortText, Me.ToolStripMenu_FontChang, Me.ToolStripMenu_VocabListen, Me.ToolStripMenu_VocabSpell})
        Me.ContextMenuWord.Name = "ContextMenu_จัดข้อความ"
        Me.ContextMenuWord.Size = New System.Drawing.Size(182, 97)
        '
        'ToolStripComboBox_SortText
        '
        Me.ToolStripComboBox_SortText.Items.AddRange(New Object() {"ชิดซ้าย", "ชิดขวา", "กึ่งกลาง"})
        Me.ToolStripComboBox_SortText.Name = "ToolStripComboBox_SortText"
        Me.ToolStripComboBox_SortText.Size = New System.Drawing.Size(121, 23)
        Me.ToolStripComboBox_SortText.Visible = False
        '
        'ToolStripMenu_FontChang
        '
        Me.ToolStripMenu_FontChang.Image = CType(resources.GetObject("ToolStripMenu_FontChang.Image"), System.Drawing.Image)
        Me.ToolStripMenu_FontChang.Name = "ToolStripMenu_FontChang"
        Me.ToolStripMenu_FontChang.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenu_FontChang.Text = "Font"
        '
        'ToolStripMenu_VocabListen
        '
        Me.ToolStripMenu_VocabListen.Image = CType(resources.GetObject("ToolStripMenu_VocabListen.Image"), System.Drawing.Image)
        Me.ToolStripMenu_VocabListen.Name = "ToolStripMenu_VocabListen"
        Me.ToolStripMenu_VocabListen.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenu_VocabListen.Text = "Vocab Sound"
        '
        'ToolStripMenu_VocabSpell
        '
        Me.ToolStripMenu_VocabSpell.Image = CType(resources.GetObject("ToolStripMenu_VocabSpell.Image"), System.Drawing.Image)
        Me.ToolStripMenu_VocabSpell.Name = "ToolStripMenu_VocabSpell"
        Me.ToolStripMenu_VocabSpell.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenu_VocabSpell.Text = "Vocab Spell"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gray
        Me.Button1.Location = New System.Drawing.Point(339, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 19)
        Me.SuperTooltip1.SetSuperTooltip(Me.Button1, New DevComponents.DotNetBar.SuperTooltipInfo("Close", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, True, New System.Drawing.Size(45, 20)))
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.SynchronizingObject = Me
        '
        'CheckBox_TopMost
        '
        Me.CheckBox_TopMost.AutoSize = True
        Me.CheckBox_TopMost.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_TopMost.Location = New System.Drawing.Point(239, 4)
        Me.CheckBox_TopMost.Name = "CheckBox_TopMost"
        Me.CheckBox_TopMost.Size = New System.Drawing.Size(68, 15)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBox_TopMost, New DevComponents.DotNetBar.SuperTooltipInfo("Top form", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, True, New System.Drawing.Size(70, 20)))
        Me.CheckBox_TopMost.TabIndex = 22
        Me.CheckBox_TopMost.Text = "Top Most"
        Me.CheckBox_TopMost.TextColor = System.Drawing.Color.Gray
        '
        'ColorPicker_FontColor
        '
        Me.ColorPicker_FontColor.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_FontColor.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_FontColor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_FontColor.Image = CType(resources.GetObject("ColorPicker_FontColor.Image"), System.Drawing.Image)
        Me.ColorPicker_FontColor.Location = New System.Drawing.Point(93, 3)
        Me.ColorPicker_FontColor.Name = "ColorPicker_FontColor"
        Me.ColorPicker_FontColor.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_FontColor.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_FontColor, New DevComponents.DotNetBar.SuperTooltipInfo("Word color", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, True, New System.Drawing.Size(70, 20)))
        Me.ColorPicker_FontColor.TabIndex = 20
        '
        'Slider1
        '
        Me.Slider1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slider1.LabelWidth = 1
        Me.Slider1.Location = New System.Drawing.Point(135, 4)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(103, 16)
        Me.Slider1.Step = 10
        Me.SuperTooltip1.SetSuperTooltip(Me.Slider1, New DevComponents.DotNetBar.SuperTooltipInfo("Clear", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, True, New System.Drawing.Size(55, 20)))
        Me.Slider1.TabIndex = 19
        Me.Slider1.Value = 100
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.la_Word)
        Me.GroupPanel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupPanel1.Location = New System.Drawing.Point(2, 21)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(376, 77)
        Me.GroupPanel1.Style.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.SystemColors.Control
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.CategoryLabelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.TabIndex = 16
        Me.GroupPanel1.TabStop = True
        Me.GroupPanel1.TitleImagePosition = DevComponents.DotNetBar.eTitleImagePosition.Center
        '
        'CheckBox_ShowMenu
        '
        Me.CheckBox_ShowMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_ShowMenu.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_ShowMenu.Location = New System.Drawing.Point(322, 5)
        Me.CheckBox_ShowMenu.Name = "CheckBox_ShowMenu"
        Me.CheckBox_ShowMenu.Size = New System.Drawing.Size(15, 13)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBox_ShowMenu, New DevComponents.DotNetBar.SuperTooltipInfo("Hide menu", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, True, New System.Drawing.Size(75, 20)))
        Me.CheckBox_ShowMenu.TabIndex = 23
        '
        'CheckBox_Width
        '
        Me.CheckBox_Width.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_Width.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_Width.Location = New System.Drawing.Point(306, 5)
        Me.CheckBox_Width.Name = "CheckBox_Width"
        Me.CheckBox_Width.Size = New System.Drawing.Size(15, 13)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBox_Width, New DevComponents.DotNetBar.SuperTooltipInfo("Expand it", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, True, New System.Drawing.Size(82, 20)))
        Me.CheckBox_Width.TabIndex = 24
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Angsana New", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'ColorPicker_GroundTop
        '
        Me.ColorPicker_GroundTop.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_GroundTop.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_GroundTop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_GroundTop.Image = CType(resources.GetObject("ColorPicker_GroundTop.Image"), System.Drawing.Image)
        Me.ColorPicker_GroundTop.Location = New System.Drawing.Point(31, 3)
        Me.ColorPicker_GroundTop.Name = "ColorPicker_GroundTop"
        Me.ColorPicker_GroundTop.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_GroundTop.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_GroundTop, New DevComponents.DotNetBar.SuperTooltipInfo("Background color on the top", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.ColorPicker_GroundTop.TabIndex = 20
        '
        'ColorPicker_GroundUnder
        '
        Me.ColorPicker_GroundUnder.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_GroundUnder.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_GroundUnder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_GroundUnder.Image = CType(resources.GetObject("ColorPicker_GroundUnder.Image"), System.Drawing.Image)
        Me.ColorPicker_GroundUnder.Location = New System.Drawing.Point(62, 3)
        Me.ColorPicker_GroundUnder.Name = "ColorPicker_GroundUnder"
        Me.ColorPicker_GroundUnder.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_GroundUnder.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_GroundUnder, New DevComponents.DotNetBar.SuperTooltipInfo("Background color on the bottom", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.ColorPicker_GroundUnder.TabIndex = 20
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.ShowTooltipImmediately = True
        Me.SuperTooltip1.TooltipDuration = 100
        '
        'la_Word
        '
        Me.la_Word.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.la_Word.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.la_Word.ContextMenuStrip = Me.ContextMenuWord
        Me.la_Word.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.la_Word.Font = New System.Drawing.Font("Angsana New", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.la_Word.Location = New System.Drawing.Point(-4, -4)
        Me.la_Word.Name = "la_Word"
        Me.la_Word.Size = New System.Drawing.Size(377, 81)
        Me.la_Word.TabIndex = 1
        Me.la_Word.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form_Word
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(380, 100)
        Me.Controls.Add(Me.CheckBox_ShowMenu)
        Me.Controls.Add(Me.ColorPicker_BorderBackground)
        Me.Controls.Add(Me.ColorPicker_FontColor)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ColorPicker_GroundUnder)
        Me.Controls.Add(Me.ColorPicker_GroundTop)
        Me.Controls.Add(Me.CheckBox_TopMost)
        Me.Controls.Add(Me.Slider1)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.CheckBox_Width)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 196)
        Me.Name = "Form_Word"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Word"
        Me.ContextMenuWord.ResumeLayout(False)
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorPicker_BorderBackground As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents CheckBox_TopMost As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ColorPicker_FontColor As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents Slider1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CheckBox_ShowMenu As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBox_Width As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ContextMenuWord As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripComboBox_SortText As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripMenu_FontChang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStripMenu_VocabListen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenu_VocabSpell As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorPicker_GroundUnder As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPicker_GroundTop As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents la_Word As System.Windows.Forms.Label
End Class
