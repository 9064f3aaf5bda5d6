<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Explanations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Explanations))
        Me.ButtonColse = New System.Windows.Forms.Button
        Me.CheckBox_TopForm = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ColorPicker_FontColor = New DevComponents.DotNetBar.ColorPickerButton
        Me.ColorPicker_GroundBorder = New DevComponents.DotNetBar.ColorPickerButton
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.text4 = New System.Windows.Forms.TextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_VoicListen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip_SelectListen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripFontChang = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDeleatText = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_ShowMenu = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBox_Width = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.GroupPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonColse
        '
        Me.ButtonColse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonColse.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ButtonColse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonColse.ForeColor = System.Drawing.Color.Gray
        Me.ButtonColse.Location = New System.Drawing.Point(339, 0)
        Me.ButtonColse.Name = "ButtonColse"
        Me.ButtonColse.Size = New System.Drawing.Size(41, 19)
        Me.ButtonColse.TabIndex = 24
        Me.ButtonColse.Text = "X"
        Me.ButtonColse.UseVisualStyleBackColor = True
        '
        'CheckBox_TopForm
        '
        Me.CheckBox_TopForm.AutoSize = True
        Me.CheckBox_TopForm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_TopForm.Location = New System.Drawing.Point(69, 2)
        Me.CheckBox_TopForm.Name = "CheckBox_TopForm"
        Me.CheckBox_TopForm.Size = New System.Drawing.Size(68, 15)
        Me.CheckBox_TopForm.TabIndex = 29
        Me.CheckBox_TopForm.Text = "Top Most"
        Me.CheckBox_TopForm.TextColor = System.Drawing.Color.White
        '
        'ColorPicker_FontColor
        '
        Me.ColorPicker_FontColor.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_FontColor.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_FontColor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_FontColor.Image = CType(resources.GetObject("ColorPicker_FontColor.Image"), System.Drawing.Image)
        Me.ColorPicker_FontColor.Location = New System.Drawing.Point(35, 2)
        Me.ColorPicker_FontColor.Name = "ColorPicker_FontColor"
        Me.ColorPicker_FontColor.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_FontColor.Size = New System.Drawing.Size(32, 16)
        Me.ColorPicker_FontColor.TabIndex = 27
        '
        'ColorPicker_GroundBorder
        '
        Me.ColorPicker_GroundBorder.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_GroundBorder.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_GroundBorder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_GroundBorder.Image = CType(resources.GetObject("ColorPicker_GroundBorder.Image"), System.Drawing.Image)
        Me.ColorPicker_GroundBorder.Location = New System.Drawing.Point(0, 2)
        Me.ColorPicker_GroundBorder.Name = "ColorPicker_GroundBorder"
        Me.ColorPicker_GroundBorder.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_GroundBorder.Size = New System.Drawing.Size(32, 16)
        Me.ColorPicker_GroundBorder.TabIndex = 28
        '
        'Slider1
        '
        Me.Slider1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slider1.LabelWidth = 1
        Me.Slider1.Location = New System.Drawing.Point(140, 2)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(103, 16)
        Me.Slider1.Step = 10
        Me.Slider1.TabIndex = 26
        Me.Slider1.Value = 100
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.text4)
        Me.GroupPanel1.Controls.Add(Me.TextBox1)
        Me.GroupPanel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupPanel1.Location = New System.Drawing.Point(0, 21)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(380, 177)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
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
        Me.GroupPanel1.TabIndex = 23
        Me.GroupPanel1.TabStop = True
        Me.GroupPanel1.TitleImagePosition = DevComponents.DotNetBar.eTitleImagePosition.Center
        '
        'text4
        '
        Me.text4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.text4.BackColor = System.Drawing.SystemColors.Menu
        Me.text4.ContextMenu = Nothing
        Me.text4.ContextMenuStrip = Me.ContextMenuStrip1
        Me.text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.text4.Location = New System.Drawing.Point(0, 0)
        Me.text4.MaxLength = 150000
        Me.text4.Multiline = True
        Me.text4.Name = "text4"
        Me.text4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text4.Size = New System.Drawing.Size(380, 171)
        Me.text4.TabIndex = 34
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_VoicListen, Me.ToolStrip_SelectListen, Me.ToolStripSeparator1, Me.ToolStripFontChang, Me.ToolStripDeleatText})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(143, 98)
        '
        'ToolStrip_VoicListen
        '
        Me.ToolStrip_VoicListen.Image = CType(resources.GetObject("ToolStrip_VoicListen.Image"), System.Drawing.Image)
        Me.ToolStrip_VoicListen.Name = "ToolStrip_VoicListen"
        Me.ToolStrip_VoicListen.Size = New System.Drawing.Size(142, 22)
        Me.ToolStrip_VoicListen.Text = "Sound All"
        '
        'ToolStrip_SelectListen
        '
        Me.ToolStrip_SelectListen.Image = CType(resources.GetObject("ToolStrip_SelectListen.Image"), System.Drawing.Image)
        Me.ToolStrip_SelectListen.Name = "ToolStrip_SelectListen"
        Me.ToolStrip_SelectListen.Size = New System.Drawing.Size(142, 22)
        Me.ToolStrip_SelectListen.Text = "Sound Select"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(139, 6)
        '
        'ToolStripFontChang
        '
        Me.ToolStripFontChang.Image = CType(resources.GetObject("ToolStripFontChang.Image"), System.Drawing.Image)
        Me.ToolStripFontChang.Name = "ToolStripFontChang"
        Me.ToolStripFontChang.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripFontChang.Text = "Font"
        '
        'ToolStripDeleatText
        '
        Me.ToolStripDeleatText.Name = "ToolStripDeleatText"
        Me.ToolStripDeleatText.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripDeleatText.Text = "Clear Text"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(146, 72)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 33
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'CheckBox_ShowMenu
        '
        Me.CheckBox_ShowMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_ShowMenu.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_ShowMenu.Location = New System.Drawing.Point(322, -2)
        Me.CheckBox_ShowMenu.Name = "CheckBox_ShowMenu"
        Me.CheckBox_ShowMenu.Size = New System.Drawing.Size(19, 23)
        Me.CheckBox_ShowMenu.TabIndex = 30
        '
        'CheckBox_Width
        '
        Me.CheckBox_Width.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_Width.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_Width.Location = New System.Drawing.Point(306, -2)
        Me.CheckBox_Width.Name = "CheckBox_Width"
        Me.CheckBox_Width.Size = New System.Drawing.Size(22, 23)
        Me.CheckBox_Width.TabIndex = 31
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        '
        'Form_Explanations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(380, 200)
        Me.Controls.Add(Me.ButtonColse)
        Me.Controls.Add(Me.CheckBox_TopForm)
        Me.Controls.Add(Me.ColorPicker_FontColor)
        Me.Controls.Add(Me.ColorPicker_GroundBorder)
        Me.Controls.Add(Me.Slider1)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.CheckBox_ShowMenu)
        Me.Controls.Add(Me.CheckBox_Width)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 399)
        Me.MaximumSize = New System.Drawing.Size(516, 200)
        Me.MinimumSize = New System.Drawing.Size(380, 25)
        Me.Name = "Form_Explanations"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Explanations"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonColse As System.Windows.Forms.Button
    Friend WithEvents CheckBox_TopForm As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ColorPicker_FontColor As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPicker_GroundBorder As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents Slider1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_ShowMenu As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBox_Width As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripFontChang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents text4 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip_VoicListen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip_SelectListen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDeleatText As System.Windows.Forms.ToolStripMenuItem
End Class
