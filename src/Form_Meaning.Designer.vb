<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Meaning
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Meaning))
        Me.ColorPickerButton1 = New DevComponents.DotNetBar.ColorPickerButton
        Me.ColorPicker_GroundBorder = New DevComponents.DotNetBar.ColorPickerButton
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider
        Me.Timer1 = New System.Timers.Timer
        Me.lb_Meaning = New System.Windows.Forms.Label
        Me.ContextMenuMeaning = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Sort = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStrip_FontChang = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip_VocabListen = New System.Windows.Forms.ToolStripMenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorPickerButton2 = New DevComponents.DotNetBar.ColorPickerButton
        Me.ColorPickerButton4 = New DevComponents.DotNetBar.ColorPickerButton
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuMeaning.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColorPickerButton1
        '
        Me.ColorPickerButton1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ColorPickerButton1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPickerButton1.Image = CType(resources.GetObject("ColorPickerButton1.Image"), System.Drawing.Image)
        Me.ColorPickerButton1.Location = New System.Drawing.Point(93, 2)
        Me.ColorPickerButton1.Name = "ColorPickerButton1"
        Me.ColorPickerButton1.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton1.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPickerButton1, New DevComponents.DotNetBar.SuperTooltipInfo("Meaning color", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, True, True, New System.Drawing.Size(90, 21)))
        Me.ColorPickerButton1.TabIndex = 13
        '
        'ColorPicker_GroundBorder
        '
        Me.ColorPicker_GroundBorder.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_GroundBorder.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ColorPicker_GroundBorder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_GroundBorder.Image = CType(resources.GetObject("ColorPicker_GroundBorder.Image"), System.Drawing.Image)
        Me.ColorPicker_GroundBorder.Location = New System.Drawing.Point(0, 2)
        Me.ColorPicker_GroundBorder.Name = "ColorPicker_GroundBorder"
        Me.ColorPicker_GroundBorder.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_GroundBorder.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPicker_GroundBorder, New DevComponents.DotNetBar.SuperTooltipInfo("Border color", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, True, True, New System.Drawing.Size(80, 20)))
        Me.ColorPicker_GroundBorder.TabIndex = 14
        '
        'Slider1
        '
        Me.Slider1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slider1.LabelWidth = 1
        Me.Slider1.Location = New System.Drawing.Point(132, 3)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(103, 16)
        Me.Slider1.Step = 10
        Me.SuperTooltip1.SetSuperTooltip(Me.Slider1, New DevComponents.DotNetBar.SuperTooltipInfo("Clear", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, True, True, New System.Drawing.Size(55, 20)))
        Me.Slider1.TabIndex = 12
        Me.Slider1.Value = 100
        '
        'Timer1
        '
        Me.Timer1.SynchronizingObject = Me
        '
        'lb_Meaning
        '
        Me.lb_Meaning.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb_Meaning.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lb_Meaning.ContextMenuStrip = Me.ContextMenuMeaning
        Me.lb_Meaning.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lb_Meaning.Font = New System.Drawing.Font("Angsana New", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lb_Meaning.ForeColor = System.Drawing.Color.DimGray
        Me.lb_Meaning.Location = New System.Drawing.Point(-3, -5)
        Me.lb_Meaning.Name = "lb_Meaning"
        Me.lb_Meaning.Size = New System.Drawing.Size(375, 81)
        Me.lb_Meaning.TabIndex = 1
        Me.lb_Meaning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextMenuMeaning
        '
        Me.ContextMenuMeaning.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Sort, Me.ToolStrip_FontChang, Me.ToolStrip_VocabListen})
        Me.ContextMenuMeaning.Name = "ContextMenu_จัดข้อความ"
        Me.ContextMenuMeaning.Size = New System.Drawing.Size(182, 75)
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
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gray
        Me.Button1.Location = New System.Drawing.Point(339, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(39, 19)
        Me.SuperTooltip1.SetSuperTooltip(Me.Button1, New DevComponents.DotNetBar.SuperTooltipInfo("Close", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, True, True, New System.Drawing.Size(55, 20)))
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.lb_Meaning)
        Me.GroupPanel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupPanel1.Location = New System.Drawing.Point(2, 21)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(376, 77)
        '
        '
        '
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
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.TabIndex = 9
        Me.GroupPanel1.TabStop = True
        Me.GroupPanel1.TitleImagePosition = DevComponents.DotNetBar.eTitleImagePosition.Center
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxX2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBoxX2.Location = New System.Drawing.Point(322, 4)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(15, 13)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBoxX2, New DevComponents.DotNetBar.SuperTooltipInfo("Hide menu", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, True, True, New System.Drawing.Size(75, 20)))
        Me.CheckBoxX2.TabIndex = 16
        '
        'CheckBoxX3
        '
        Me.CheckBoxX3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxX3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBoxX3.Location = New System.Drawing.Point(306, 4)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(15, 13)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBoxX3, New DevComponents.DotNetBar.SuperTooltipInfo("Expand it", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, True, True, New System.Drawing.Size(72, 20)))
        Me.CheckBoxX3.TabIndex = 17
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Angsana New", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'ColorPickerButton2
        '
        Me.ColorPickerButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ColorPickerButton2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPickerButton2.ForeColor = System.Drawing.Color.Black
        Me.ColorPickerButton2.Image = CType(resources.GetObject("ColorPickerButton2.Image"), System.Drawing.Image)
        Me.ColorPickerButton2.Location = New System.Drawing.Point(31, 2)
        Me.ColorPickerButton2.Name = "ColorPickerButton2"
        Me.ColorPickerButton2.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton2.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPickerButton2, New DevComponents.DotNetBar.SuperTooltipInfo("Background color on the top", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ColorPickerButton2.TabIndex = 2
        '
        'ColorPickerButton4
        '
        Me.ColorPickerButton4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton4.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ColorPickerButton4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPickerButton4.Image = CType(resources.GetObject("ColorPickerButton4.Image"), System.Drawing.Image)
        Me.ColorPickerButton4.Location = New System.Drawing.Point(62, 2)
        Me.ColorPickerButton4.Name = "ColorPickerButton4"
        Me.ColorPickerButton4.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton4.Size = New System.Drawing.Size(31, 18)
        Me.SuperTooltip1.SetSuperTooltip(Me.ColorPickerButton4, New DevComponents.DotNetBar.SuperTooltipInfo("Background color on the bottom", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ColorPickerButton4.TabIndex = 2
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.AutoSize = True
        Me.CheckBoxX1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBoxX1.Location = New System.Drawing.Point(240, 3)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(68, 15)
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckBoxX1, New DevComponents.DotNetBar.SuperTooltipInfo("Top form", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, True, True, New System.Drawing.Size(72, 20)))
        Me.CheckBoxX1.TabIndex = 15
        Me.CheckBoxX1.Text = "Top Most"
        Me.CheckBoxX1.TextColor = System.Drawing.Color.Gray
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DelayTooltipHideDuration = 20
        Me.SuperTooltip1.ShowTooltipImmediately = True
        Me.SuperTooltip1.TooltipDuration = 100
        '
        'Form_Meaning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(380, 100)
        Me.Controls.Add(Me.ColorPickerButton4)
        Me.Controls.Add(Me.ColorPickerButton1)
        Me.Controls.Add(Me.ColorPicker_GroundBorder)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBoxX1)
        Me.Controls.Add(Me.ColorPickerButton2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.CheckBoxX2)
        Me.Controls.Add(Me.Slider1)
        Me.Controls.Add(Me.CheckBoxX3)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 297)
        Me.Name = "Form_Meaning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Meaning"
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuMeaning.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorPickerButton1 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPicker_GroundBorder As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents Slider1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents lb_Meaning As System.Windows.Forms.Label
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorPickerButton2 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPickerButton4 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents ContextMenuMeaning As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStrip_Sort As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStrip_FontChang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip_VocabListen As System.Windows.Forms.ToolStripMenuItem
End Class
