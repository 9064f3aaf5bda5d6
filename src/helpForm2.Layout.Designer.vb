Partial Class helpForm2
    Inherits System.Windows.Forms.Form

    'หมายเหตุ: ขั้นตอนต่อไปนี้จำเป็นสำหรับ Windows Form Designer
    'สามารถแก้ไขได้ โดยใช้ Windows Form Designer  
    'ห้ามแก้ไขในโปรแกรมอีดิเตอร์ของรหัส
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(helpForm2))
        Me.รอบการเล่น = New DevComponents.DotNetBar.LabelItem
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel5 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar37 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar24 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar32 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem37 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem38 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem39 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem40 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem28 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_เมนูบาร์_แสดงรอบสถิติ = New DevComponents.DotNetBar.ButtonItem
        Me.Button_เมนูบาร์_แสดงภาพประกอบ = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem60 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar8 = New DevComponents.DotNetBar.RibbonBar
        Me.LabelItem9 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar28 = New DevComponents.DotNetBar.RibbonBar
        Me.alpabet2 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar25 = New DevComponents.DotNetBar.RibbonBar
        Me.alpabet = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar15 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_countText = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar29 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_นับตัวอักษร = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar12 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_Second2 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar35 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_รอบที่ = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar22 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_ข้อที่ทำผิด = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar21 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_ทำถูก = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar20 = New DevComponents.DotNetBar.RibbonBar
        Me.Time_Label2 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar19 = New DevComponents.DotNetBar.RibbonBar
        Me.No = New DevComponents.DotNetBar.LabelItem
        Me.RibbonPanel4 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar17 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonSkod = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar34 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar33 = New DevComponents.DotNetBar.RibbonBar
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider
        Me.LabelItem4 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar31 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem29 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar23 = New DevComponents.DotNetBar.RibbonBar
        Me.CheckBox_ปิดภาพ = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_ไม่แสดงคำศัพท์ได้ภาพ = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_คำศัพท์ = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_คำอ่าน = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_คำแปล = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_threeWord = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonBar14 = New DevComponents.DotNetBar.RibbonBar
        Me.CheckBox_Playback = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonPanel8 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar26 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar18 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem
        Me.RB_selectUpdownFont = New DevComponents.DotNetBar.RibbonBar
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ControlContainerItem3 = New DevComponents.DotNetBar.ControlContainerItem
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar
        Me.CheckBox_select_wrod = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_select_read = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_select_par = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar
        Me.CheckBoxItem3 = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar13 = New DevComponents.DotNetBar.RibbonBar
        Me.CheckBoxNoslide = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_playVoicSlide = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxSkod = New DevComponents.DotNetBar.CheckBoxItem
        Me.LabelVoidForm = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonB = New DevComponents.DotNetBar.RibbonBar
        Me.CheckBox_NoSoud = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_BeforeSoud = New DevComponents.DotNetBar.CheckBoxItem
        Me.ButtonSound = New DevComponents.DotNetBar.ButtonItem
        Me.Sound6 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound1 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound2 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound3 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound4 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound5 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound7 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound8 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound9 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Sound10 = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonPanel6 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar36 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar16 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar30 = New DevComponents.DotNetBar.RibbonBar
        Me.ColorPickerChang = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.RibbonBar27 = New DevComponents.DotNetBar.RibbonBar
        Me.ColorPicker_สีคำศัพท์ = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.ColorPicker_สีคำพิมพ์ = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.RibbonTabItem5 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem3 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem6 = New DevComponents.DotNetBar.RibbonTabItem
        Me.สำเนียงคำศัพท์ = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem8 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem
        Me.Office2007StartButton1 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem11 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer
        Me.Item_reset = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonOpenFile = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonClose = New DevComponents.DotNetBar.ButtonItem
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer
        Me.labelItem8 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
        Me.CheckBox_โปรแกรมสีฟ้า = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_โปรแกรมสีเทา = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำ = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำน้ำเงิน = New DevComponents.DotNetBar.CheckBoxItem
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem32 = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem12 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem13 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem10 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem46 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem30 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem35 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem33 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem31 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem34 = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem5 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem7 = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem6 = New DevComponents.DotNetBar.LabelItem
        Me.Button_หัวเมนู = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem45 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem36 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem49 = New DevComponents.DotNetBar.ButtonItem
        Me.CheckBoxItem7 = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxItem8 = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxItem9 = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxItem10 = New DevComponents.DotNetBar.CheckBoxItem
        Me.Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ = New DevComponents.DotNetBar.ButtonItem
        Me.Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.QatCustomizeItem1 = New DevComponents.DotNetBar.QatCustomizeItem
        Me.ข้อที่ทำถูก = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar4 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_No = New DevComponents.DotNetBar.LabelItem
        Me.Button_หยุดเล่นสไลด์ = New DevComponents.DotNetBar.ButtonItem
        Me.หน่วงเวลา = New System.Windows.Forms.ComboBox
        Me.RibbonBar11 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_เล่นสไลด์ย้อนกลับ = New DevComponents.DotNetBar.ButtonItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ซอนปมเลนสไลดToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.โชวปมเลนสไลดToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Time_Label = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar7 = New DevComponents.DotNetBar.RibbonBar
        Me.RibbonBar10 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_เล่นสไลด์ถัดไป = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar9 = New DevComponents.DotNetBar.RibbonBar
        Me.ข้อที่ทำผิด = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar5 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_ย้อนกลับ = New DevComponents.DotNetBar.ButtonItem
        Me.Button_กลับไปข้อแรก = New DevComponents.DotNetBar.ButtonItem
        Me.Button_ข้อถัดไป = New DevComponents.DotNetBar.ButtonItem
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ContextMenuThreeWord = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.เปลยนขนาดขอความToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tool_can = New System.Windows.Forms.ToolStripComboBox
        Me.StripMenuCurrect3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.เปลยนขนาดคำศพทToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StripMenuCurrect2 = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ฟงเสยงToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.สะกดคำศพทToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StripMenuCurrect = New System.Windows.Forms.ToolStripMenuItem
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboItem4 = New DevComponents.Editors.ComboItem
        Me.ComboItem3 = New DevComponents.Editors.ComboItem
        Me.ComboItem2 = New DevComponents.Editors.ComboItem
        Me.ComboItem1 = New DevComponents.Editors.ComboItem
        Me.ColorPicker_สีคำศัพท์กระพริบเมื่อพิมพ์ = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.Timer_แสดงเวลาปัจจุบันเครื่อง = New System.Timers.Timer
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenu_NotifyIcon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZalriroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NaoNiccomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer_ข้อความวิ่ง = New System.Timers.Timer
        Me.ColorPickerDropDown16 = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.Timer6_สไลด์คำศัพท์ = New System.Windows.Forms.Timer(Me.components)
        Me.ColorPickerDropDown14 = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.Timer6_สไลด์ข้อความกลับ = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.ColorPickerDropDown4 = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.Timer7_สุ่มเปลี่ยนสีข้อความ = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7_แสดงข้อความทีละตัว = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ControlContainerItem2 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ToolTip1_Voic = New System.Windows.Forms.ToolTip(Me.components)
        Me.ColorDialog4 = New System.Windows.Forms.ColorDialog
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem
        Me.ComboItem7 = New DevComponents.Editors.ComboItem
        Me.Timer6Skod = New System.Windows.Forms.Timer(Me.components)
        Me.ComboItem6 = New DevComponents.Editors.ComboItem
        Me.FontDialog2 = New System.Windows.Forms.FontDialog
        Me.ComboItem5 = New DevComponents.Editors.ComboItem
        Me.FontDialog_เปลี่ยนแบบอักษรใต้ภาพ = New System.Windows.Forms.FontDialog
        Me.Label_คิดเป็นเปอร์เซ็น = New DevComponents.DotNetBar.LabelItem
        Me.ControlContainerItem1 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog3_threeWord = New System.Windows.Forms.FontDialog
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Timers.Timer
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        Me.ColorDialog3 = New System.Windows.Forms.ColorDialog
        Me.GalleryContainer2 = New DevComponents.DotNetBar.GalleryContainer
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.TimerTimeNow = New System.Windows.Forms.Timer(Me.components)
        Dim RibbonBar6 As DevComponents.DotNetBar.RibbonBar = New DevComponents.DotNetBar.RibbonBar
        Me.RibbonControl1.SuspendLayout()
        Me.RibbonPanel5.SuspendLayout()
        Me.RibbonPanel3.SuspendLayout()
        Me.RibbonPanel4.SuspendLayout()
        Me.RibbonBar33.SuspendLayout()
        Me.RibbonPanel2.SuspendLayout()
        Me.RibbonPanel8.SuspendLayout()
        Me.RB_selectUpdownFont.SuspendLayout()
        Me.RibbonPanel1.SuspendLayout()
        Me.RibbonPanel6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.RibbonBar10.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.ContextMenuThreeWord.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Timer_แสดงเวลาปัจจุบันเครื่อง, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu_NotifyIcon.SuspendLayout()
        CType(Me.Timer_ข้อความวิ่ง, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'รอบการเล่น
        '
        Me.รอบการเล่น.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.รอบการเล่น.ForeColor = System.Drawing.SystemColors.GrayText
        Me.รอบการเล่น.Name = "รอบการเล่น"
        Me.รอบการเล่น.Text = "00"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RibbonControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RibbonControl1.CaptionVisible = True
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel5)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel4)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel6)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel8)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel2)
        Me.RibbonControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonControl1.ForeColor = System.Drawing.Color.Gray
        Me.RibbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RibbonTabItem5, Me.RibbonTabItem3, Me.RibbonTabItem1, Me.RibbonTabItem6, Me.สำเนียงคำศัพท์, Me.RibbonTabItem8, Me.RibbonTabItem2})
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Location = New System.Drawing.Point(12, 12)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Me.RibbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl1.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Office2007StartButton1, Me.Button_หัวเมนู, Me.ButtonItem49, Me.Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ, Me.Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ, Me.ButtonItem18, Me.ButtonItem3, Me.QatCustomizeItem1})
        Me.RibbonControl1.Size = New System.Drawing.Size(525, 124)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 17
        Me.RibbonControl1.Text = "RibbonControl1"
        Me.RibbonControl1.UseExternalCustomization = True
        '
        'RibbonPanel5
        '
        Me.RibbonPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel5.Controls.Add(Me.RibbonBar37)
        Me.RibbonPanel5.Controls.Add(Me.RibbonBar24)
        Me.RibbonPanel5.Controls.Add(Me.RibbonBar32)
        Me.RibbonPanel5.Controls.Add(Me.RibbonBar2)
        Me.RibbonPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel5.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel5.Name = "RibbonPanel5"
        Me.RibbonPanel5.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel5.Size = New System.Drawing.Size(525, 67)
        Me.RibbonPanel5.TabIndex = 1
        '
        'RibbonBar37
        '
        Me.RibbonBar37.AutoOverflowEnabled = True
        Me.RibbonBar37.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar37.ForeColor = System.Drawing.Color.Green
        Me.RibbonBar37.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem26})
        Me.RibbonBar37.Location = New System.Drawing.Point(471, 0)
        Me.RibbonBar37.Name = "RibbonBar37"
        Me.RibbonBar37.Size = New System.Drawing.Size(47, 64)
        Me.RibbonBar37.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar37.TabIndex = 3
        Me.RibbonBar37.Text = "สะกดคำ"
        '
        'ButtonItem26
        '
        Me.ButtonItem26.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem26.HoverImage = CType(resources.GetObject("ButtonItem26.HoverImage"), System.Drawing.Image)
        Me.ButtonItem26.Image = CType(resources.GetObject("ButtonItem26.Image"), System.Drawing.Image)
        Me.ButtonItem26.ImagePaddingHorizontal = 8
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.PressedImage = CType(resources.GetObject("ButtonItem26.PressedImage"), System.Drawing.Image)
        Me.ButtonItem26.SubItemsExpandWidth = 14
        Me.ButtonItem26.Text = "ButtonItem26"
        Me.ButtonItem26.Tooltip = "Spelling. สะกคคำ"
        '
        'RibbonBar24
        '
        Me.RibbonBar24.AutoOverflowEnabled = True
        Me.RibbonBar24.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar24.ForeColor = System.Drawing.Color.Green
        Me.RibbonBar24.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4})
        Me.RibbonBar24.Location = New System.Drawing.Point(425, 0)
        Me.RibbonBar24.Name = "RibbonBar24"
        Me.RibbonBar24.Size = New System.Drawing.Size(46, 64)
        Me.RibbonBar24.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar24.TabIndex = 2
        Me.RibbonBar24.Text = "ฟังเสียง"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem4.HoverImage = CType(resources.GetObject("ButtonItem4.HoverImage"), System.Drawing.Image)
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.ImagePaddingHorizontal = 8
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.PressedImage = CType(resources.GetObject("ButtonItem4.PressedImage"), System.Drawing.Image)
        Me.ButtonItem4.SubItemsExpandWidth = 14
        Me.ButtonItem4.Text = "ButtonItem4"
        Me.ButtonItem4.Tooltip = "Listening vocabulary. ฟังเสียงคำศัพท์"
        '
        'RibbonBar32
        '
        Me.RibbonBar32.AutoOverflowEnabled = True
        Me.RibbonBar32.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar32.ForeColor = System.Drawing.Color.Green
        Me.RibbonBar32.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem37, Me.ButtonItem38, Me.ButtonItem39, Me.ButtonItem40, Me.ButtonItem1, Me.ButtonItem27, Me.ButtonItem28})
        Me.RibbonBar32.Location = New System.Drawing.Point(139, 0)
        Me.RibbonBar32.Name = "RibbonBar32"
        Me.RibbonBar32.Size = New System.Drawing.Size(286, 64)
        Me.RibbonBar32.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar32.TabIndex = 1
        Me.RibbonBar32.Text = "แสดงบล็อกย่อย"
        '
        'ButtonItem37
        '
        Me.ButtonItem37.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem37.HoverImage = CType(resources.GetObject("ButtonItem37.HoverImage"), System.Drawing.Image)
        Me.ButtonItem37.Image = CType(resources.GetObject("ButtonItem37.Image"), System.Drawing.Image)
        Me.ButtonItem37.ImagePaddingHorizontal = 8
        Me.ButtonItem37.Name = "ButtonItem37"
        Me.ButtonItem37.PressedImage = CType(resources.GetObject("ButtonItem37.PressedImage"), System.Drawing.Image)
        Me.ButtonItem37.SubItemsExpandWidth = 14
        Me.ButtonItem37.Text = "  คำศัพท์      "
        Me.ButtonItem37.Tooltip = " Terminology  คำศัพท์ "
        '
        'ButtonItem38
        '
        Me.ButtonItem38.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem38.HoverImage = CType(resources.GetObject("ButtonItem38.HoverImage"), System.Drawing.Image)
        Me.ButtonItem38.Image = CType(resources.GetObject("ButtonItem38.Image"), System.Drawing.Image)
        Me.ButtonItem38.ImagePaddingHorizontal = 8
        Me.ButtonItem38.Name = "ButtonItem38"
        Me.ButtonItem38.PressedImage = CType(resources.GetObject("ButtonItem38.PressedImage"), System.Drawing.Image)
        Me.ButtonItem38.SubItemsExpandWidth = 14
        Me.ButtonItem38.Text = "  คำอ่าน          "
        Me.ButtonItem38.Tooltip = "  Words read  คำอ่าน "
        '
        'ButtonItem39
        '
        Me.ButtonItem39.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem39.HoverImage = CType(resources.GetObject("ButtonItem39.HoverImage"), System.Drawing.Image)
        Me.ButtonItem39.Image = CType(resources.GetObject("ButtonItem39.Image"), System.Drawing.Image)
        Me.ButtonItem39.ImagePaddingHorizontal = 8
        Me.ButtonItem39.Name = "ButtonItem39"
        Me.ButtonItem39.PressedImage = CType(resources.GetObject("ButtonItem39.PressedImage"), System.Drawing.Image)
        Me.ButtonItem39.SubItemsExpandWidth = 14
        Me.ButtonItem39.Text = "  คำแปล          "
        Me.ButtonItem39.Tooltip = " Meaning  คำแปล "
        '
        'ButtonItem40
        '
        Me.ButtonItem40.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem40.HoverImage = CType(resources.GetObject("ButtonItem40.HoverImage"), System.Drawing.Image)
        Me.ButtonItem40.Image = CType(resources.GetObject("ButtonItem40.Image"), System.Drawing.Image)
        Me.ButtonItem40.ImagePaddingHorizontal = 8
        Me.ButtonItem40.Name = "ButtonItem40"
        Me.ButtonItem40.PressedImage = CType(resources.GetObject("ButtonItem40.PressedImage"), System.Drawing.Image)
        Me.ButtonItem40.SubItemsExpandWidth = 14
        Me.ButtonItem40.Text = " Afterthought  คำอธิบายเพิ่มเติม   "
        Me.ButtonItem40.Tooltip = "Afterthought. คำอธิบายเพิ่มเติม"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem1.HoverImage = CType(resources.GetObject("ButtonItem1.HoverImage"), System.Drawing.Image)
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.ImagePaddingHorizontal = 8
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.PressedImage = CType(resources.GetObject("ButtonItem1.PressedImage"), System.Drawing.Image)
        Me.ButtonItem1.SubItemsExpandWidth = 14
        Me.ButtonItem1.Text = "  รูปประโยค  "
        Me.ButtonItem1.Tooltip = "Sentences  รูปประโยค"
        '
        'ButtonItem27
        '
        Me.ButtonItem27.HoverImage = CType(resources.GetObject("ButtonItem27.HoverImage"), System.Drawing.Image)
        Me.ButtonItem27.Image = CType(resources.GetObject("ButtonItem27.Image"), System.Drawing.Image)
        Me.ButtonItem27.ImagePaddingHorizontal = 8
        Me.ButtonItem27.Name = "ButtonItem27"
        Me.ButtonItem27.PressedImage = CType(resources.GetObject("ButtonItem27.PressedImage"), System.Drawing.Image)
        Me.ButtonItem27.SubItemsExpandWidth = 14
        Me.ButtonItem27.Text = "ButtonItem27"
        Me.ButtonItem27.Tooltip = "Translation: Listen to the vocabulary.  แปลภาษา และ ฟังเสียงคำศัพท์"
        '
        'ButtonItem28
        '
        Me.ButtonItem28.HoverImage = CType(resources.GetObject("ButtonItem28.HoverImage"), System.Drawing.Image)
        Me.ButtonItem28.Image = CType(resources.GetObject("ButtonItem28.Image"), System.Drawing.Image)
        Me.ButtonItem28.ImagePaddingHorizontal = 8
        Me.ButtonItem28.Name = "ButtonItem28"
        Me.ButtonItem28.PressedImage = CType(resources.GetObject("ButtonItem28.PressedImage"), System.Drawing.Image)
        Me.ButtonItem28.SubItemsExpandWidth = 14
        Me.ButtonItem28.Text = "ButtonItem28"
        Me.ButtonItem28.Tooltip = "Create a new file. สร้างไฟล์ใหม่"
        '
        'RibbonBar2
        '
        Me.RibbonBar2.AutoOverflowEnabled = True
        Me.RibbonBar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar2.ForeColor = System.Drawing.Color.Green
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_เมนูบาร์_แสดงรอบสถิติ, Me.Button_เมนูบาร์_แสดงภาพประกอบ, Me.ButtonItem60})
        Me.RibbonBar2.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.RibbonBar2.Size = New System.Drawing.Size(136, 64)
        Me.RibbonBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar2.TabIndex = 1
        Me.RibbonBar2.Text = "แสดงบล็อกย่อย"
        '
        'Button_เมนูบาร์_แสดงรอบสถิติ
        '
        Me.Button_เมนูบาร์_แสดงรอบสถิติ.Image = CType(resources.GetObject("Button_เมนูบาร์_แสดงรอบสถิติ.Image"), System.Drawing.Image)
        Me.Button_เมนูบาร์_แสดงรอบสถิติ.ImagePaddingHorizontal = 8
        Me.Button_เมนูบาร์_แสดงรอบสถิติ.Name = "Button_เมนูบาร์_แสดงรอบสถิติ"
        Me.Button_เมนูบาร์_แสดงรอบสถิติ.SubItemsExpandWidth = 14
        Me.Button_เมนูบาร์_แสดงรอบสถิติ.Text = "แสดงรอบสถิติ"
        Me.Button_เมนูบาร์_แสดงรอบสถิติ.Tooltip = "Show statistics. แสดงรอบสถิติ"
        '
        'Button_เมนูบาร์_แสดงภาพประกอบ
        '
        Me.Button_เมนูบาร์_แสดงภาพประกอบ.Image = CType(resources.GetObject("Button_เมนูบาร์_แสดงภาพประกอบ.Image"), System.Drawing.Image)
        Me.Button_เมนูบาร์_แสดงภาพประกอบ.ImagePaddingHorizontal = 8
        Me.Button_เมนูบาร์_แสดงภาพประกอบ.Name = "Button_เมนูบาร์_แสดงภาพประกอบ"
        Me.Button_เมนูบาร์_แสดงภาพประกอบ.SubItemsExpandWidth = 14
        Me.Button_เมนูบาร์_แสดงภาพประกอบ.Text = "แสดงภาพประกอบ"
        Me.Button_เมนูบาร์_แสดงภาพประกอบ.Tooltip = "View image. แสดงภาพประกอบ"
        '
        'ButtonItem60
        '
        Me.ButtonItem60.Image = CType(resources.GetObject("ButtonItem60.Image"), System.Drawing.Image)
        Me.ButtonItem60.ImageFixedSize = New System.Drawing.Size(30, 30)
        Me.ButtonItem60.ImagePaddingHorizontal = 8
        Me.ButtonItem60.Name = "ButtonItem60"
        Me.ButtonItem60.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlD)
        Me.ButtonItem60.SubItemsExpandWidth = 14
        Me.ButtonItem60.Text = "แสดงข้อมูลคำศัพท์"
        Me.ButtonItem60.Tooltip = "Data words. ข้อมูลคำศัพท์"
        '
        'RibbonPanel3
        '
        Me.RibbonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar8)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar28)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar25)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar15)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar29)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar12)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar35)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar22)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar21)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar20)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar19)
        Me.RibbonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel3.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.RibbonPanel3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel3.Size = New System.Drawing.Size(525, 67)
        Me.RibbonPanel3.TabIndex = 3
        Me.RibbonPanel3.Visible = False
        '
        'RibbonBar8
        '
        Me.RibbonBar8.AutoOverflowEnabled = True
        Me.RibbonBar8.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar8.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem9})
        Me.RibbonBar8.Location = New System.Drawing.Point(439, 0)
        Me.RibbonBar8.Name = "RibbonBar8"
        Me.RibbonBar8.Size = New System.Drawing.Size(80, 64)
        Me.RibbonBar8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar8.TabIndex = 13
        Me.RibbonBar8.Text = "เวลาตอนนี้"
        '
        'LabelItem9
        '
        Me.LabelItem9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelItem9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelItem9.Name = "LabelItem9"
        Me.LabelItem9.Text = "             "
        '
        'RibbonBar28
        '
        Me.RibbonBar28.AutoOverflowEnabled = True
        Me.RibbonBar28.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar28.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.alpabet2})
        Me.RibbonBar28.Location = New System.Drawing.Point(401, 0)
        Me.RibbonBar28.Name = "RibbonBar28"
        Me.RibbonBar28.Size = New System.Drawing.Size(38, 64)
        Me.RibbonBar28.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar28.TabIndex = 12
        Me.RibbonBar28.Text = ".      ."
        '
        'alpabet2
        '
        Me.alpabet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.alpabet2.Name = "alpabet2"
        Me.alpabet2.Text = "  "
        Me.alpabet2.Tooltip = "ตัวอักษรที่พิมพ์"
        '
        'RibbonBar25
        '
        Me.RibbonBar25.AutoOverflowEnabled = True
        Me.RibbonBar25.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar25.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.alpabet})
        Me.RibbonBar25.Location = New System.Drawing.Point(364, 0)
        Me.RibbonBar25.Name = "RibbonBar25"
        Me.RibbonBar25.Size = New System.Drawing.Size(37, 64)
        Me.RibbonBar25.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar25.TabIndex = 11
        Me.RibbonBar25.Text = ".      ."
        '
        'alpabet
        '
        Me.alpabet.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.alpabet.Name = "alpabet"
        Me.alpabet.Text = "  "
        Me.alpabet.TextAlignment = System.Drawing.StringAlignment.Center
        Me.alpabet.Tooltip = "ตัวอักษรลำดับตามตัวพิมพ์ที่"
        '
        'RibbonBar15
        '
        Me.RibbonBar15.AutoOverflowEnabled = True
        Me.RibbonBar15.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar15.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_countText})
        Me.RibbonBar15.Location = New System.Drawing.Point(320, 0)
        Me.RibbonBar15.Name = "RibbonBar15"
        Me.RibbonBar15.Size = New System.Drawing.Size(44, 64)
        Me.RibbonBar15.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar15.TabIndex = 10
        Me.RibbonBar15.Text = "อักษร  ."
        '
        'Label_countText
        '
        Me.Label_countText.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_countText.ForeColor = System.Drawing.Color.Navy
        Me.Label_countText.Name = "Label_countText"
        Me.Label_countText.Text = "00"
        Me.Label_countText.Tooltip = "จำนวนตัวอักษรของคำศัพท์นี้"
        '
        'RibbonBar29
        '
        Me.RibbonBar29.AutoOverflowEnabled = True
        Me.RibbonBar29.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar29.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_นับตัวอักษร})
        Me.RibbonBar29.Location = New System.Drawing.Point(279, 0)
        Me.RibbonBar29.Name = "RibbonBar29"
        Me.RibbonBar29.Size = New System.Drawing.Size(41, 64)
        Me.RibbonBar29.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar29.TabIndex = 9
        Me.RibbonBar29.Text = "ตัวที่  ."
        '
        'Label_นับตัวอักษร
        '
        Me.Label_นับตัวอักษร.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_นับตัวอักษร.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label_นับตัวอักษร.Name = "Label_นับตัวอักษร"
        Me.Label_นับตัวอักษร.Text = "00"
        Me.Label_นับตัวอักษร.Tooltip = "ตัวพิมพ์ที่"
        '
        'RibbonBar12
        '
        Me.RibbonBar12.AutoOverflowEnabled = True
        Me.RibbonBar12.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar12.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_Second2})
        Me.RibbonBar12.Location = New System.Drawing.Point(232, 0)
        Me.RibbonBar12.Name = "RibbonBar12"
        Me.RibbonBar12.Size = New System.Drawing.Size(47, 64)
        Me.RibbonBar12.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar12.TabIndex = 8
        Me.RibbonBar12.Text = "หน่วง  ."
        '
        'Label_Second2
        '
        Me.Label_Second2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_Second2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label_Second2.Name = "Label_Second2"
        Me.Label_Second2.Text = "00"
        Me.Label_Second2.Tooltip = "หน่วงเวลา"
        '
        'RibbonBar35
        '
        Me.RibbonBar35.AutoOverflowEnabled = True
        Me.RibbonBar35.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar35.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_รอบที่})
        Me.RibbonBar35.Location = New System.Drawing.Point(192, 0)
        Me.RibbonBar35.Name = "RibbonBar35"
        Me.RibbonBar35.Size = New System.Drawing.Size(40, 64)
        Me.RibbonBar35.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar35.TabIndex = 7
        Me.RibbonBar35.Text = "รอบที่  ."
        '
        'Label_รอบที่
        '
        Me.Label_รอบที่.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_รอบที่.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label_รอบที่.Name = "Label_รอบที่"
        Me.Label_รอบที่.Text = "00"
        Me.Label_รอบที่.Tooltip = "รอบที่"
        '
        'RibbonBar22
        '
        Me.RibbonBar22.AutoOverflowEnabled = True
        Me.RibbonBar22.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar22.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_ข้อที่ทำผิด})
        Me.RibbonBar22.Location = New System.Drawing.Point(154, 0)
        Me.RibbonBar22.Name = "RibbonBar22"
        Me.RibbonBar22.Size = New System.Drawing.Size(38, 64)
        Me.RibbonBar22.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar22.TabIndex = 3
        Me.RibbonBar22.Text = "ทำผิด  ."
        '
        'Label_ข้อที่ทำผิด
        '
        Me.Label_ข้อที่ทำผิด.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_ข้อที่ทำผิด.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_ข้อที่ทำผิด.Name = "Label_ข้อที่ทำผิด"
        Me.Label_ข้อที่ทำผิด.Text = "00"
        Me.Label_ข้อที่ทำผิด.Tooltip = "ทำผิด"
        '
        'RibbonBar21
        '
        Me.RibbonBar21.AutoOverflowEnabled = True
        Me.RibbonBar21.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar21.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_ทำถูก})
        Me.RibbonBar21.Location = New System.Drawing.Point(115, 0)
        Me.RibbonBar21.Name = "RibbonBar21"
        Me.RibbonBar21.Size = New System.Drawing.Size(39, 64)
        Me.RibbonBar21.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar21.TabIndex = 2
        Me.RibbonBar21.Text = "ทำถูก ."
        '
        'Label_ทำถูก
        '
        Me.Label_ทำถูก.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_ทำถูก.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_ทำถูก.Name = "Label_ทำถูก"
        Me.Label_ทำถูก.Text = "00"
        Me.Label_ทำถูก.Tooltip = "ทำถูก"
        '
        'RibbonBar20
        '
        Me.RibbonBar20.AutoOverflowEnabled = True
        Me.RibbonBar20.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar20.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Time_Label2})
        Me.RibbonBar20.Location = New System.Drawing.Point(39, 0)
        Me.RibbonBar20.Name = "RibbonBar20"
        Me.RibbonBar20.Size = New System.Drawing.Size(76, 64)
        Me.RibbonBar20.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar20.TabIndex = 1
        Me.RibbonBar20.Text = "เวลาที่ใช้    ."
        '
        'Time_Label2
        '
        Me.Time_Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Time_Label2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Time_Label2.Name = "Time_Label2"
        Me.Time_Label2.Text = "00.00"
        Me.Time_Label2.Tooltip = "เวลาที่ใช้"
        '
        'RibbonBar19
        '
        Me.RibbonBar19.AutoOverflowEnabled = True
        Me.RibbonBar19.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar19.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.No})
        Me.RibbonBar19.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar19.Name = "RibbonBar19"
        Me.RibbonBar19.Size = New System.Drawing.Size(36, 64)
        Me.RibbonBar19.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar19.TabIndex = 0
        Me.RibbonBar19.Text = "ข้อที่"
        '
        'No
        '
        Me.No.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.No.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.No.Name = "No"
        Me.No.Text = "00"
        Me.No.Tooltip = "ข้อที่"
        '
        'RibbonPanel4
        '
        Me.RibbonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar17)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar34)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar33)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar31)
        Me.RibbonPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel4.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel4.Name = "RibbonPanel4"
        Me.RibbonPanel4.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel4.Size = New System.Drawing.Size(525, 67)
        Me.RibbonPanel4.TabIndex = 10
        Me.RibbonPanel4.Visible = False
        '
        'RibbonBar17
        '
        Me.RibbonBar17.AutoOverflowEnabled = True
        Me.RibbonBar17.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar17.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonSkod})
        Me.RibbonBar17.Location = New System.Drawing.Point(404, 0)
        Me.RibbonBar17.Name = "RibbonBar17"
        Me.RibbonBar17.Size = New System.Drawing.Size(55, 64)
        Me.RibbonBar17.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar17.TabIndex = 3
        Me.RibbonBar17.Text = "สะกดคำ"
        '
        'ButtonSkod
        '
        Me.ButtonSkod.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonSkod.HoverImage = CType(resources.GetObject("ButtonSkod.HoverImage"), System.Drawing.Image)
        Me.ButtonSkod.Image = CType(resources.GetObject("ButtonSkod.Image"), System.Drawing.Image)
        Me.ButtonSkod.ImagePaddingHorizontal = 8
        Me.ButtonSkod.Name = "ButtonSkod"
        Me.ButtonSkod.SubItemsExpandWidth = 14
        Me.ButtonSkod.Tooltip = "Spelling. สะกคคำ"
        '
        'RibbonBar34
        '
        Me.RibbonBar34.AutoOverflowEnabled = True
        Me.RibbonBar34.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar34.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem14})
        Me.RibbonBar34.Location = New System.Drawing.Point(356, 0)
        Me.RibbonBar34.Name = "RibbonBar34"
        Me.RibbonBar34.Size = New System.Drawing.Size(48, 64)
        Me.RibbonBar34.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar34.TabIndex = 2
        Me.RibbonBar34.Text = "ฟังเสียง"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem14.HoverImage = CType(resources.GetObject("ButtonItem14.HoverImage"), System.Drawing.Image)
        Me.ButtonItem14.Image = CType(resources.GetObject("ButtonItem14.Image"), System.Drawing.Image)
        Me.ButtonItem14.ImagePaddingHorizontal = 8
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.SubItemsExpandWidth = 14
        Me.ButtonItem14.Tooltip = "Listening vocabulary. ฟังเสียงคำศัพท์"
        '
        'RibbonBar33
        '
        Me.RibbonBar33.AutoOverflowEnabled = True
        Me.RibbonBar33.Controls.Add(Me.Slider1)
        Me.RibbonBar33.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonBar33.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem4})
        Me.RibbonBar33.Location = New System.Drawing.Point(89, 0)
        Me.RibbonBar33.Name = "RibbonBar33"
        Me.RibbonBar33.Size = New System.Drawing.Size(267, 64)
        Me.RibbonBar33.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar33.TabIndex = 1
        Me.RibbonBar33.Text = "อ่านปกติ"
        '
        'Slider1
        '
        Me.Slider1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Slider1.Location = New System.Drawing.Point(5, 9)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(225, 23)
        Me.Slider1.Step = 5
        Me.Slider1.TabIndex = 0
        Me.Slider1.Text = "0"
        Me.Slider1.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolTip1_Voic.SetToolTip(Me.Slider1, "Speed " & ChrW(&H200B) & ChrW(&H200B) & "reading. ความช้าเร็วในการอ่าน")
        Me.Slider1.Value = 50
        '
        'LabelItem4
        '
        Me.LabelItem4.Name = "LabelItem4"
        Me.LabelItem4.Text = "                                                                         ."
        '
        'RibbonBar31
        '
        Me.RibbonBar31.AutoOverflowEnabled = True
        Me.RibbonBar31.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar31.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem11, Me.ButtonItem29})
        Me.RibbonBar31.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar31.Name = "RibbonBar31"
        Me.RibbonBar31.Size = New System.Drawing.Size(86, 64)
        Me.RibbonBar31.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar31.TabIndex = 0
        Me.RibbonBar31.Text = "แปลภาษา"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.HoverImage = CType(resources.GetObject("ButtonItem11.HoverImage"), System.Drawing.Image)
        Me.ButtonItem11.Image = CType(resources.GetObject("ButtonItem11.Image"), System.Drawing.Image)
        Me.ButtonItem11.ImagePaddingHorizontal = 8
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.PressedImage = CType(resources.GetObject("ButtonItem11.PressedImage"), System.Drawing.Image)
        Me.ButtonItem11.SubItemsExpandWidth = 14
        Me.ButtonItem11.Tooltip = "Translation: Listen to the vocabulary.  แปลภาษา และ ฟังเสียงคำศัพท์"
        '
        'ButtonItem29
        '
        Me.ButtonItem29.HoverImage = CType(resources.GetObject("ButtonItem29.HoverImage"), System.Drawing.Image)
        Me.ButtonItem29.Image = CType(resources.GetObject("ButtonItem29.Image"), System.Drawing.Image)
        Me.ButtonItem29.ImagePaddingHorizontal = 8
        Me.ButtonItem29.Name = "ButtonItem29"
        Me.ButtonItem29.PressedImage = CType(resources.GetObject("ButtonItem29.PressedImage"), System.Drawing.Image)
        Me.ButtonItem29.SubItemsExpandWidth = 14
        Me.ButtonItem29.Tooltip = "Sentences  รูปประโยค"
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar23)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar14)
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel2.Size = New System.Drawing.Size(525, 67)
        Me.RibbonPanel2.TabIndex = 2
        Me.RibbonPanel2.Visible = False
        '
        'RibbonBar23
        '
        Me.RibbonBar23.AutoOverflowEnabled = True
        Me.RibbonBar23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonBar23.Enabled = False
        Me.RibbonBar23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar23.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBox_ปิดภาพ, Me.CheckBox_ไม่แสดงคำศัพท์ได้ภาพ, Me.CheckBox_คำศัพท์, Me.CheckBox_คำอ่าน, Me.CheckBox_คำแปล, Me.CheckBox_threeWord})
        Me.RibbonBar23.Location = New System.Drawing.Point(95, 0)
        Me.RibbonBar23.Name = "RibbonBar23"
        Me.RibbonBar23.OverflowButtonImage = CType(resources.GetObject("RibbonBar23.OverflowButtonImage"), System.Drawing.Image)
        Me.RibbonBar23.Size = New System.Drawing.Size(427, 64)
        Me.RibbonBar23.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar23.TabIndex = 7
        Me.RibbonBar23.Text = "พิมพ์ตามภาพ"
        '
        'CheckBox_ปิดภาพ
        '
        Me.CheckBox_ปิดภาพ.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_ปิดภาพ.Checked = True
        Me.CheckBox_ปิดภาพ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ปิดภาพ.Name = "CheckBox_ปิดภาพ"
        Me.CheckBox_ปิดภาพ.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F12)
        Me.CheckBox_ปิดภาพ.Text = "ปิด"
        Me.CheckBox_ปิดภาพ.TextColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox_ปิดภาพ.Tooltip = " Close picture. ไม่แสดงภาพ"
        '
        'CheckBox_ไม่แสดงคำศัพท์ได้ภาพ
        '
        Me.CheckBox_ไม่แสดงคำศัพท์ได้ภาพ.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_ไม่แสดงคำศัพท์ได้ภาพ.Name = "CheckBox_ไม่แสดงคำศัพท์ได้ภาพ"
        Me.CheckBox_ไม่แสดงคำศัพท์ได้ภาพ.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F7)
        Me.CheckBox_ไม่แสดงคำศัพท์ได้ภาพ.Text = "เฉพาะภาพ"
        Me.CheckBox_ไม่แสดงคำศัพท์ได้ภาพ.Tooltip = " Showing images. แสดงเฉพาะภาพ"
        '
        'CheckBox_คำศัพท์
        '
        Me.CheckBox_คำศัพท์.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_คำศัพท์.Name = "CheckBox_คำศัพท์"
        Me.CheckBox_คำศัพท์.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F8)
        Me.CheckBox_คำศัพท์.Text = "+คำศัพท์"
        Me.CheckBox_คำศัพท์.Tooltip = "Show pictures and words. แสดงภาพพร้อมคำศัพท์"
        '
        'CheckBox_คำอ่าน
        '
        Me.CheckBox_คำอ่าน.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_คำอ่าน.Name = "CheckBox_คำอ่าน"
        Me.CheckBox_คำอ่าน.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F9)
        Me.CheckBox_คำอ่าน.Text = "+คำอ่าน"
        Me.CheckBox_คำอ่าน.Tooltip = " Show pictures and words to read. แสดงภาพพร้อมคำอ่าน"
        '
        'CheckBox_คำแปล
        '
        Me.CheckBox_คำแปล.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_คำแปล.Name = "CheckBox_คำแปล"
        Me.CheckBox_คำแปล.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F10)
        Me.CheckBox_คำแปล.Text = "+คำแปล"
        Me.CheckBox_คำแปล.Tooltip = "Show pictures and translation.แสดงภาพพร้อมคำแปล"
        '
        'CheckBox_threeWord
        '
        Me.CheckBox_threeWord.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_threeWord.Name = "CheckBox_threeWord"
        Me.CheckBox_threeWord.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F11)
        Me.CheckBox_threeWord.Text = "ศัพท์+อ่าน+แปล"
        Me.CheckBox_threeWord.Tooltip = "Show pictures word translation read. แสดงภาพ พร้อมคำศัพท์ คำอ่าน คำแปล"
        '
        'RibbonBar14
        '
        Me.RibbonBar14.AutoOverflowEnabled = True
        Me.RibbonBar14.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar14.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBox_Playback})
        Me.RibbonBar14.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar14.Name = "RibbonBar14"
        Me.RibbonBar14.Size = New System.Drawing.Size(92, 64)
        Me.RibbonBar14.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar14.TabIndex = 0
        Me.RibbonBar14.Text = "<<"
        '
        'CheckBox_Playback
        '
        Me.CheckBox_Playback.Name = "CheckBox_Playback"
        Me.CheckBox_Playback.Text = "เล่นย้อนกลับ  "
        Me.CheckBox_Playback.Tooltip = " Playback. เล่นย้อนกลับ"
        '
        'RibbonPanel8
        '
        Me.RibbonPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel8.Controls.Add(Me.RibbonBar26)
        Me.RibbonPanel8.Controls.Add(Me.RibbonBar18)
        Me.RibbonPanel8.Controls.Add(Me.RB_selectUpdownFont)
        Me.RibbonPanel8.Controls.Add(Me.RibbonBar3)
        Me.RibbonPanel8.Controls.Add(Me.RibbonBar1)
        Me.RibbonPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel8.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel8.Name = "RibbonPanel8"
        Me.RibbonPanel8.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel8.Size = New System.Drawing.Size(525, 67)
        Me.RibbonPanel8.TabIndex = 8
        Me.RibbonPanel8.Visible = False
        '
        'RibbonBar26
        '
        Me.RibbonBar26.AutoOverflowEnabled = True
        Me.RibbonBar26.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar26.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem16})
        Me.RibbonBar26.Location = New System.Drawing.Point(470, 0)
        Me.RibbonBar26.Name = "RibbonBar26"
        Me.RibbonBar26.Size = New System.Drawing.Size(51, 64)
        Me.RibbonBar26.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar26.TabIndex = 8
        Me.RibbonBar26.Text = "สะกดคำ"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem16.HoverImage = CType(resources.GetObject("ButtonItem16.HoverImage"), System.Drawing.Image)
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.ImagePaddingHorizontal = 8
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.PressedImage = CType(resources.GetObject("ButtonItem16.PressedImage"), System.Drawing.Image)
        Me.ButtonItem16.SubItemsExpandWidth = 14
        Me.ButtonItem16.Tooltip = "Spelling. สะกคคำ"
        '
        'RibbonBar18
        '
        Me.RibbonBar18.AutoOverflowEnabled = True
        Me.RibbonBar18.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar18.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem15})
        Me.RibbonBar18.Location = New System.Drawing.Point(422, 0)
        Me.RibbonBar18.Name = "RibbonBar18"
        Me.RibbonBar18.Size = New System.Drawing.Size(48, 64)
        Me.RibbonBar18.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar18.TabIndex = 7
        Me.RibbonBar18.Text = "ฟังเสียง"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem15.HoverImage = CType(resources.GetObject("ButtonItem15.HoverImage"), System.Drawing.Image)
        Me.ButtonItem15.Image = CType(resources.GetObject("ButtonItem15.Image"), System.Drawing.Image)
        Me.ButtonItem15.ImagePaddingHorizontal = 8
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.PressedImage = CType(resources.GetObject("ButtonItem15.PressedImage"), System.Drawing.Image)
        Me.ButtonItem15.SubItemsExpandWidth = 14
        Me.ButtonItem15.Tooltip = "Listening vocabulary. ฟังเสียงคำศัพท์"
        '
        'RB_selectUpdownFont
        '
        Me.RB_selectUpdownFont.AutoOverflowEnabled = True
        Me.RB_selectUpdownFont.Controls.Add(Me.ComboBox1)
        Me.RB_selectUpdownFont.Dock = System.Windows.Forms.DockStyle.Left
        Me.RB_selectUpdownFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RB_selectUpdownFont.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ControlContainerItem3})
        Me.RB_selectUpdownFont.Location = New System.Drawing.Point(239, 0)
        Me.RB_selectUpdownFont.Name = "RB_selectUpdownFont"
        Me.RB_selectUpdownFont.Size = New System.Drawing.Size(183, 64)
        Me.RB_selectUpdownFont.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RB_selectUpdownFont.TabIndex = 6
        Me.RB_selectUpdownFont.Text = "เลือกรูปแบบตัวพิมพ์"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Green
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"ตัวพิมพ์ที่สร้าง           AaA", "ตัวพิมพ์เล็ก                aaa", "ตัวพิมพ์ใหญ่              AAA", "ตัวพิมพ์ใหญ่ตัวแรก   Aaa"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 11)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(173, 24)
        Me.ComboBox1.TabIndex = 16
        Me.ComboBox1.Text = "ตัวพิมพ์ที่สร้าง           AaA"
        Me.ToolTip1_Voic.SetToolTip(Me.ComboBox1, " Select the text. เลือกตัวพิมพ์")
        '
        'ControlContainerItem3
        '
        Me.ControlContainerItem3.AllowItemResize = False
        Me.ControlContainerItem3.Control = Me.ComboBox1
        Me.ControlContainerItem3.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem3.Name = "ControlContainerItem3"
        '
        'RibbonBar3
        '
        Me.RibbonBar3.AutoOverflowEnabled = True
        Me.RibbonBar3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBox_select_wrod, Me.CheckBox_select_read, Me.CheckBox_select_par})
        Me.RibbonBar3.Location = New System.Drawing.Point(58, 0)
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.RibbonBar3.Size = New System.Drawing.Size(181, 64)
        Me.RibbonBar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar3.TabIndex = 5
        Me.RibbonBar3.Text = "สลับคำศัพท์ / เลือกอ่านเสียงจาก"
        '
        'CheckBox_select_wrod
        '
        Me.CheckBox_select_wrod.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_select_wrod.Checked = True
        Me.CheckBox_select_wrod.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_select_wrod.Name = "CheckBox_select_wrod"
        Me.CheckBox_select_wrod.Text = "คำศัพท์"
        Me.CheckBox_select_wrod.Tooltip = "Type the word.. พิมพ์ตามคำศัพท์"
        '
        'CheckBox_select_read
        '
        Me.CheckBox_select_read.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_select_read.Name = "CheckBox_select_read"
        Me.CheckBox_select_read.Text = "คำอ่าน"
        Me.CheckBox_select_read.Tooltip = "Type the words read. พิมพ์ตามคำอ่าน"
        '
        'CheckBox_select_par
        '
        Me.CheckBox_select_par.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_select_par.Name = "CheckBox_select_par"
        Me.CheckBox_select_par.Text = "คำแปล"
        Me.CheckBox_select_par.Tooltip = "Type the translation. พิมพ์ตามคำแปล"
        '
        'RibbonBar1
        '
        Me.RibbonBar1.AutoOverflowEnabled = True
        Me.RibbonBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBoxItem3})
        Me.RibbonBar1.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.RibbonBar1.Size = New System.Drawing.Size(55, 64)
        Me.RibbonBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar1.TabIndex = 4
        Me.RibbonBar1.Text = "ซ่อน"
        '
        'CheckBoxItem3
        '
        Me.CheckBoxItem3.Name = "CheckBoxItem3"
        Me.CheckBoxItem3.Text = "ซ่อน"
        Me.CheckBoxItem3.Tooltip = "Hidden words. ซ่อนคำศัพท์"
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar13)
        Me.RibbonPanel1.Controls.Add(Me.RibbonB)
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonPanel1.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel1.Size = New System.Drawing.Size(525, 67)
        Me.RibbonPanel1.TabIndex = 9
        Me.RibbonPanel1.Visible = False
        '
        'RibbonBar13
        '
        Me.RibbonBar13.AutoOverflowEnabled = True
        Me.RibbonBar13.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar13.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBoxNoslide, Me.CheckBox_playVoicSlide, Me.CheckBoxSkod, Me.LabelVoidForm})
        Me.RibbonBar13.Location = New System.Drawing.Point(169, 0)
        Me.RibbonBar13.Name = "RibbonBar13"
        Me.RibbonBar13.Size = New System.Drawing.Size(339, 64)
        Me.RibbonBar13.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar13.TabIndex = 6
        Me.RibbonBar13.Text = "กำหนดการเล่นสไล์อ่านคำศัพท์ สไลด์สะกดคำศัทพ์"
        '
        'CheckBoxNoslide
        '
        Me.CheckBoxNoslide.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxNoslide.Checked = True
        Me.CheckBoxNoslide.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNoslide.Name = "CheckBoxNoslide"
        Me.CheckBoxNoslide.Text = "ไม่เล่นเสียง"
        Me.CheckBoxNoslide.TextColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxNoslide.Tooltip = " No sound. ไม่เล่นเสียง"
        '
        'CheckBox_playVoicSlide
        '
        Me.CheckBox_playVoicSlide.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_playVoicSlide.Name = "CheckBox_playVoicSlide"
        Me.CheckBox_playVoicSlide.Text = "อ่านคำศัพท์"
        Me.CheckBox_playVoicSlide.Tooltip = " Reading vocabulary. อ่านคำศัพท์"
        '
        'CheckBoxSkod
        '
        Me.CheckBoxSkod.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxSkod.Name = "CheckBoxSkod"
        Me.CheckBoxSkod.Text = "สะกดคำศัพท์"
        Me.CheckBoxSkod.Tooltip = " Spelling words. สะกดคำศัพท์"
        '
        'LabelVoidForm
        '
        Me.LabelVoidForm.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.LabelVoidForm.Enabled = False
        Me.LabelVoidForm.Name = "LabelVoidForm"
        Me.LabelVoidForm.Text = "จากคำศัพท์"
        Me.LabelVoidForm.Tooltip = "อ่านเสียงจากคำศัพท์"
        '
        'RibbonB
        '
        Me.RibbonB.AutoOverflowEnabled = True
        Me.RibbonB.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonB.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBox_NoSoud, Me.CheckBox_BeforeSoud, Me.ButtonSound})
        Me.RibbonB.Location = New System.Drawing.Point(3, 0)
        Me.RibbonB.Name = "RibbonB"
        Me.RibbonB.Size = New System.Drawing.Size(166, 64)
        Me.RibbonB.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonB.TabIndex = 5
        Me.RibbonB.Text = "เล่นเสียงคำศัพท์เมื่อพิมพ์ถูก"
        '
        'CheckBox_NoSoud
        '
        Me.CheckBox_NoSoud.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_NoSoud.Checked = True
        Me.CheckBox_NoSoud.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_NoSoud.Name = "CheckBox_NoSoud"
        Me.CheckBox_NoSoud.Text = "ไม่เล่น"
        Me.CheckBox_NoSoud.TextColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox_NoSoud.Tooltip = " No sound.ไม่เล่นเสียงเมื่อพิมพ์ถูก"
        '
        'CheckBox_BeforeSoud
        '
        Me.CheckBox_BeforeSoud.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_BeforeSoud.Name = "CheckBox_BeforeSoud"
        Me.CheckBox_BeforeSoud.Text = "เล่นเสียง"
        Me.CheckBox_BeforeSoud.Tooltip = " Play sound. เล่นเสียงเมื่อพิมพ์ถูก"
        '
        'ButtonSound
        '
        Me.ButtonSound.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonSound.HoverImage = CType(resources.GetObject("ButtonSound.HoverImage"), System.Drawing.Image)
        Me.ButtonSound.Image = CType(resources.GetObject("ButtonSound.Image"), System.Drawing.Image)
        Me.ButtonSound.ImagePaddingHorizontal = 8
        Me.ButtonSound.Name = "ButtonSound"
        Me.ButtonSound.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Sound6, Me.Sound1, Me.Sound2, Me.Sound3, Me.Sound4, Me.Sound5, Me.Sound7, Me.Sound8, Me.Sound9, Me.Sound10})
        Me.ButtonSound.SubItemsExpandWidth = 14
        Me.ButtonSound.Tooltip = " Choose to play audio. เลือกเล่นเสียงเมื่อพิมพ์ถูก"
        '
        'Sound6
        '
        Me.Sound6.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound6.Checked = True
        Me.Sound6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Sound6.Name = "Sound6"
        Me.Sound6.Text = "  อ่านเสียงคำศัพท์"
        '
        'Sound1
        '
        Me.Sound1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound1.Name = "Sound1"
        Me.Sound1.Text = "  เสียง 1 ตึ่งตึ้งตึ่งตึ้ง"
        '
        'Sound2
        '
        Me.Sound2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound2.Name = "Sound2"
        Me.Sound2.Text = "  เสียง 2 ดร็อก"
        '
        'Sound3
        '
        Me.Sound3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound3.Name = "Sound3"
        Me.Sound3.Text = "  เสียง 3 ทริ๊ก"
        '
        'Sound4
        '
        Me.Sound4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound4.Name = "Sound4"
        Me.Sound4.Text = "  เสียง 4 ปริ้ง"
        '
        'Sound5
        '
        Me.Sound5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound5.Name = "Sound5"
        Me.Sound5.Text = "  เสียง 5 วื๊ดวื๊ด"
        '
        'Sound7
        '
        Me.Sound7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound7.Name = "Sound7"
        Me.Sound7.Text = "  เสียง 6 ติ๊ก"
        '
        'Sound8
        '
        Me.Sound8.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound8.Name = "Sound8"
        Me.Sound8.Text = "  เสียง 8 เอย้า"
        '
        'Sound9
        '
        Me.Sound9.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound9.Name = "Sound9"
        Me.Sound9.Text = "  เสียง 9 ยาฮู้"
        '
        'Sound10
        '
        Me.Sound10.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.Sound10.Name = "Sound10"
        Me.Sound10.Text = "  เสียง10 OK"
        '
        'RibbonPanel6
        '
        Me.RibbonPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar36)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar16)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar30)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar27)
        Me.RibbonPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel6.Location = New System.Drawing.Point(0, 55)
        Me.RibbonPanel6.Name = "RibbonPanel6"
        Me.RibbonPanel6.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel6.Size = New System.Drawing.Size(525, 67)
        Me.RibbonPanel6.TabIndex = 6
        Me.RibbonPanel6.Visible = False
        '
        'RibbonBar36
        '
        Me.RibbonBar36.AutoOverflowEnabled = True
        Me.RibbonBar36.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar36.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem8})
        Me.RibbonBar36.Location = New System.Drawing.Point(389, 0)
        Me.RibbonBar36.Name = "RibbonBar36"
        Me.RibbonBar36.Size = New System.Drawing.Size(48, 64)
        Me.RibbonBar36.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar36.TabIndex = 4
        Me.RibbonBar36.Text = "สะกดคำ"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem8.HoverImage = CType(resources.GetObject("ButtonItem8.HoverImage"), System.Drawing.Image)
        Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
        Me.ButtonItem8.ImagePaddingHorizontal = 8
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.SubItemsExpandWidth = 14
        Me.ButtonItem8.Tooltip = "Spelling. สะกคคำ"
        '
        'RibbonBar16
        '
        Me.RibbonBar16.AutoOverflowEnabled = True
        Me.RibbonBar16.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar16.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem6})
        Me.RibbonBar16.Location = New System.Drawing.Point(341, 0)
        Me.RibbonBar16.Name = "RibbonBar16"
        Me.RibbonBar16.Size = New System.Drawing.Size(48, 64)
        Me.RibbonBar16.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar16.TabIndex = 3
        Me.RibbonBar16.Text = "ฟังเสียง"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem6.HoverImage = CType(resources.GetObject("ButtonItem6.HoverImage"), System.Drawing.Image)
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.ImagePaddingHorizontal = 8
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.SubItemsExpandWidth = 14
        Me.ButtonItem6.Tooltip = "Listening vocabulary. ฟังเสียงคำศัพท์"
        '
        'RibbonBar30
        '
        Me.RibbonBar30.AutoOverflowEnabled = True
        Me.RibbonBar30.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar30.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ColorPickerChang})
        Me.RibbonBar30.Location = New System.Drawing.Point(212, 0)
        Me.RibbonBar30.Name = "RibbonBar30"
        Me.RibbonBar30.Size = New System.Drawing.Size(129, 64)
        Me.RibbonBar30.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar30.TabIndex = 2
        Me.RibbonBar30.Text = "สีเมื่อพิมพ์ถูก"
        '
        'ColorPickerChang
        '
        Me.ColorPickerChang.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ColorPickerChang.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ColorPickerChang.FontBold = True
        Me.ColorPickerChang.HoverImage = CType(resources.GetObject("ColorPickerChang.HoverImage"), System.Drawing.Image)
        Me.ColorPickerChang.Image = CType(resources.GetObject("ColorPickerChang.Image"), System.Drawing.Image)
        Me.ColorPickerChang.ImagePaddingHorizontal = 8
        Me.ColorPickerChang.Name = "ColorPickerChang"
        Me.ColorPickerChang.SubItemsExpandWidth = 14
        Me.ColorPickerChang.Text = "สีเมื่อพิมพ์ถูก"
        Me.ColorPickerChang.Tooltip = "When color type is correct. สีเมื่อพิมพ์ถูก"
        '
        'RibbonBar27
        '
        Me.RibbonBar27.AutoOverflowEnabled = True
        Me.RibbonBar27.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar27.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ColorPicker_สีคำศัพท์, Me.ColorPicker_สีคำพิมพ์})
        Me.RibbonBar27.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar27.Name = "RibbonBar27"
        Me.RibbonBar27.Size = New System.Drawing.Size(209, 64)
        Me.RibbonBar27.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar27.TabIndex = 0
        Me.RibbonBar27.Text = "สีข้อความ"
        '
        'ColorPicker_สีคำศัพท์
        '
        Me.ColorPicker_สีคำศัพท์.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ColorPicker_สีคำศัพท์.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ColorPicker_สีคำศัพท์.FontBold = True
        Me.ColorPicker_สีคำศัพท์.HoverImage = CType(resources.GetObject("ColorPicker_สีคำศัพท์.HoverImage"), System.Drawing.Image)
        Me.ColorPicker_สีคำศัพท์.Image = CType(resources.GetObject("ColorPicker_สีคำศัพท์.Image"), System.Drawing.Image)
        Me.ColorPicker_สีคำศัพท์.ImagePaddingHorizontal = 8
        Me.ColorPicker_สีคำศัพท์.Name = "ColorPicker_สีคำศัพท์"
        Me.ColorPicker_สีคำศัพท์.SubItemsExpandWidth = 14
        Me.ColorPicker_สีคำศัพท์.Text = "สีคำศัพท์"
        Me.ColorPicker_สีคำศัพท์.Tooltip = "Color terminology. เปลี่ยนสีคำศัพท์"
        '
        'ColorPicker_สีคำพิมพ์
        '
        Me.ColorPicker_สีคำพิมพ์.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ColorPicker_สีคำพิมพ์.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ColorPicker_สีคำพิมพ์.FontBold = True
        Me.ColorPicker_สีคำพิมพ์.HoverImage = CType(resources.GetObject("ColorPicker_สีคำพิมพ์.HoverImage"), System.Drawing.Image)
        Me.ColorPicker_สีคำพิมพ์.Image = CType(resources.GetObject("ColorPicker_สีคำพิมพ์.Image"), System.Drawing.Image)
        Me.ColorPicker_สีคำพิมพ์.ImagePaddingHorizontal = 8
        Me.ColorPicker_สีคำพิมพ์.Name = "ColorPicker_สีคำพิมพ์"
        Me.ColorPicker_สีคำพิมพ์.SubItemsExpandWidth = 14
        Me.ColorPicker_สีคำพิมพ์.Text = "สีคำพิมพ์"
        Me.ColorPicker_สีคำพิมพ์.Tooltip = "Color words typing. สีคำพิมพ์"
        '
        'RibbonTabItem5
        '
        Me.RibbonTabItem5.Checked = True
        Me.RibbonTabItem5.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Orange
        Me.RibbonTabItem5.ImagePaddingHorizontal = 8
        Me.RibbonTabItem5.Name = "RibbonTabItem5"
        Me.RibbonTabItem5.Panel = Me.RibbonPanel5
        Me.RibbonTabItem5.PulseSpeed = 1
        Me.RibbonTabItem5.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.RibbonTabItem5.Text = "บล็อกย่อย"
        Me.RibbonTabItem5.Tooltip = "Sub-blocks. แสดงบล็อกข้อมูลอิสระย่อย "
        '
        'RibbonTabItem3
        '
        Me.RibbonTabItem3.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Orange
        Me.RibbonTabItem3.ImagePaddingHorizontal = 8
        Me.RibbonTabItem3.Name = "RibbonTabItem3"
        Me.RibbonTabItem3.Panel = Me.RibbonPanel3
        Me.RibbonTabItem3.PulseSpeed = 1
        Me.RibbonTabItem3.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F2)
        Me.RibbonTabItem3.Text = "เวลา"
        Me.RibbonTabItem3.Tooltip = " Show time. แสดงเวลาในการพิมพ์"
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Orange
        Me.RibbonTabItem1.ImagePaddingHorizontal = 8
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel4
        Me.RibbonTabItem1.PulseSpeed = 1
        Me.RibbonTabItem1.Text = "แปลภาษา : เสียง"
        Me.RibbonTabItem1.Tooltip = "Translation. แปลภาษา :: อ่านคำศัพท์ :: ความเร็วในการอ่าน"
        '
        'RibbonTabItem6
        '
        Me.RibbonTabItem6.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Orange
        Me.RibbonTabItem6.ImagePaddingHorizontal = 8
        Me.RibbonTabItem6.Name = "RibbonTabItem6"
        Me.RibbonTabItem6.Panel = Me.RibbonPanel6
        Me.RibbonTabItem6.PulseSpeed = 1
        Me.RibbonTabItem6.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F3)
        Me.RibbonTabItem6.Text = "สีคำศัพท์"
        Me.RibbonTabItem6.Tooltip = "Color terminology. สีคำศัพท์ สีคำพิมพ์ สุ่มเปลี่ยนสี สีเมื่อพิมพ์ถูก"
        '
        'สำเนียงคำศัพท์
        '
        Me.สำเนียงคำศัพท์.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Orange
        Me.สำเนียงคำศัพท์.ImagePaddingHorizontal = 8
        Me.สำเนียงคำศัพท์.Name = "สำเนียงคำศัพท์"
        Me.สำเนียงคำศัพท์.Panel = Me.RibbonPanel1
        Me.สำเนียงคำศัพท์.PulseSpeed = 1
        Me.สำเนียงคำศัพท์.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F4)
        Me.สำเนียงคำศัพท์.Text = "อ่านคำศัพท์"
        Me.สำเนียงคำศัพท์.Tooltip = " Reading vocabulary. อ่านคำศัพท์เมื่อพิมพ์ถูก สไลด์อ่านคำศํพท์"
        '
        'RibbonTabItem8
        '
        Me.RibbonTabItem8.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Orange
        Me.RibbonTabItem8.ImagePaddingHorizontal = 8
        Me.RibbonTabItem8.Name = "RibbonTabItem8"
        Me.RibbonTabItem8.Panel = Me.RibbonPanel8
        Me.RibbonTabItem8.PulseSpeed = 1
        Me.RibbonTabItem8.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F5)
        Me.RibbonTabItem8.Text = "คำศัพท์"
        Me.RibbonTabItem8.Tooltip = "Terminology. เลือก คำศัพท์ คำอ่าน หรือคำแปล :: รูปแบบตัวพิมพ์"
        '
        'RibbonTabItem2
        '
        Me.RibbonTabItem2.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Orange
        Me.RibbonTabItem2.ImagePaddingHorizontal = 8
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Panel = Me.RibbonPanel2
        Me.RibbonTabItem2.PulseSpeed = 1
        Me.RibbonTabItem2.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F6)
        Me.RibbonTabItem2.Text = "ภาพประกอบ"
        Me.RibbonTabItem2.Tooltip = " Image. ภาพประกอบคำศัพท์ "
        '
        'Office2007StartButton1
        '
        Me.Office2007StartButton1.AutoExpandOnClick = True
        Me.Office2007StartButton1.CanCustomize = False
        Me.Office2007StartButton1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackgroundAlways
        Me.Office2007StartButton1.HotFontBold = True
        Me.Office2007StartButton1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.Office2007StartButton1.HoverImage = CType(resources.GetObject("Office2007StartButton1.HoverImage"), System.Drawing.Image)
        Me.Office2007StartButton1.Image = CType(resources.GetObject("Office2007StartButton1.Image"), System.Drawing.Image)
        Me.Office2007StartButton1.ImagePaddingHorizontal = 2
        Me.Office2007StartButton1.ImagePaddingVertical = 2
        Me.Office2007StartButton1.Name = "Office2007StartButton1"
        Me.Office2007StartButton1.PopupAnimation = DevComponents.DotNetBar.ePopupAnimation.Fade
        Me.Office2007StartButton1.PopupFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Office2007StartButton1.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.Office2007StartButton1.PressedImage = CType(resources.GetObject("Office2007StartButton1.PressedImage"), System.Drawing.Image)
        Me.Office2007StartButton1.PulseSpeed = 5
        Me.Office2007StartButton1.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.Office2007StartButton1.ShowSubItems = False
        Me.Office2007StartButton1.SplitButton = True
        Me.Office2007StartButton1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        Me.Office2007StartButton1.Text = "Ixriro"
        Me.Office2007StartButton1.Tooltip = "   DORTAZA    ."
        '
        'ItemContainer1
        '
        '
        '
        '
        Me.ItemContainer1.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.ItemContainer1.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer1.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ItemContainer1.BackgroundStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem11, Me.ItemContainer2, Me.ItemContainer3, Me.ItemContainer4, Me.ItemContainer6})
        Me.ItemContainer1.Text = "dortaza.com"
        '
        'LabelItem11
        '
        Me.LabelItem11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelItem11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem11.Name = "LabelItem11"
        Me.LabelItem11.Text = "dortaza.com ::  เล่นให้มีความรู้ สู่ความเป็นเลิศทางภาษา"
        '
        'ItemContainer2
        '
        Me.ItemContainer2.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer2.ItemSpacing = 0
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Item_reset, Me.GalleryContainer1})
        '
        'Item_reset
        '
        '
        '
        '
        Me.Item_reset.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Item_reset.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Item_reset.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.Item_reset.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.Item_reset.MinimumSize = New System.Drawing.Size(140, 370)
        Me.Item_reset.Name = "Item_reset"
        Me.Item_reset.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonOpenFile, Me.ButtonClose})
        Me.Item_reset.Text = "dortaza.com"
        '
        'ButtonOpenFile
        '
        Me.ButtonOpenFile.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonOpenFile.FontBold = True
        Me.ButtonOpenFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonOpenFile.Image = CType(resources.GetObject("ButtonOpenFile.Image"), System.Drawing.Image)
        Me.ButtonOpenFile.ImagePaddingHorizontal = 8
        Me.ButtonOpenFile.Name = "ButtonOpenFile"
        Me.ButtonOpenFile.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlO)
        Me.ButtonOpenFile.SubItemsExpandWidth = 24
        Me.ButtonOpenFile.Text = "&เปิดไฟล์คำศัพท์"
        Me.ButtonOpenFile.Tooltip = " Open vocabulary. เปิดไฟล์คำศัพท์"
        '
        'ButtonClose
        '
        Me.ButtonClose.BeginGroup = True
        Me.ButtonClose.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonClose.FontBold = True
        Me.ButtonClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonClose.Image = CType(resources.GetObject("ButtonClose.Image"), System.Drawing.Image)
        Me.ButtonClose.ImagePaddingHorizontal = 8
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.SubItemsExpandWidth = 24
        Me.ButtonClose.Text = "&ปิด"
        Me.ButtonClose.Tooltip = " Close. ออกจากโปรแกรม"
        '
        'GalleryContainer1
        '
        '
        '
        '
        Me.GalleryContainer1.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GalleryContainer1.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.GalleryContainer1.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer1.EnableGalleryPopup = False
        Me.GalleryContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer1.MinimumSize = New System.Drawing.Size(100, 370)
        Me.GalleryContainer1.MultiLine = False
        Me.GalleryContainer1.Name = "GalleryContainer1"
        Me.GalleryContainer1.PopupUsesStandardScrollbars = False
        Me.GalleryContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.labelItem8, Me.ButtonItem10, Me.ButtonItem21, Me.ButtonItem32, Me.LabelItem12, Me.ButtonItem17, Me.ButtonItem19, Me.ButtonItem20, Me.ButtonItem22, Me.ButtonItem24, Me.LabelItem13, Me.ButtonItem25, Me.LabelItem10, Me.ButtonItem7, Me.ButtonItem46, Me.ButtonItem23, Me.ButtonItem9, Me.ButtonItem30})
        Me.GalleryContainer1.Text = "       "
        '
        'labelItem8
        '
        Me.labelItem8.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.labelItem8.BorderType = DevComponents.DotNetBar.eBorderType.Line
        Me.labelItem8.CanCustomize = False
        Me.labelItem8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.labelItem8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.labelItem8.Name = "labelItem8"
        Me.labelItem8.PaddingBottom = 2
        Me.labelItem8.PaddingTop = 2
        Me.labelItem8.Stretch = True
        Me.labelItem8.Text = "รวมเมนู"
        Me.labelItem8.Tooltip = "View menu"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.Image = CType(resources.GetObject("ButtonItem10.Image"), System.Drawing.Image)
        Me.ButtonItem10.ImagePaddingHorizontal = 8
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBox_โปรแกรมสีฟ้า, Me.CheckBox_โปรแกรมสีเทา, Me.CheckBox_เปลี่ยนโปรแกรมสีดำ, Me.CheckBox_เปลี่ยนโปรแกรมสีดำน้ำเงิน})
        Me.ButtonItem10.Text = "ButtonItem10"
        Me.ButtonItem10.Tooltip = "Color change programs. เปลี่ยนสีโปรแกรม"
        '
        'CheckBox_โปรแกรมสีฟ้า
        '
        Me.CheckBox_โปรแกรมสีฟ้า.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_โปรแกรมสีฟ้า.Name = "CheckBox_โปรแกรมสีฟ้า"
        Me.CheckBox_โปรแกรมสีฟ้า.Text = " สีฟ้า"
        Me.CheckBox_โปรแกรมสีฟ้า.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'CheckBox_โปรแกรมสีเทา
        '
        Me.CheckBox_โปรแกรมสีเทา.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_โปรแกรมสีเทา.Checked = True
        Me.CheckBox_โปรแกรมสีเทา.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_โปรแกรมสีเทา.Name = "CheckBox_โปรแกรมสีเทา"
        Me.CheckBox_โปรแกรมสีเทา.Text = " สีเทา"
        Me.CheckBox_โปรแกรมสีเทา.TextColor = System.Drawing.Color.DarkGray
        '
        'CheckBox_เปลี่ยนโปรแกรมสีดำ
        '
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำ.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำ.Name = "CheckBox_เปลี่ยนโปรแกรมสีดำ"
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำ.Text = " สีดำ"
        '
        'CheckBox_เปลี่ยนโปรแกรมสีดำน้ำเงิน
        '
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำน้ำเงิน.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำน้ำเงิน.Name = "CheckBox_เปลี่ยนโปรแกรมสีดำน้ำเงิน"
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำน้ำเงิน.Text = " สีดำน้ำเงิน"
        Me.CheckBox_เปลี่ยนโปรแกรมสีดำน้ำเงิน.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'ButtonItem21
        '
        Me.ButtonItem21.Image = CType(resources.GetObject("ButtonItem21.Image"), System.Drawing.Image)
        Me.ButtonItem21.ImagePaddingHorizontal = 8
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.Text = "ButtonItem21"
        Me.ButtonItem21.Tooltip = "Show statistics. แสดงรอบสถิติ"
        '
        'ButtonItem32
        '
        Me.ButtonItem32.Image = CType(resources.GetObject("ButtonItem32.Image"), System.Drawing.Image)
        Me.ButtonItem32.ImagePaddingHorizontal = 8
        Me.ButtonItem32.Name = "ButtonItem32"
        Me.ButtonItem32.Text = "ข้อมูลคำศัพท์"
        Me.ButtonItem32.Tooltip = "Data words. ข้อมูลคำศัพท์"
        '
        'LabelItem12
        '
        Me.LabelItem12.Name = "LabelItem12"
        Me.LabelItem12.Text = "     "
        '
        'ButtonItem17
        '
        Me.ButtonItem17.BeginGroup = True
        Me.ButtonItem17.FixedSize = New System.Drawing.Size(35, 35)
        Me.ButtonItem17.FontBold = True
        Me.ButtonItem17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem17.HoverImage = CType(resources.GetObject("ButtonItem17.HoverImage"), System.Drawing.Image)
        Me.ButtonItem17.Image = CType(resources.GetObject("ButtonItem17.Image"), System.Drawing.Image)
        Me.ButtonItem17.ImagePaddingHorizontal = 8
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.PressedImage = CType(resources.GetObject("ButtonItem17.PressedImage"), System.Drawing.Image)
        Me.ButtonItem17.Text = "&คำศัพท์"
        Me.ButtonItem17.Tooltip = " Terminology  คำศัพท์ "
        '
        'ButtonItem19
        '
        Me.ButtonItem19.FixedSize = New System.Drawing.Size(35, 35)
        Me.ButtonItem19.FontBold = True
        Me.ButtonItem19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem19.HoverImage = CType(resources.GetObject("ButtonItem19.HoverImage"), System.Drawing.Image)
        Me.ButtonItem19.Image = CType(resources.GetObject("ButtonItem19.Image"), System.Drawing.Image)
        Me.ButtonItem19.ImagePaddingHorizontal = 8
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.PressedImage = CType(resources.GetObject("ButtonItem19.PressedImage"), System.Drawing.Image)
        Me.ButtonItem19.Text = "     คำอ่าน"
        Me.ButtonItem19.Tooltip = "  Words read  คำอ่าน "
        '
        'ButtonItem20
        '
        Me.ButtonItem20.FixedSize = New System.Drawing.Size(35, 35)
        Me.ButtonItem20.FontBold = True
        Me.ButtonItem20.HoverImage = CType(resources.GetObject("ButtonItem20.HoverImage"), System.Drawing.Image)
        Me.ButtonItem20.Image = CType(resources.GetObject("ButtonItem20.Image"), System.Drawing.Image)
        Me.ButtonItem20.ImagePaddingHorizontal = 8
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.PressedImage = CType(resources.GetObject("ButtonItem20.PressedImage"), System.Drawing.Image)
        Me.ButtonItem20.Text = "     คำแปล"
        Me.ButtonItem20.Tooltip = " Meaning  คำแปล "
        '
        'ButtonItem22
        '
        Me.ButtonItem22.FixedSize = New System.Drawing.Size(35, 35)
        Me.ButtonItem22.FontBold = True
        Me.ButtonItem22.HoverImage = CType(resources.GetObject("ButtonItem22.HoverImage"), System.Drawing.Image)
        Me.ButtonItem22.Image = CType(resources.GetObject("ButtonItem22.Image"), System.Drawing.Image)
        Me.ButtonItem22.ImagePaddingHorizontal = 8
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.PressedImage = CType(resources.GetObject("ButtonItem22.PressedImage"), System.Drawing.Image)
        Me.ButtonItem22.Text = "     คำอธิบายเพิ่มเติม"
        Me.ButtonItem22.Tooltip = "Afterthought. คำอธิบายเพิ่มเติม"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.FixedSize = New System.Drawing.Size(35, 35)
        Me.ButtonItem24.FontBold = True
        Me.ButtonItem24.HoverImage = CType(resources.GetObject("ButtonItem24.HoverImage"), System.Drawing.Image)
        Me.ButtonItem24.Image = CType(resources.GetObject("ButtonItem24.Image"), System.Drawing.Image)
        Me.ButtonItem24.ImagePaddingHorizontal = 8
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.PressedImage = CType(resources.GetObject("ButtonItem24.PressedImage"), System.Drawing.Image)
        Me.ButtonItem24.Text = "     รูปประโยค"
        Me.ButtonItem24.Tooltip = "Sentences  รูปประโยค"
        '
        'LabelItem13
        '
        Me.LabelItem13.Name = "LabelItem13"
        '
        'ButtonItem25
        '
        Me.ButtonItem25.BeginGroup = True
        Me.ButtonItem25.FixedSize = New System.Drawing.Size(35, 35)
        Me.ButtonItem25.FontBold = True
        Me.ButtonItem25.HoverImage = CType(resources.GetObject("ButtonItem25.HoverImage"), System.Drawing.Image)
        Me.ButtonItem25.Image = CType(resources.GetObject("ButtonItem25.Image"), System.Drawing.Image)
        Me.ButtonItem25.ImagePaddingHorizontal = 8
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.PressedImage = CType(resources.GetObject("ButtonItem25.PressedImage"), System.Drawing.Image)
        Me.ButtonItem25.Text = "     แปลภาษาอังกฤษ"
        Me.ButtonItem25.Tooltip = "Translation: Listen to the vocabulary.  แปลภาษา และ ฟังเสียงคำศัพท์"
        '
        'LabelItem10
        '
        Me.LabelItem10.Name = "LabelItem10"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.BeginGroup = True
        Me.ButtonItem7.HoverImage = CType(resources.GetObject("ButtonItem7.HoverImage"), System.Drawing.Image)
        Me.ButtonItem7.Image = CType(resources.GetObject("ButtonItem7.Image"), System.Drawing.Image)
        Me.ButtonItem7.ImagePaddingHorizontal = 8
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.PressedImage = CType(resources.GetObject("ButtonItem7.PressedImage"), System.Drawing.Image)
        Me.ButtonItem7.Text = "ButtonItem7"
        Me.ButtonItem7.Tooltip = "Create a new file. สร้างไฟล์ใหม่"
        '
        'ButtonItem46
        '
        Me.ButtonItem46.Image = CType(resources.GetObject("ButtonItem46.Image"), System.Drawing.Image)
        Me.ButtonItem46.ImagePaddingHorizontal = 8
        Me.ButtonItem46.Name = "ButtonItem46"
        Me.ButtonItem46.Text = "ดาวโหลดไฟล์คำศัพท์"
        Me.ButtonItem46.Tooltip = " Download file. ดาวโหลดไฟล์คำศัพท์"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.Image = CType(resources.GetObject("ButtonItem23.Image"), System.Drawing.Image)
        Me.ButtonItem23.ImagePaddingHorizontal = 8
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.Text = "ButtonItem23"
        Me.ButtonItem23.Tooltip = " File sharing. แชร์ไฟล์คำศัพท์"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.HoverImage = CType(resources.GetObject("ButtonItem9.HoverImage"), System.Drawing.Image)
        Me.ButtonItem9.Image = CType(resources.GetObject("ButtonItem9.Image"), System.Drawing.Image)
        Me.ButtonItem9.ImagePaddingHorizontal = 8
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.PressedImage = CType(resources.GetObject("ButtonItem9.PressedImage"), System.Drawing.Image)
        Me.ButtonItem9.Text = "ButtonItem9"
        Me.ButtonItem9.Tooltip = " dortaza.com "
        '
        'ButtonItem30
        '
        Me.ButtonItem30.Image = CType(resources.GetObject("ButtonItem30.Image"), System.Drawing.Image)
        Me.ButtonItem30.ImagePaddingHorizontal = 8
        Me.ButtonItem30.Name = "ButtonItem30"
        Me.ButtonItem30.Tooltip = "DORTAZA"
        '
        'ItemContainer3
        '
        Me.ItemContainer3.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.ItemContainer3.Name = "ItemContainer3"
        Me.ItemContainer3.Text = "    "
        '
        'ItemContainer4
        '
        '
        '
        '
        Me.ItemContainer4.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer4.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer4.BackgroundStyle.Class = "RibbonFileMenuBottomContainer"
        Me.ItemContainer4.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.ItemContainer4.Name = "ItemContainer4"
        Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem35, Me.ButtonItem5, Me.ButtonItem33, Me.ButtonItem31, Me.ButtonItem34, Me.LabelItem5, Me.ButtonItem2, Me.ButtonItem12, Me.ButtonItem13})
        '
        'ButtonItem35
        '
        Me.ButtonItem35.Image = CType(resources.GetObject("ButtonItem35.Image"), System.Drawing.Image)
        Me.ButtonItem35.ImagePaddingHorizontal = 8
        Me.ButtonItem35.Name = "ButtonItem35"
        Me.ButtonItem35.Text = "ButtonItem35"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.ImagePaddingHorizontal = 8
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "ButtonItem5"
        '
        'ButtonItem33
        '
        Me.ButtonItem33.Image = CType(resources.GetObject("ButtonItem33.Image"), System.Drawing.Image)
        Me.ButtonItem33.ImagePaddingHorizontal = 8
        Me.ButtonItem33.Name = "ButtonItem33"
        Me.ButtonItem33.Text = "ButtonItem33"
        '
        'ButtonItem31
        '
        Me.ButtonItem31.Image = CType(resources.GetObject("ButtonItem31.Image"), System.Drawing.Image)
        Me.ButtonItem31.ImagePaddingHorizontal = 8
        Me.ButtonItem31.Name = "ButtonItem31"
        Me.ButtonItem31.Text = "ButtonItem31"
        '
        'ButtonItem34
        '
        Me.ButtonItem34.Image = CType(resources.GetObject("ButtonItem34.Image"), System.Drawing.Image)
        Me.ButtonItem34.ImagePaddingHorizontal = 8
        Me.ButtonItem34.Name = "ButtonItem34"
        Me.ButtonItem34.Text = "ButtonItem34"
        '
        'LabelItem5
        '
        Me.LabelItem5.Name = "LabelItem5"
        Me.LabelItem5.Text = "        "
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem2.ImagePaddingHorizontal = 8
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = " Copyright  "
        Me.ButtonItem2.Tooltip = "ลิขสิทธิ์โปรแกรม"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem12.ImagePaddingHorizontal = 8
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.SubItemsExpandWidth = 24
        Me.ButtonItem12.Text = " &ช่วยเหลือ"
        Me.ButtonItem12.Tooltip = " Help. คู่มือการใช้โปรแกรม"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem13.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem13.ImagePaddingHorizontal = 8
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.SubItemsExpandWidth = 24
        Me.ButtonItem13.Text = " &ปิด "
        Me.ButtonItem13.Tooltip = " Close. ออกจากโปรแกรม"
        '
        'ItemContainer6
        '
        Me.ItemContainer6.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer6.Name = "ItemContainer6"
        Me.ItemContainer6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem7, Me.LabelItem2, Me.LabelItem6})
        '
        'LabelItem7
        '
        Me.LabelItem7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelItem7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelItem7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem7.Image = CType(resources.GetObject("LabelItem7.Image"), System.Drawing.Image)
        Me.LabelItem7.Name = "LabelItem7"
        Me.LabelItem7.Text = "DORTAZA"
        Me.LabelItem7.Tooltip = " dortaza.com "
        '
        'LabelItem2
        '
        Me.LabelItem2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Text = "             DORTAZA Typing Word And Memory V. 1.0"
        '
        'LabelItem6
        '
        Me.LabelItem6.Name = "LabelItem6"
        '
        'Button_หัวเมนู
        '
        Me.Button_หัวเมนู.Image = CType(resources.GetObject("Button_หัวเมนู.Image"), System.Drawing.Image)
        Me.Button_หัวเมนู.ImagePaddingHorizontal = 8
        Me.Button_หัวเมนู.Name = "Button_หัวเมนู"
        Me.Button_หัวเมนู.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.Button_หัวเมนู.PulseSpeed = 1
        Me.Button_หัวเมนู.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem45})
        Me.Button_หัวเมนู.Tooltip = "DORTAZA"
        '
        'ButtonItem45
        '
        Me.ButtonItem45.FontBold = True
        Me.ButtonItem45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem45.Image = CType(resources.GetObject("ButtonItem45.Image"), System.Drawing.Image)
        Me.ButtonItem45.ImagePaddingHorizontal = 8
        Me.ButtonItem45.Name = "ButtonItem45"
        Me.ButtonItem45.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem36})
        Me.ButtonItem45.Text = "DORTAZA"
        Me.ButtonItem45.Tooltip = "LANNODOR"
        '
        'ButtonItem36
        '
        Me.ButtonItem36.ImagePaddingHorizontal = 8
        Me.ButtonItem36.Name = "ButtonItem36"
        Me.ButtonItem36.Text = "From1"
        '
        'ButtonItem49
        '
        Me.ButtonItem49.Image = CType(resources.GetObject("ButtonItem49.Image"), System.Drawing.Image)
        Me.ButtonItem49.ImagePaddingHorizontal = 8
        Me.ButtonItem49.Name = "ButtonItem49"
        Me.ButtonItem49.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBoxItem7, Me.CheckBoxItem8, Me.CheckBoxItem9, Me.CheckBoxItem10})
        Me.ButtonItem49.Text = "เปลี่ยนสีโปรแกรม"
        Me.ButtonItem49.Tooltip = "Color change programs. เปลี่ยนสีโปรแกรม"
        '
        'CheckBoxItem7
        '
        Me.CheckBoxItem7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem7.Name = "CheckBoxItem7"
        Me.CheckBoxItem7.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Ctrl1)
        Me.CheckBoxItem7.Text = " สีฟ้า"
        Me.CheckBoxItem7.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'CheckBoxItem8
        '
        Me.CheckBoxItem8.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem8.Checked = True
        Me.CheckBoxItem8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxItem8.Name = "CheckBoxItem8"
        Me.CheckBoxItem8.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Ctrl2)
        Me.CheckBoxItem8.Text = " สีเทา"
        Me.CheckBoxItem8.TextColor = System.Drawing.Color.Gray
        '
        'CheckBoxItem9
        '
        Me.CheckBoxItem9.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem9.Name = "CheckBoxItem9"
        Me.CheckBoxItem9.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Ctrl3)
        Me.CheckBoxItem9.Text = " สีดำ"
        '
        'CheckBoxItem10
        '
        Me.CheckBoxItem10.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem10.Name = "CheckBoxItem10"
        Me.CheckBoxItem10.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Ctrl4)
        Me.CheckBoxItem10.Text = "สีดำ น้ำเงิน"
        Me.CheckBoxItem10.TextColor = System.Drawing.Color.Navy
        '
        'Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ
        '
        Me.Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ.Image = CType(resources.GetObject("Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ.Image"), System.Drawing.Image)
        Me.Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ.ImagePaddingHorizontal = 8
        Me.Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ.Name = "Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ"
        Me.Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlM)
        Me.Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ.Text = "สถิติ"
        Me.Button_Zalriro_เปิดฟร์อมรูปและฟร์อมสถิติ.Tooltip = "Show statistics. แสดงรอบสถิติ"
        '
        'Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ
        '
        Me.Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ.Image = CType(resources.GetObject("Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ.Image"), System.Drawing.Image)
        Me.Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ.ImagePaddingHorizontal = 8
        Me.Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ.Name = "Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ"
        Me.Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlP)
        Me.Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ.Text = "แสดงภาพประกอบ"
        Me.Button_Zalriro_ปิดบล็อกรูปและบล็อกสถิติ.Tooltip = "View image. แสดงภาพประกอบ"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.HoverImage = CType(resources.GetObject("ButtonItem18.HoverImage"), System.Drawing.Image)
        Me.ButtonItem18.Image = CType(resources.GetObject("ButtonItem18.Image"), System.Drawing.Image)
        Me.ButtonItem18.ImagePaddingHorizontal = 8
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.PressedImage = CType(resources.GetObject("ButtonItem18.PressedImage"), System.Drawing.Image)
        Me.ButtonItem18.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlN)
        Me.ButtonItem18.Text = "ButtonItem18"
        Me.ButtonItem18.Tooltip = "Create a new file. สร้างไฟล์ใหม่"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.ImagePaddingHorizontal = 8
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Tooltip = "dortaza.com"
        '
        'QatCustomizeItem1
        '
        Me.QatCustomizeItem1.Name = "QatCustomizeItem1"
        '
        'ข้อที่ทำถูก
        '
        Me.ข้อที่ทำถูก.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ข้อที่ทำถูก.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ข้อที่ทำถูก.Name = "ข้อที่ทำถูก"
        Me.ข้อที่ทำถูก.Text = "0"
        '
        'RibbonBar4
        '
        Me.RibbonBar4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RibbonBar4.AutoOverflowEnabled = True
        Me.RibbonBar4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_No})
        Me.RibbonBar4.Location = New System.Drawing.Point(4, 13)
        Me.RibbonBar4.Name = "RibbonBar4"
        Me.RibbonBar4.Size = New System.Drawing.Size(43, 47)
        Me.RibbonBar4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar4.TabIndex = 2
        Me.RibbonBar4.Text = "ข้อที่"
        '
        'RibbonBar4.TitleStyleMouseOver
        '
        Me.RibbonBar4.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar4.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar4.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar4.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'Label_No
        '
        Me.Label_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_No.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_No.Name = "Label_No"
        Me.Label_No.Text = "00"
        '
        'Button_หยุดเล่นสไลด์
        '
        Me.Button_หยุดเล่นสไลด์.HoverImage = CType(resources.GetObject("Button_หยุดเล่นสไลด์.HoverImage"), System.Drawing.Image)
        Me.Button_หยุดเล่นสไลด์.Image = CType(resources.GetObject("Button_หยุดเล่นสไลด์.Image"), System.Drawing.Image)
        Me.Button_หยุดเล่นสไลด์.ImagePaddingHorizontal = 8
        Me.Button_หยุดเล่นสไลด์.Name = "Button_หยุดเล่นสไลด์"
        Me.Button_หยุดเล่นสไลด์.PressedImage = CType(resources.GetObject("Button_หยุดเล่นสไลด์.PressedImage"), System.Drawing.Image)
        Me.Button_หยุดเล่นสไลด์.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltUpArrow)
        Me.Button_หยุดเล่นสไลด์.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltDownArrow)
        Me.Button_หยุดเล่นสไลด์.SubItemsExpandWidth = 14
        Me.Button_หยุดเล่นสไลด์.Text = "หยุด"
        Me.Button_หยุดเล่นสไลด์.Tooltip = "Stop. หยุดสไลด์"
        '
        'หน่วงเวลา
        '
        Me.หน่วงเวลา.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.หน่วงเวลา.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.หน่วงเวลา.FormattingEnabled = True
        Me.หน่วงเวลา.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.หน่วงเวลา.Location = New System.Drawing.Point(100, 3)
        Me.หน่วงเวลา.Name = "หน่วงเวลา"
        Me.หน่วงเวลา.Size = New System.Drawing.Size(43, 24)
        Me.หน่วงเวลา.TabIndex = 0
        Me.หน่วงเวลา.Text = "9"
        Me.ToolTip1_Voic.SetToolTip(Me.หน่วงเวลา, " Time slide. เวลาในการเปลื่ยนสไลด์")
        '
        'RibbonBar11
        '
        Me.RibbonBar11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RibbonBar11.AutoOverflowEnabled = True
        Me.RibbonBar11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar11.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.รอบการเล่น})
        Me.RibbonBar11.Location = New System.Drawing.Point(48, 13)
        Me.RibbonBar11.Name = "RibbonBar11"
        Me.RibbonBar11.Size = New System.Drawing.Size(43, 47)
        Me.RibbonBar11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar11.TabIndex = 3
        Me.RibbonBar11.Text = "รอบที่"
        '
        'RibbonBar11.TitleStyleMouseOver
        '
        Me.RibbonBar11.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar11.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar11.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar11.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'Button_เล่นสไลด์ย้อนกลับ
        '
        Me.Button_เล่นสไลด์ย้อนกลับ.HoverImage = CType(resources.GetObject("Button_เล่นสไลด์ย้อนกลับ.HoverImage"), System.Drawing.Image)
        Me.Button_เล่นสไลด์ย้อนกลับ.Image = CType(resources.GetObject("Button_เล่นสไลด์ย้อนกลับ.Image"), System.Drawing.Image)
        Me.Button_เล่นสไลด์ย้อนกลับ.ImagePaddingHorizontal = 8
        Me.Button_เล่นสไลด์ย้อนกลับ.Name = "Button_เล่นสไลด์ย้อนกลับ"
        Me.Button_เล่นสไลด์ย้อนกลับ.PressedImage = CType(resources.GetObject("Button_เล่นสไลด์ย้อนกลับ.PressedImage"), System.Drawing.Image)
        Me.Button_เล่นสไลด์ย้อนกลับ.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltLeftArrow)
        Me.Button_เล่นสไลด์ย้อนกลับ.SubItemsExpandWidth = 14
        Me.Button_เล่นสไลด์ย้อนกลับ.Text = "<<"
        Me.Button_เล่นสไลด์ย้อนกลับ.Tooltip = "Slide backwards. เล่นสไลด์กลับ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.ContextMenuStrip = Me.ContextMenuStrip3
        Me.GroupBox1.Controls.Add(Me.RibbonBar4)
        Me.GroupBox1.Controls.Add(Me.RibbonBar11)
        Me.GroupBox1.Controls.Add(RibbonBar6)
        Me.GroupBox1.Controls.Add(Me.RibbonBar7)
        Me.GroupBox1.Controls.Add(Me.RibbonBar10)
        Me.GroupBox1.Controls.Add(Me.RibbonBar9)
        Me.GroupBox1.Controls.Add(Me.RibbonBar5)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 331)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(519, 64)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ซอนปมเลนสไลดToolStripMenuItem1, Me.โชวปมเลนสไลดToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(154, 48)
        '
        'ซอนปมเลนสไลดToolStripMenuItem1
        '
        Me.ซอนปมเลนสไลดToolStripMenuItem1.Name = "ซอนปมเลนสไลดToolStripMenuItem1"
        Me.ซอนปมเลนสไลดToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.ซอนปมเลนสไลดToolStripMenuItem1.Text = "ซ่อนปุ่มเล่นสไลด์"
        '
        'โชวปมเลนสไลดToolStripMenuItem
        '
        Me.โชวปมเลนสไลดToolStripMenuItem.Name = "โชวปมเลนสไลดToolStripMenuItem"
        Me.โชวปมเลนสไลดToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.โชวปมเลนสไลดToolStripMenuItem.Text = "โชว์ปุ่มเล่นสไลด์"
        '
        'RibbonBar6
        '
        RibbonBar6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        RibbonBar6.AutoOverflowEnabled = True
        RibbonBar6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        RibbonBar6.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Time_Label})
        RibbonBar6.Location = New System.Drawing.Point(180, 13)
        RibbonBar6.Name = "RibbonBar6"
        RibbonBar6.Size = New System.Drawing.Size(72, 47)
        RibbonBar6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        RibbonBar6.TabIndex = 2
        RibbonBar6.Text = "เวลาที่ใช้"
        '
        'RibbonBar6.TitleStyleMouseOver
        '
        RibbonBar6.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        RibbonBar6.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        RibbonBar6.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        RibbonBar6.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'Time_Label
        '
        Me.Time_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Time_Label.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Time_Label.Name = "Time_Label"
        Me.Time_Label.Text = "00.00"
        '
        'RibbonBar7
        '
        Me.RibbonBar7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RibbonBar7.AutoOverflowEnabled = True
        Me.RibbonBar7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar7.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ข้อที่ทำถูก})
        Me.RibbonBar7.Location = New System.Drawing.Point(92, 13)
        Me.RibbonBar7.Name = "RibbonBar7"
        Me.RibbonBar7.Size = New System.Drawing.Size(43, 47)
        Me.RibbonBar7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar7.TabIndex = 2
        Me.RibbonBar7.Text = "ทำถูก"
        '
        'RibbonBar7.TitleStyleMouseOver
        '
        Me.RibbonBar7.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar7.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar7.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar7.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'RibbonBar10
        '
        Me.RibbonBar10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RibbonBar10.AutoOverflowEnabled = True
        Me.RibbonBar10.ContextMenuStrip = Me.ContextMenuStrip3
        Me.RibbonBar10.Controls.Add(Me.หน่วงเวลา)
        Me.RibbonBar10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar10.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_เล่นสไลด์ย้อนกลับ, Me.Button_หยุดเล่นสไลด์, Me.Button_เล่นสไลด์ถัดไป})
        Me.RibbonBar10.Location = New System.Drawing.Point(358, 13)
        Me.RibbonBar10.Name = "RibbonBar10"
        Me.RibbonBar10.Size = New System.Drawing.Size(160, 47)
        Me.RibbonBar10.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar10.TabIndex = 2
        Me.RibbonBar10.Text = "       เล่นสไลด์       หน่วงเวลา"
        '
        'RibbonBar10.TitleStyleMouseOver
        '
        Me.RibbonBar10.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar10.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar10.TitleStyleMouseOver.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonBar10.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar10.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'Button_เล่นสไลด์ถัดไป
        '
        Me.Button_เล่นสไลด์ถัดไป.HoverImage = CType(resources.GetObject("Button_เล่นสไลด์ถัดไป.HoverImage"), System.Drawing.Image)
        Me.Button_เล่นสไลด์ถัดไป.Image = CType(resources.GetObject("Button_เล่นสไลด์ถัดไป.Image"), System.Drawing.Image)
        Me.Button_เล่นสไลด์ถัดไป.ImagePaddingHorizontal = 8
        Me.Button_เล่นสไลด์ถัดไป.Name = "Button_เล่นสไลด์ถัดไป"
        Me.Button_เล่นสไลด์ถัดไป.PressedImage = CType(resources.GetObject("Button_เล่นสไลด์ถัดไป.PressedImage"), System.Drawing.Image)
        Me.Button_เล่นสไลด์ถัดไป.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltRightArrow)
        Me.Button_เล่นสไลด์ถัดไป.SubItemsExpandWidth = 14
        Me.Button_เล่นสไลด์ถัดไป.Text = ">>"
        Me.Button_เล่นสไลด์ถัดไป.Tooltip = " Next slide. เล่นสไลด์ถัดไป"
        '
        'RibbonBar9
        '
        Me.RibbonBar9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RibbonBar9.AutoOverflowEnabled = True
        Me.RibbonBar9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar9.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ข้อที่ทำผิด})
        Me.RibbonBar9.Location = New System.Drawing.Point(136, 13)
        Me.RibbonBar9.Name = "RibbonBar9"
        Me.RibbonBar9.Size = New System.Drawing.Size(43, 47)
        Me.RibbonBar9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar9.TabIndex = 2
        Me.RibbonBar9.Text = "ทำผิด"
        '
        'RibbonBar9.TitleStyleMouseOver
        '
        Me.RibbonBar9.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar9.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar9.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar9.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'ข้อที่ทำผิด
        '
        Me.ข้อที่ทำผิด.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ข้อที่ทำผิด.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ข้อที่ทำผิด.Name = "ข้อที่ทำผิด"
        Me.ข้อที่ทำผิด.Text = "0"
        '
        'RibbonBar5
        '
        Me.RibbonBar5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RibbonBar5.AutoOverflowEnabled = True
        Me.RibbonBar5.ContextMenuStrip = Me.ContextMenuStrip3
        Me.RibbonBar5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_ย้อนกลับ, Me.Button_กลับไปข้อแรก, Me.Button_ข้อถัดไป})
        Me.RibbonBar5.Location = New System.Drawing.Point(252, 13)
        Me.RibbonBar5.Name = "RibbonBar5"
        Me.RibbonBar5.Size = New System.Drawing.Size(105, 47)
        Me.RibbonBar5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar5.TabIndex = 2
        Me.RibbonBar5.Text = "กลับ   หยุด   ถัดไป"
        '
        'RibbonBar5.TitleStyleMouseOver
        '
        Me.RibbonBar5.TitleStyleMouseOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar5.TitleStyleMouseOver.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.RibbonBar5.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar5.TitleStyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'Button_ย้อนกลับ
        '
        Me.Button_ย้อนกลับ.HoverImage = CType(resources.GetObject("Button_ย้อนกลับ.HoverImage"), System.Drawing.Image)
        Me.Button_ย้อนกลับ.Image = CType(resources.GetObject("Button_ย้อนกลับ.Image"), System.Drawing.Image)
        Me.Button_ย้อนกลับ.ImagePaddingHorizontal = 8
        Me.Button_ย้อนกลับ.Name = "Button_ย้อนกลับ"
        Me.Button_ย้อนกลับ.PressedImage = CType(resources.GetObject("Button_ย้อนกลับ.PressedImage"), System.Drawing.Image)
        Me.Button_ย้อนกลับ.Shortcuts.Add(CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left, DevComponents.DotNetBar.eShortcut))
        Me.Button_ย้อนกลับ.SubItemsExpandWidth = 14
        Me.Button_ย้อนกลับ.Tooltip = "Back. ย้อนกลับ"
        '
        'Button_กลับไปข้อแรก
        '
        Me.Button_กลับไปข้อแรก.HoverImage = CType(resources.GetObject("Button_กลับไปข้อแรก.HoverImage"), System.Drawing.Image)
        Me.Button_กลับไปข้อแรก.Image = CType(resources.GetObject("Button_กลับไปข้อแรก.Image"), System.Drawing.Image)
        Me.Button_กลับไปข้อแรก.ImagePaddingHorizontal = 8
        Me.Button_กลับไปข้อแรก.Name = "Button_กลับไปข้อแรก"
        Me.Button_กลับไปข้อแรก.PressedImage = CType(resources.GetObject("Button_กลับไปข้อแรก.PressedImage"), System.Drawing.Image)
        Me.Button_กลับไปข้อแรก.Shortcuts.Add(CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up, DevComponents.DotNetBar.eShortcut))
        Me.Button_กลับไปข้อแรก.Shortcuts.Add(CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Down, DevComponents.DotNetBar.eShortcut))
        Me.Button_กลับไปข้อแรก.SubItemsExpandWidth = 14
        Me.Button_กลับไปข้อแรก.Tooltip = "Stop. หยุดที่ข้อแรก"
        '
        'Button_ข้อถัดไป
        '
        Me.Button_ข้อถัดไป.HoverImage = CType(resources.GetObject("Button_ข้อถัดไป.HoverImage"), System.Drawing.Image)
        Me.Button_ข้อถัดไป.Image = CType(resources.GetObject("Button_ข้อถัดไป.Image"), System.Drawing.Image)
        Me.Button_ข้อถัดไป.ImagePaddingHorizontal = 8
        Me.Button_ข้อถัดไป.Name = "Button_ข้อถัดไป"
        Me.Button_ข้อถัดไป.PressedImage = CType(resources.GetObject("Button_ข้อถัดไป.PressedImage"), System.Drawing.Image)
        Me.Button_ข้อถัดไป.Shortcuts.Add(CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right, DevComponents.DotNetBar.eShortcut))
        Me.Button_ข้อถัดไป.SubItemsExpandWidth = 14
        Me.Button_ข้อถัดไป.Tooltip = "Next. ถัดไป"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupPanel1.AutoSize = True
        Me.GroupPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.ButtonShadow
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.GroupBox1)
        Me.GroupPanel1.Controls.Add(Me.TextBox1)
        Me.GroupPanel1.Controls.Add(Me.Label5)
        Me.GroupPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(13, 137)
        Me.GroupPanel1.MaximumSize = New System.Drawing.Size(524, 520)
        Me.GroupPanel1.MinimumSize = New System.Drawing.Size(523, 418)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(524, 418)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.SystemColors.Control
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 2
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.Style.TextShadowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(132, Byte), Integer))
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.StyleMouseDown.BackColor2 = System.Drawing.SystemColors.Control
        Me.GroupPanel1.StyleMouseDown.BorderGradientAngle = 100
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.StyleMouseOver.BackColor2 = System.Drawing.SystemColors.Control
        Me.GroupPanel1.StyleMouseOver.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupPanel1.StyleMouseOver.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupPanel1.TabIndex = 16
        Me.GroupPanel1.Text = "                           DORTAZA Typing Word And Memory. " & _
            " V. 1.0                              .                 "
        '
        'ContextMenuThreeWord
        '
        Me.ContextMenuThreeWord.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.เปลยนขนาดขอความToolStripMenuItem, Me.Tool_can, Me.StripMenuCurrect3})
        Me.ContextMenuThreeWord.Name = "ContextMenuThreeWord"
        Me.ContextMenuThreeWord.Size = New System.Drawing.Size(182, 75)
        '
        'เปลยนขนาดขอความToolStripMenuItem
        '
        Me.เปลยนขนาดขอความToolStripMenuItem.Name = "เปลยนขนาดขอความToolStripMenuItem"
        Me.เปลยนขนาดขอความToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.เปลยนขนาดขอความToolStripMenuItem.Text = "เปลี่ยนขนาดข้อความ"
        '
        'Tool_can
        '
        Me.Tool_can.Items.AddRange(New Object() {" ", "--", "_", "__", "_ _", "/", "//", "\", "\\", "=", "==", ".", ". .", ". . .", "|", "||", "| |", """", """ """, ":", "::", ":::", ": :", ": : :", "<", "<<", "< <", ">", ">>", "> >", "^", "^^", "^ ^", "^_^", ":)", """-"""})
        Me.Tool_can.Name = "Tool_can"
        Me.Tool_can.Size = New System.Drawing.Size(121, 23)
        Me.Tool_can.Text = "ตัวคั่นคำศัพท์"
        '
        'StripMenuCurrect3
        '
        Me.StripMenuCurrect3.CheckOnClick = True
        Me.StripMenuCurrect3.Name = "StripMenuCurrect3"
        Me.StripMenuCurrect3.Size = New System.Drawing.Size(181, 22)
        Me.StripMenuCurrect3.Text = "ลบทั้งหมดเมื่อพิมพ์ผิด"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.เปลยนขนาดคำศพทToolStripMenuItem, Me.StripMenuCurrect2})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(176, 48)
        '
        'เปลยนขนาดคำศพทToolStripMenuItem
        '
        Me.เปลยนขนาดคำศพทToolStripMenuItem.Image = CType(resources.GetObject("เปลยนขนาดคำศพทToolStripMenuItem.Image"), System.Drawing.Image)
        Me.เปลยนขนาดคำศพทToolStripMenuItem.Name = "เปลยนขนาดคำศพทToolStripMenuItem"
        Me.เปลยนขนาดคำศพทToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.เปลยนขนาดคำศพทToolStripMenuItem.Text = "เปลี่ยนขนาดคำศัพท์"
        '
        'StripMenuCurrect2
        '
        Me.StripMenuCurrect2.CheckOnClick = True
        Me.StripMenuCurrect2.Name = "StripMenuCurrect2"
        Me.StripMenuCurrect2.Size = New System.Drawing.Size(175, 22)
        Me.StripMenuCurrect2.Text = "ลบทั้งหมดเมื่อพิมพ์ผิด"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 194)
        Me.TextBox1.MaxLength = 120
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(512, 109)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(216, 26)
        '
        'เปลยนขนาดและแบบตวอกษรToolStripMenuItem1
        '
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem1.Image = CType(resources.GetObject("เปลยนขนาดและแบบตวอกษรToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem1.Name = "เปลยนขนาดและแบบตวอกษรToolStripMenuItem1"
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem1.Text = "เปลี่ยนขนาดและแบบตัวอักษร"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem, Me.ฟงเสยงToolStripMenuItem, Me.สะกดคำศพทToolStripMenuItem, Me.StripMenuCurrect})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(216, 92)
        '
        'เปลยนขนาดและแบบตวอกษรToolStripMenuItem
        '
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem.Image = CType(resources.GetObject("เปลยนขนาดและแบบตวอกษรToolStripMenuItem.Image"), System.Drawing.Image)
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem.Name = "เปลยนขนาดและแบบตวอกษรToolStripMenuItem"
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.เปลยนขนาดและแบบตวอกษรToolStripMenuItem.Text = "เปลี่ยนขนาดและแบบตัวอักษร"
        '
        'ฟงเสยงToolStripMenuItem
        '
        Me.ฟงเสยงToolStripMenuItem.Image = CType(resources.GetObject("ฟงเสยงToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ฟงเสยงToolStripMenuItem.Name = "ฟงเสยงToolStripMenuItem"
        Me.ฟงเสยงToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.ฟงเสยงToolStripMenuItem.Text = "ฟังเสียง"
        '
        'สะกดคำศพทToolStripMenuItem
        '
        Me.สะกดคำศพทToolStripMenuItem.Image = CType(resources.GetObject("สะกดคำศพทToolStripMenuItem.Image"), System.Drawing.Image)
        Me.สะกดคำศพทToolStripMenuItem.Name = "สะกดคำศพทToolStripMenuItem"
        Me.สะกดคำศพทToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.สะกดคำศพทToolStripMenuItem.Text = "สะกดคำศัพท์"
        '
        'StripMenuCurrect
        '
        Me.StripMenuCurrect.CheckOnClick = True
        Me.StripMenuCurrect.Name = "StripMenuCurrect"
        Me.StripMenuCurrect.Size = New System.Drawing.Size(215, 22)
        Me.StripMenuCurrect.Text = "ลบทั้งหมดเมื่อพิมพ์ผิด"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(-1, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(512, 112)
        Me.Label5.TabIndex = 0
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "สีดำ"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "สีดำฟ้าใส"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "สีเทา"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "สีฟ้า"
        '
        'ColorPicker_สีคำศัพท์กระพริบเมื่อพิมพ์
        '
        Me.ColorPicker_สีคำศัพท์กระพริบเมื่อพิมพ์.ImagePaddingHorizontal = 8
        Me.ColorPicker_สีคำศัพท์กระพริบเมื่อพิมพ์.Name = "ColorPicker_สีคำศัพท์กระพริบเมื่อพิมพ์"
        Me.ColorPicker_สีคำศัพท์กระพริบเมื่อพิมพ์.Text = "สีกระพริบคำศัพท์"
        '
        'Timer_แสดงเวลาปัจจุบันเครื่อง
        '
        Me.Timer_แสดงเวลาปัจจุบันเครื่อง.Enabled = True
        Me.Timer_แสดงเวลาปัจจุบันเครื่อง.Interval = 1000
        Me.Timer_แสดงเวลาปัจจุบันเครื่อง.SynchronizingObject = Me
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "DORTAZA Typing Word And Memory. V.1.0"
        Me.NotifyIcon1.BalloonTipTitle = "DORTAZA Typing Word And Memory V. 1.0"
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenu_NotifyIcon
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "DORTAZA Typing Word And Memory V. 1.0"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenu_NotifyIcon
        '
        Me.ContextMenu_NotifyIcon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.HideToolStripMenuItem, Me.ZalriroToolStripMenuItem, Me.NaoNiccomToolStripMenuItem, Me.CToolStripMenuItem})
        Me.ContextMenu_NotifyIcon.Name = "ContextMenu_NotifyIcon"
        Me.ContextMenu_NotifyIcon.Size = New System.Drawing.Size(137, 114)
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ShowToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HideToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'ZalriroToolStripMenuItem
        '
        Me.ZalriroToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ZalriroToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ZalriroToolStripMenuItem.Image = CType(resources.GetObject("ZalriroToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZalriroToolStripMenuItem.Name = "ZalriroToolStripMenuItem"
        Me.ZalriroToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ZalriroToolStripMenuItem.Text = "DORTAZA"
        '
        'IxriroNiccomToolStripMenuItem
        '
        Me.NaoNiccomToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NaoNiccomToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NaoNiccomToolStripMenuItem.Image = CType(resources.GetObject("IxriroNiccomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NaoNiccomToolStripMenuItem.Name = "IxriroNiccomToolStripMenuItem"
        Me.NaoNiccomToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.NaoNiccomToolStripMenuItem.Text = "dortaza.com"
        '
        'CToolStripMenuItem
        '
        Me.CToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CToolStripMenuItem.Image = CType(resources.GetObject("CToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        Me.CToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.CToolStripMenuItem.Text = "Close"
        '
        'Timer_ข้อความวิ่ง
        '
        Me.Timer_ข้อความวิ่ง.Enabled = True
        Me.Timer_ข้อความวิ่ง.Interval = 1
        Me.Timer_ข้อความวิ่ง.SynchronizingObject = Me
        '
        'ColorPickerDropDown16
        '
        Me.ColorPickerDropDown16.ImagePaddingHorizontal = 8
        Me.ColorPickerDropDown16.Name = "ColorPickerDropDown16"
        Me.ColorPickerDropDown16.Text = "ColorPickerDropDown16"
        '
        'Timer6_สไลด์คำศัพท์
        '
        Me.Timer6_สไลด์คำศัพท์.Interval = 1
        '
        'ColorPickerDropDown14
        '
        Me.ColorPickerDropDown14.ImagePaddingHorizontal = 8
        Me.ColorPickerDropDown14.Name = "ColorPickerDropDown14"
        Me.ColorPickerDropDown14.Text = "ColorPickerDropDown14"
        '
        'Timer6_สไลด์ข้อความกลับ
        '
        Me.Timer6_สไลด์ข้อความกลับ.Interval = 1
        '
        'ColorPickerDropDown4
        '
        Me.ColorPickerDropDown4.ImagePaddingHorizontal = 8
        Me.ColorPickerDropDown4.Name = "ColorPickerDropDown4"
        Me.ColorPickerDropDown4.Text = "ColorPickerDropDown4"
        '
        'Timer7_สุ่มเปลี่ยนสีข้อความ
        '
        Me.Timer7_สุ่มเปลี่ยนสีข้อความ.Interval = 200
        '
        'Timer7_แสดงข้อความทีละตัว
        '
        Me.Timer7_แสดงข้อความทีละตัว.Enabled = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ControlContainerItem2
        '
        Me.ControlContainerItem2.AllowItemResize = False
        Me.ControlContainerItem2.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem2.Name = "ControlContainerItem2"
        '
        'ToolTip1_Voic
        '
        Me.ToolTip1_Voic.AutomaticDelay = 1000
        '
        'LabelItem3
        '
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.Text = "LabelItem3"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "คำแปล"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "คำอ่าน"
        '
        'FontDialog2
        '
        Me.FontDialog2.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "คำศัพท์"
        '
        'FontDialog_เปลี่ยนแบบอักษรใต้ภาพ
        '
        Me.FontDialog_เปลี่ยนแบบอักษรใต้ภาพ.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'Label_คิดเป็นเปอร์เซ็น
        '
        Me.Label_คิดเป็นเปอร์เซ็น.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label_คิดเป็นเปอร์เซ็น.Name = "Label_คิดเป็นเปอร์เซ็น"
        Me.Label_คิดเป็นเปอร์เซ็น.Text = " 0  "
        '
        'ControlContainerItem1
        '
        Me.ControlContainerItem1.AllowItemResize = False
        Me.ControlContainerItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem1.Name = "ControlContainerItem1"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'FontDialog3_threeWord
        '
        Me.FontDialog3_threeWord.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.Timer1.SynchronizingObject = Me
        '
        'FontDialog1
        '
        Me.FontDialog1.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'GalleryContainer2
        '
        '
        '
        '
        Me.GalleryContainer2.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer2.EnableGalleryPopup = False
        Me.GalleryContainer2.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer2.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer2.MultiLine = False
        Me.GalleryContainer2.Name = "GalleryContainer2"
        Me.GalleryContainer2.PopupUsesStandardScrollbars = False
        '
        'LabelItem1
        '
        Me.LabelItem1.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem1.BorderType = DevComponents.DotNetBar.eBorderType.Line
        Me.LabelItem1.CanCustomize = False
        Me.LabelItem1.Name = "LabelItem1"
        '
        'TimerTimeNow
        '
        Me.TimerTimeNow.Enabled = True
        '
        'helpForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 606)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.GroupPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "helpForm2"
        Me.Text = "helpForm2"
        Me.RibbonControl1.ResumeLayout(False)
        Me.RibbonControl1.PerformLayout()
        Me.RibbonPanel5.ResumeLayout(False)
        Me.RibbonPanel3.ResumeLayout(False)
        Me.RibbonPanel4.ResumeLayout(False)
        Me.RibbonBar33.ResumeLayout(False)
        Me.RibbonPanel2.ResumeLayout(False)
        Me.RibbonPanel8.ResumeLayout(False)
        Me.RB_selectUpdownFont.ResumeLayout(False)
        Me.RibbonPanel1.ResumeLayout(False)
        Me.RibbonPanel6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.RibbonBar10.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.ContextMenuThreeWord.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Timer_แสดงเวลาปัจจุบันเครื่อง, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu_NotifyIcon.ResumeLayout(False)
        CType(Me.Timer_ข้อความวิ่ง, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
