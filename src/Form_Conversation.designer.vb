<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Conversation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Conversation))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_VocabListenSelect = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_VocabListenAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip_FontChang = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_FontColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_BackgroundColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_DelAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.CheckBox_Width = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ColorPicker_GroundBorder = New DevComponents.DotNetBar.ColorPickerButton()
        Me.ColorPickerBackground = New DevComponents.DotNetBar.ColorPickerButton()
        Me.ColorPicker_FontColor = New DevComponents.DotNetBar.ColorPickerButton()
        Me.CheckBox_ShowMenu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBox_TopForm = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_VocabListenSelect, Me.ToolStrip_VocabListenAll, Me.ToolStripSeparator1, Me.ToolStrip_FontChang, Me.ToolStrip_FontColor, Me.ToolStrip_BackgroundColor, Me.ToolStrip_DelAll})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(171, 142)
        '
        'ToolStrip_VocabListenSelect
        '
        Me.ToolStrip_VocabListenSelect.Image = CType(resources.GetObject("ToolStrip_VocabListenSelect.Image"), System.Drawing.Image)
        Me.ToolStrip_VocabListenSelect.Name = "ToolStrip_VocabListenSelect"
        Me.ToolStrip_VocabListenSelect.Size = New System.Drawing.Size(170, 22)
        Me.ToolStrip_VocabListenSelect.Text = "Sound Select"
        '
        'ToolStrip_VocabListenAll
        '
        Me.ToolStrip_VocabListenAll.Image = CType(resources.GetObject("ToolStrip_VocabListenAll.Image"), System.Drawing.Image)
        Me.ToolStrip_VocabListenAll.Name = "ToolStrip_VocabListenAll"
        Me.ToolStrip_VocabListenAll.Size = New System.Drawing.Size(170, 22)
        Me.ToolStrip_VocabListenAll.Text = "Sound All"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'ToolStrip_FontChang
        '
        Me.ToolStrip_FontChang.Image = CType(resources.GetObject("ToolStrip_FontChang.Image"), System.Drawing.Image)
        Me.ToolStrip_FontChang.Name = "ToolStrip_FontChang"
        Me.ToolStrip_FontChang.Size = New System.Drawing.Size(170, 22)
        Me.ToolStrip_FontChang.Text = "Font"
        '
        'ToolStrip_FontColor
        '
        Me.ToolStrip_FontColor.Image = CType(resources.GetObject("ToolStrip_FontColor.Image"), System.Drawing.Image)
        Me.ToolStrip_FontColor.Name = "ToolStrip_FontColor"
        Me.ToolStrip_FontColor.Size = New System.Drawing.Size(170, 22)
        Me.ToolStrip_FontColor.Text = "Text Color"
        '
        'ToolStrip_BackgroundColor
        '
        Me.ToolStrip_BackgroundColor.Image = CType(resources.GetObject("ToolStrip_BackgroundColor.Image"), System.Drawing.Image)
        Me.ToolStrip_BackgroundColor.Name = "ToolStrip_BackgroundColor"
        Me.ToolStrip_BackgroundColor.Size = New System.Drawing.Size(170, 22)
        Me.ToolStrip_BackgroundColor.Text = "Background Color"
        '
        'ToolStrip_DelAll
        '
        Me.ToolStrip_DelAll.Name = "ToolStrip_DelAll"
        Me.ToolStrip_DelAll.Size = New System.Drawing.Size(170, 22)
        Me.ToolStrip_DelAll.Text = "Clear Text"
        '
        'CheckBox_Width
        '
        Me.CheckBox_Width.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_Width.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_Width.Location = New System.Drawing.Point(328, -1)
        Me.CheckBox_Width.Name = "CheckBox_Width"
        Me.CheckBox_Width.Size = New System.Drawing.Size(22, 23)
        Me.CheckBox_Width.TabIndex = 12
        '
        'ColorPicker_GroundBorder
        '
        Me.ColorPicker_GroundBorder.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_GroundBorder.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_GroundBorder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_GroundBorder.Image = CType(resources.GetObject("ColorPicker_GroundBorder.Image"), System.Drawing.Image)
        Me.ColorPicker_GroundBorder.Location = New System.Drawing.Point(2, 2)
        Me.ColorPicker_GroundBorder.Name = "ColorPicker_GroundBorder"
        Me.ColorPicker_GroundBorder.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_GroundBorder.Size = New System.Drawing.Size(36, 18)
        Me.ColorPicker_GroundBorder.TabIndex = 13
        Me.ColorPicker_GroundBorder.Tooltip = "Form color"
        '
        'ColorPickerBackground
        '
        Me.ColorPickerBackground.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerBackground.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPickerBackground.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPickerBackground.Image = CType(resources.GetObject("ColorPickerBackground.Image"), System.Drawing.Image)
        Me.ColorPickerBackground.Location = New System.Drawing.Point(41, 2)
        Me.ColorPickerBackground.Name = "ColorPickerBackground"
        Me.ColorPickerBackground.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerBackground.Size = New System.Drawing.Size(36, 18)
        Me.ColorPickerBackground.TabIndex = 14
        Me.ColorPickerBackground.Tooltip = "Background color "
        '
        'ColorPicker_FontColor
        '
        Me.ColorPicker_FontColor.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPicker_FontColor.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPicker_FontColor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPicker_FontColor.Image = CType(resources.GetObject("ColorPicker_FontColor.Image"), System.Drawing.Image)
        Me.ColorPicker_FontColor.Location = New System.Drawing.Point(83, 2)
        Me.ColorPicker_FontColor.Name = "ColorPicker_FontColor"
        Me.ColorPicker_FontColor.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPicker_FontColor.Size = New System.Drawing.Size(37, 18)
        Me.ColorPicker_FontColor.TabIndex = 15
        Me.ColorPicker_FontColor.Tooltip = "Text color"
        '
        'CheckBox_ShowMenu
        '
        Me.CheckBox_ShowMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_ShowMenu.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_ShowMenu.Location = New System.Drawing.Point(344, -1)
        Me.CheckBox_ShowMenu.Name = "CheckBox_ShowMenu"
        Me.CheckBox_ShowMenu.Size = New System.Drawing.Size(17, 23)
        Me.CheckBox_ShowMenu.TabIndex = 16
        '
        'CheckBox_TopForm
        '
        Me.CheckBox_TopForm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox_TopForm.Location = New System.Drawing.Point(124, -1)
        Me.CheckBox_TopForm.Name = "CheckBox_TopForm"
        Me.CheckBox_TopForm.Size = New System.Drawing.Size(109, 23)
        Me.CheckBox_TopForm.TabIndex = 17
        Me.CheckBox_TopForm.Text = "Top Form"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(161, 117)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(158, 446)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 16)
        Me.Label1.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(160, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 16)
        Me.Label2.TabIndex = 20
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(0, 19)
        Me.TextBox1.MaxLength = 150000
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(362, 452)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.Text = ""
        '
        'Form_Conversation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(364, 473)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBox_TopForm)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox_ShowMenu)
        Me.Controls.Add(Me.ColorPicker_FontColor)
        Me.Controls.Add(Me.ColorPickerBackground)
        Me.Controls.Add(Me.ColorPicker_GroundBorder)
        Me.Controls.Add(Me.CheckBox_Width)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 96)
        Me.Name = "Form_Conversation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Conversation"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStrip_FontChang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip_FontColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip_BackgroundColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox_Width As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ColorPicker_GroundBorder As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPickerBackground As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPicker_FontColor As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents CheckBox_ShowMenu As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBox_TopForm As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ToolStrip_VocabListenAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip_VocabListenSelect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolStrip_DelAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox
End Class
