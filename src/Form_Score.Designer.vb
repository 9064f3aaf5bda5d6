<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Score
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Score))
        Me.ListBox1_score = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_ClearList = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Color_GroundBorder = New DevComponents.DotNetBar.ColorPickerButton()
        Me.Color_BackgroundList = New DevComponents.DotNetBar.ColorPickerButton()
        Me.ColorPickerButton3 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.CheckBoxTopForm = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_ShowMenu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Bt_ClearList = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1_score
        '
        Me.ListBox1_score.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListBox1_score.BackColor = System.Drawing.Color.DarkGray
        Me.ListBox1_score.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1_score.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ListBox1_score.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListBox1_score.ForeColor = System.Drawing.Color.White
        Me.ListBox1_score.FormattingEnabled = True
        Me.ListBox1_score.ItemHeight = 16
        Me.ListBox1_score.Location = New System.Drawing.Point(3, 22)
        Me.ListBox1_score.Name = "ListBox1_score"
        Me.ListBox1_score.Size = New System.Drawing.Size(533, 68)
        Me.ListBox1_score.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_ClearList})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(123, 26)
        '
        'ToolStrip_ClearList
        '
        Me.ToolStrip_ClearList.Name = "ToolStrip_ClearList"
        Me.ToolStrip_ClearList.Size = New System.Drawing.Size(122, 22)
        Me.ToolStrip_ClearList.Text = "Clear List"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gray
        Me.Button1.Location = New System.Drawing.Point(482, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(54, 19)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Color_GroundBorder
        '
        Me.Color_GroundBorder.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Color_GroundBorder.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Color_GroundBorder.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Color_GroundBorder.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Color_GroundBorder.Image = CType(resources.GetObject("Color_GroundBorder.Image"), System.Drawing.Image)
        Me.Color_GroundBorder.Location = New System.Drawing.Point(3, 3)
        Me.Color_GroundBorder.Name = "Color_GroundBorder"
        Me.Color_GroundBorder.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.Color_GroundBorder.Size = New System.Drawing.Size(30, 18)
        Me.Color_GroundBorder.TabIndex = 2
        Me.Color_GroundBorder.Tooltip = "Form Color"
        '
        'Color_BackgroundList
        '
        Me.Color_BackgroundList.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Color_BackgroundList.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Color_BackgroundList.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Color_BackgroundList.Image = CType(resources.GetObject("Color_BackgroundList.Image"), System.Drawing.Image)
        Me.Color_BackgroundList.Location = New System.Drawing.Point(34, 3)
        Me.Color_BackgroundList.Name = "Color_BackgroundList"
        Me.Color_BackgroundList.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.Color_BackgroundList.Size = New System.Drawing.Size(30, 18)
        Me.Color_BackgroundList.TabIndex = 2
        Me.Color_BackgroundList.Tooltip = "Background Color"
        '
        'ColorPickerButton3
        '
        Me.ColorPickerButton3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ColorPickerButton3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ColorPickerButton3.Image = CType(resources.GetObject("ColorPickerButton3.Image"), System.Drawing.Image)
        Me.ColorPickerButton3.Location = New System.Drawing.Point(65, 3)
        Me.ColorPickerButton3.Name = "ColorPickerButton3"
        Me.ColorPickerButton3.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton3.Size = New System.Drawing.Size(30, 18)
        Me.ColorPickerButton3.TabIndex = 2
        Me.ColorPickerButton3.Tooltip = "Text Color"
        '
        'CheckBoxTopForm
        '
        Me.CheckBoxTopForm.AutoSize = True
        Me.CheckBoxTopForm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBoxTopForm.Location = New System.Drawing.Point(95, 5)
        Me.CheckBoxTopForm.Name = "CheckBoxTopForm"
        Me.CheckBoxTopForm.Size = New System.Drawing.Size(66, 15)
        Me.CheckBoxTopForm.TabIndex = 4
        Me.CheckBoxTopForm.Text = "Form top"
        Me.CheckBoxTopForm.TextColor = System.Drawing.Color.White
        '
        'Slider1
        '
        Me.Slider1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Slider1.LabelWidth = 1
        Me.Slider1.Location = New System.Drawing.Point(216, 2)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(101, 20)
        Me.Slider1.Step = 10
        Me.Slider1.TabIndex = 5
        Me.Slider1.Value = 100
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'CheckBox_ShowMenu
        '
        Me.CheckBox_ShowMenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_ShowMenu.Location = New System.Drawing.Point(457, 2)
        Me.CheckBox_ShowMenu.Name = "CheckBox_ShowMenu"
        Me.CheckBox_ShowMenu.Size = New System.Drawing.Size(19, 19)
        Me.CheckBox_ShowMenu.TabIndex = 6
        '
        'Bt_ClearList
        '
        Me.Bt_ClearList.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Bt_ClearList.Location = New System.Drawing.Point(321, 2)
        Me.Bt_ClearList.Name = "Bt_ClearList"
        Me.Bt_ClearList.Size = New System.Drawing.Size(59, 20)
        Me.Bt_ClearList.TabIndex = 7
        Me.Bt_ClearList.Text = "Clear list"
        Me.Bt_ClearList.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.Controls.Add(Me.Bt_ClearList)
        Me.PanelEx1.Controls.Add(Me.CheckBox_ShowMenu)
        Me.PanelEx1.Controls.Add(Me.Slider1)
        Me.PanelEx1.Controls.Add(Me.Button1)
        Me.PanelEx1.Controls.Add(Me.CheckBoxTopForm)
        Me.PanelEx1.Controls.Add(Me.Color_GroundBorder)
        Me.PanelEx1.Controls.Add(Me.ColorPickerButton3)
        Me.PanelEx1.Controls.Add(Me.Color_BackgroundList)
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(539, 93)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelEx1.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.PanelEx1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 8
        '
        'Form_Score
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Color_GroundBorder
        Me.ClientSize = New System.Drawing.Size(539, 93)
        Me.Controls.Add(Me.ListBox1_score)
        Me.Controls.Add(Me.PanelEx1)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(382, 2)
        Me.MaximumSize = New System.Drawing.Size(539, 93)
        Me.MinimumSize = New System.Drawing.Size(539, 18)
        Me.Name = "Form_Score"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Statistics"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1_score As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Color_GroundBorder As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents Color_BackgroundList As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents ColorPickerButton3 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents CheckBoxTopForm As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Slider1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_ShowMenu As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Bt_ClearList As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStrip_ClearList As System.Windows.Forms.ToolStripMenuItem

End Class
