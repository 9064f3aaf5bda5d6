<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Vocab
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Vocab))
        Me.ContextMenuVocab = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Sort = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStrip_FontChang = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_VocabListen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_VocabSpell = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.lb_Vocab = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Timers.Timer()
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider()
        Me.ColorPicker_GroundBorder = New DevComponents.DotNetBar.ColorPickerButton()
        Me.ColorPicker_FontColor = New DevComponents.DotNetBar.ColorPickerButton()
        Me.CheckBox_TopMost = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBox_ShowMenu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBox_Width = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorPicker_GroundTop = New DevComponents.DotNetBar.ColorPickerButton()
        Me.ColorPicker_GroundUnder = New DevComponents.DotNetBar.ColorPickerButton()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.ContextMenuVocab.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuVocab
        '
        Me.ContextMenuVocab.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Sort, Me.ToolStrip_FontChang, Me.ToolStrip_VocabListen, Me.ToolStrip_VocabSpell})
        Me.ContextMenuVocab.Name = "ContextMenu_จัดข้อความ"
        Me.ContextMenuVocab.Size = New System.Drawing.Size(182, 97)
        '
        'ToolStrip_Sort
        '
        Me.ToolStrip_Sort.Items.AddRange(New Object() {"ชิดซ้าย", "ชิดขวา", "กึ่งกลาง"})
        Me.ToolStrip_Sort.Name = "ToolStrip_Sort"
        Me.ToolStrip_Sort.Size = New System.Drawing.Size(121, 23)
        Me.ToolStrip_Sort.Visible = False
        '
        'ToolStrip_FontChang
        '
        Me.ToolStrip_FontChang.Image = CType(resources.GetObject("ToolStrip_FontChang.Image"), System.Drawing.Image)
        Me.ToolStrip_FontChang.Name = "ToolStrip_FontChang"
        Me.ToolStrip_FontChang.Size = New System.Drawing.Size(181, 22)
        Me.ToolStrip_FontChang.Text = "Font"
        '
        'ToolStrip_VocabListen
        '
        Me.ToolStrip_VocabListen.Image = CType(resources.GetObject("ToolStrip_VocabListen.Image"), System.Drawing.Image)
        Me.ToolStrip_VocabListen.Name = "ToolStrip_VocabListen"
        Me.ToolStrip_VocabListen.Size = New System.Drawing.Size(181, 22)
        Me.ToolStrip_VocabListen.Text = "Vocab Sound"
        '
        'ToolStrip_VocabSpell
        '
        Me.ToolStrip_VocabSpell.Image = CType(resources.GetObject("ToolStrip_VocabSpell.Image"), System.Drawing.Image)
        Me.ToolStrip_VocabSpell.Name = "ToolStrip_VocabSpell"
        Me.ToolStrip_VocabSpell.Size = New System.Drawing.Size(181, 22)
        Me.ToolStrip_VocabSpell.Text = "Vocab Spell"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.lb_Vocab)
        Me.GroupPanel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupPanel1.Location = New System.Drawing.Point(2, 21)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(376, 77)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.Style.BackColor2SchemePart = CType(46, DevComponents.DotNetBar.eColorSchemePart)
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
        Me.GroupPanel1.Style.TextColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.TabIndex = 1
        Me.GroupPanel1.TabStop = True
        Me.GroupPanel1.TitleImagePosition = DevComponents.DotNetBar.eTitleImagePosition.Right
        '
        'lb_Vocab
        '
        Me.lb_Vocab.AutoSize = True
        Me.lb_Vocab.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lb_Vocab.ContextMenuStrip = Me.ContextMenuVocab
        Me.lb_Vocab.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Vocab.ForeColor = System.Drawing.Color.DimGray
        Me.lb_Vocab.Location = New System.Drawing.Point(-4, -5)
        Me.lb_Vocab.MinimumSize = New System.Drawing.Size(377, 81)
        Me.lb_Vocab.Name = "lb_Vocab"
        Me.lb_Vocab.Size = New System.Drawing.Size(377, 81)
        Me.lb_Vocab.TabIndex = 0
        Me.lb_Vocab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gray
        Me.Button1.Location = New System.Drawing.Point(340, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(38, 19)
        Me.SuperTooltip1.SetSuperTooltip(Me.Button1, New DevComponents.DotNetBar.SuperTooltipInfo("Close", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor), True, True, New System.Drawing.Size(45, 21)))
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.SynchronizingObject = Me
        '
        'Slider1
        '
        Me.Slider1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slider1.LabelWidth = 1
        Me.Slider1.Location = New System.Drawing.Point(135, 2)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(103, 16)
        Me.Slider1.Step = 10
        Me.SuperTooltip1.SetSuperTooltip(Me.Slider1, New DevComponents.DotNetBar.SuperTooltipInfo("Clear", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor), True, True, New System.Drawing.Size(55, 20)))
        Me.Slider1.TabIndex = 6
        Me.Slider1.Value = 100
        '
        'ColorPicker_GroundBorder
        '
        Me.ColorPicker_GroundBorder.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_GroundBorder.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_GroundBorder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_GroundBorder.Image = CType(resources.GetObject("ColorPicker_GroundBorder.Image"), System.Drawing.Image)
        Me.ColorPicker_GroundBorder.Location = New System.Drawing.Point(1, 2)
        Me.ColorPicker_GroundBorder.Name = "ColorPicker_GroundBorder"
        Me.ColorPicker_GroundBorder.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_GroundBorder.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_GroundBorder, New DevComponents.DotNetBar.SuperTooltipInfo("Border color", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor), True, True, New System.Drawing.Size(77, 21)))
        Me.ColorPicker_GroundBorder.TabIndex = 7
        '
        'ColorPicker_FontColor
        '
        Me.ColorPicker_FontColor.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_FontColor.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_FontColor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_FontColor.Image = CType(resources.GetObject("ColorPicker_FontColor.Image"), System.Drawing.Image)
        Me.ColorPicker_FontColor.Location = New System.Drawing.Point(94, 2)
        Me.ColorPicker_FontColor.Name = "ColorPicker_FontColor"
        Me.ColorPicker_FontColor.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_FontColor.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_FontColor, New DevComponents.DotNetBar.SuperTooltipInfo("Vocab color", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor), True, True, New System.Drawing.Size(75, 20)))
        Me.ColorPicker_FontColor.TabIndex = 7
        '
        'CheckBox_TopMost
        '
        Me.CheckBox_TopMost.AutoSize = True
        Me.CheckBox_TopMost.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_TopMost.Location = New System.Drawing.Point(241, 3)
        Me.CheckBox_TopMost.Name = "CheckBox_TopMost"
        Me.CheckBox_TopMost.Size = New System.Drawing.Size(68, 15)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBox_TopMost, New DevComponents.DotNetBar.SuperTooltipInfo("Top form", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor), True, True, New System.Drawing.Size(70, 20)))
        Me.CheckBox_TopMost.TabIndex = 8
        Me.CheckBox_TopMost.Text = "Top Most"
        Me.CheckBox_TopMost.TextColor = System.Drawing.Color.Gray
        '
        'CheckBox_ShowMenu
        '
        Me.CheckBox_ShowMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_ShowMenu.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_ShowMenu.Location = New System.Drawing.Point(323, 4)
        Me.CheckBox_ShowMenu.Name = "CheckBox_ShowMenu"
        Me.CheckBox_ShowMenu.Size = New System.Drawing.Size(15, 13)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBox_ShowMenu, New DevComponents.DotNetBar.SuperTooltipInfo("Hide menu", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor), True, True, New System.Drawing.Size(75, 20)))
        Me.CheckBox_ShowMenu.TabIndex = 9
        '
        'CheckBox_Width
        '
        Me.CheckBox_Width.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_Width.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_Width.Location = New System.Drawing.Point(307, 4)
        Me.CheckBox_Width.Name = "CheckBox_Width"
        Me.CheckBox_Width.Size = New System.Drawing.Size(15, 13)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBox_Width, New DevComponents.DotNetBar.SuperTooltipInfo("Expand it", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor), True, True, New System.Drawing.Size(75, 20)))
        Me.CheckBox_Width.TabIndex = 10
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        '
        'ColorPicker_GroundTop
        '
        Me.ColorPicker_GroundTop.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_GroundTop.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_GroundTop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_GroundTop.Image = CType(resources.GetObject("ColorPicker_GroundTop.Image"), System.Drawing.Image)
        Me.ColorPicker_GroundTop.Location = New System.Drawing.Point(32, 2)
        Me.ColorPicker_GroundTop.Name = "ColorPicker_GroundTop"
        Me.ColorPicker_GroundTop.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_GroundTop.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_GroundTop, New DevComponents.DotNetBar.SuperTooltipInfo("Background color on the top", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor)))
        Me.ColorPicker_GroundTop.TabIndex = 7
        '
        'ColorPicker_GroundUnder
        '
        Me.ColorPicker_GroundUnder.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_GroundUnder.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_GroundUnder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_GroundUnder.Image = CType(resources.GetObject("ColorPicker_GroundUnder.Image"), System.Drawing.Image)
        Me.ColorPicker_GroundUnder.Location = New System.Drawing.Point(63, 2)
        Me.ColorPicker_GroundUnder.Name = "ColorPicker_GroundUnder"
        Me.ColorPicker_GroundUnder.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_GroundUnder.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_GroundUnder, New DevComponents.DotNetBar.SuperTooltipInfo("Background color on the bottom", "", "", Nothing, Nothing, CType(13, DevComponents.DotNetBar.eTooltipColor)))
        Me.ColorPicker_GroundUnder.TabIndex = 7
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.ShowTooltipImmediately = True
        Me.SuperTooltip1.TooltipDuration = 100
        '
        'Form_Vocab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(380, 100)
        Me.Controls.Add(Me.ColorPicker_GroundTop)
        Me.Controls.Add(Me.ColorPicker_FontColor)
        Me.Controls.Add(Me.ColorPicker_GroundUnder)
        Me.Controls.Add(Me.CheckBox_TopMost)
        Me.Controls.Add(Me.ColorPicker_GroundBorder)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Slider1)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.CheckBox_ShowMenu)
        Me.Controls.Add(Me.CheckBox_Width)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 95)
        Me.Name = "Form_Vocab"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Vocab"
        Me.ContextMenuVocab.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents Slider1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents ColorPicker_FontColor As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPicker_GroundBorder As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents CheckBox_TopMost As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBox_ShowMenu As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBox_Width As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ContextMenuVocab As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStrip_Sort As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStrip_FontChang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStrip_VocabListen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip_VocabSpell As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorPicker_GroundTop As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPicker_GroundUnder As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents lb_Vocab As System.Windows.Forms.Label
End Class
