Partial Class Form_VocabCreate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_VocabCreate))
        Me.ContextMenu_Vocab = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_Vocab_FongChang = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Vocab_Translate = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Vocab_VocabListen = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenu_Meaning = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_Meaning_FongChang = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenu_Word = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_Word_FontChang = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Word_WordListen = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.CTMI_Conversation = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_Conversation_SelectListen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSMI_ListenAll = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Conver_TranslateAll = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Conver_SeletcTranslate = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenu_Explanations = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_Explanations_SeletListen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSMI_SelectListenAll = New System.Windows.Forms.ToolStripMenuItem
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_VocabListen = New DevComponents.DotNetBar.ButtonItem
        Me.Button_WordListen = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonMeaning = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_ShowDataVocab = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar8 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_AddPicture = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar7 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_Del = New DevComponents.DotNetBar.ButtonItem
        Me.Button_Add = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar6 = New DevComponents.DotNetBar.RibbonBar
        Me.Button_Back = New DevComponents.DotNetBar.ButtonItem
        Me.Button_Next = New DevComponents.DotNetBar.ButtonItem
        Me.Button_Frist = New DevComponents.DotNetBar.ButtonItem
        Me.Button_Last = New DevComponents.DotNetBar.ButtonItem
        Me.Button_AddNewVocab = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_filename = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar5 = New DevComponents.DotNetBar.RibbonBar
        Me.CheckBox_TopForm = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar12 = New DevComponents.DotNetBar.RibbonBar
        Me.RibbonBar11 = New DevComponents.DotNetBar.RibbonBar
        Me.Office2007StartButton3 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer10 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem5 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer11 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer12 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem
        Me.GalleryContainer3 = New DevComponents.DotNetBar.GalleryContainer
        Me.LabelItem6 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem199 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem31 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem32 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer13 = New DevComponents.DotNetBar.ItemContainer
        Me.lb_sponser_open_file = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer15 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem68 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem69 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer32 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem13 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem
        Me.NaoNic = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonContact = New DevComponents.DotNetBar.ButtonItem
        Me.QatCustomizeItem1 = New DevComponents.DotNetBar.QatCustomizeItem
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip
        Me.txt_Vocab = New System.Windows.Forms.TextBox
        Me.PictureBox_picword = New System.Windows.Forms.PictureBox
        Me.ContextDeletePicture = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_PictureDel = New System.Windows.Forms.ToolStripMenuItem
        Me.txb_Word = New System.Windows.Forms.TextBox
        Me.txb_Meaning = New System.Windows.Forms.TextBox
        Me.Textbox_Conversation = New System.Windows.Forms.RichTextBox
        Me.Txb_Explanations = New System.Windows.Forms.RichTextBox
        Me.FontDialog2 = New System.Windows.Forms.FontDialog
        Me.FontDialog3 = New System.Windows.Forms.FontDialog
        Me.ContextMenucolor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.สขอความToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Tool2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Tool_VocabTotal = New System.Windows.Forms.ToolStripStatusLabel
        Me.Tool3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Tool_No = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label_No = New System.Windows.Forms.ToolStripStatusLabel
        Me.Tool1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip_Vocab = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip_Word = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip_Meaning = New System.Windows.Forms.ToolStripStatusLabel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ContextMenu_Vocab.SuspendLayout()
        Me.ContextMenu_Meaning.SuspendLayout()
        Me.ContextMenu_Word.SuspendLayout()
        Me.CTMI_Conversation.SuspendLayout()
        Me.ContextMenu_Explanations.SuspendLayout()
        Me.RibbonControl1.SuspendLayout()
        Me.RibbonPanel1.SuspendLayout()
        Me.RibbonPanel2.SuspendLayout()
        Me.RibbonPanel3.SuspendLayout()
        CType(Me.PictureBox_picword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextDeletePicture.SuspendLayout()
        Me.ContextMenucolor.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenu_Vocab
        '
        Me.ContextMenu_Vocab.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_Vocab_FongChang, Me.TSMI_Vocab_Translate, Me.TSMI_Vocab_VocabListen})
        Me.ContextMenu_Vocab.Name = "ContextMenu_แบบอักษร"
        Me.ContextMenu_Vocab.Size = New System.Drawing.Size(216, 70)
        '
        'TSMI_Vocab_FongChang
        '
        Me.TSMI_Vocab_FongChang.Image = CType(resources.GetObject("TSMI_Vocab_FongChang.Image"), System.Drawing.Image)
        Me.TSMI_Vocab_FongChang.Name = "TSMI_Vocab_FongChang"
        Me.TSMI_Vocab_FongChang.Size = New System.Drawing.Size(215, 22)
        Me.TSMI_Vocab_FongChang.Text = "เปลี่ยนขนาดและแบบตัวอักษร"
        '
        'TSMI_Vocab_Translate
        '
        Me.TSMI_Vocab_Translate.Image = CType(resources.GetObject("TSMI_Vocab_Translate.Image"), System.Drawing.Image)
        Me.TSMI_Vocab_Translate.Name = "TSMI_Vocab_Translate"
        Me.TSMI_Vocab_Translate.Size = New System.Drawing.Size(215, 22)
        Me.TSMI_Vocab_Translate.Text = "แปลโดยโปรแกรม"
        '
        'TSMI_Vocab_VocabListen
        '
        Me.TSMI_Vocab_VocabListen.Image = CType(resources.GetObject("TSMI_Vocab_VocabListen.Image"), System.Drawing.Image)
        Me.TSMI_Vocab_VocabListen.Name = "TSMI_Vocab_VocabListen"
        Me.TSMI_Vocab_VocabListen.Size = New System.Drawing.Size(215, 22)
        Me.TSMI_Vocab_VocabListen.Text = "ฟังเสียง"
        '
        'ContextMenu_Meaning
        '
        Me.ContextMenu_Meaning.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_Meaning_FongChang})
        Me.ContextMenu_Meaning.Name = "ContextMenuStrip2"
        Me.ContextMenu_Meaning.Size = New System.Drawing.Size(216, 26)
        '
        'TSMI_Meaning_FongChang
        '
        Me.TSMI_Meaning_FongChang.Image = CType(resources.GetObject("TSMI_Meaning_FongChang.Image"), System.Drawing.Image)
        Me.TSMI_Meaning_FongChang.Name = "TSMI_Meaning_FongChang"
        Me.TSMI_Meaning_FongChang.Size = New System.Drawing.Size(215, 22)
        Me.TSMI_Meaning_FongChang.Text = "เปลี่ยนขนาดและแบบตัวอักษร"
        '
        'ContextMenu_Word
        '
        Me.ContextMenu_Word.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_Word_FontChang, Me.TSMI_Word_WordListen})
        Me.ContextMenu_Word.Name = "ContextMenuStrip1"
        Me.ContextMenu_Word.Size = New System.Drawing.Size(216, 48)
        '
        'TSMI_Word_FontChang
        '
        Me.TSMI_Word_FontChang.Image = CType(resources.GetObject("TSMI_Word_FontChang.Image"), System.Drawing.Image)
        Me.TSMI_Word_FontChang.Name = "TSMI_Word_FontChang"
        Me.TSMI_Word_FontChang.Size = New System.Drawing.Size(215, 22)
        Me.TSMI_Word_FontChang.Text = "เปลี่ยนขนาดและแบบตัวอักษร"
        '
        'TSMI_Word_WordListen
        '
        Me.TSMI_Word_WordListen.Image = CType(resources.GetObject("TSMI_Word_WordListen.Image"), System.Drawing.Image)
        Me.TSMI_Word_WordListen.Name = "TSMI_Word_WordListen"
        Me.TSMI_Word_WordListen.Size = New System.Drawing.Size(215, 22)
        Me.TSMI_Word_WordListen.Text = "ฟังเสียง"
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'CTMI_Conversation
        '
        Me.CTMI_Conversation.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_Conversation_SelectListen, Me.ToolStripSeparator2, Me.TSMI_ListenAll, Me.TSMI_Conver_TranslateAll, Me.TSMI_Conver_SeletcTranslate})
        Me.CTMI_Conversation.Name = "ContextMenuVoic"
        Me.CTMI_Conversation.Size = New System.Drawing.Size(205, 98)
        '
        'TSMI_Conversation_SelectListen
        '
        Me.TSMI_Conversation_SelectListen.Image = CType(resources.GetObject("TSMI_Conversation_SelectListen.Image"), System.Drawing.Image)
        Me.TSMI_Conversation_SelectListen.Name = "TSMI_Conversation_SelectListen"
        Me.TSMI_Conversation_SelectListen.Size = New System.Drawing.Size(204, 22)
        Me.TSMI_Conversation_SelectListen.Text = "ฟังเสียงจากที่เลือก"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(201, 6)
        '
        'TSMI_ListenAll
        '
        Me.TSMI_ListenAll.Image = CType(resources.GetObject("TSMI_ListenAll.Image"), System.Drawing.Image)
        Me.TSMI_ListenAll.Name = "TSMI_ListenAll"
        Me.TSMI_ListenAll.Size = New System.Drawing.Size(204, 22)
        Me.TSMI_ListenAll.Text = "ฟังทั้งหมด"
        '
        'TSMI_Conver_TranslateAll
        '
        Me.TSMI_Conver_TranslateAll.Image = CType(resources.GetObject("TSMI_Conver_TranslateAll.Image"), System.Drawing.Image)
        Me.TSMI_Conver_TranslateAll.Name = "TSMI_Conver_TranslateAll"
        Me.TSMI_Conver_TranslateAll.Size = New System.Drawing.Size(204, 22)
        Me.TSMI_Conver_TranslateAll.Text = "แปลอังกฤษ >> ไทย ทั้งหมด"
        '
        'TSMI_Conver_SeletcTranslate
        '
        Me.TSMI_Conver_SeletcTranslate.Image = CType(resources.GetObject("TSMI_Conver_SeletcTranslate.Image"), System.Drawing.Image)
        Me.TSMI_Conver_SeletcTranslate.Name = "TSMI_Conver_SeletcTranslate"
        Me.TSMI_Conver_SeletcTranslate.Size = New System.Drawing.Size(204, 22)
        Me.TSMI_Conver_SeletcTranslate.Text = "แปลเฉพาะที่เลือก"
        '
        'ContextMenu_Explanations
        '
        Me.ContextMenu_Explanations.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_Explanations_SeletListen, Me.ToolStripSeparator1, Me.TSMI_SelectListenAll})
        Me.ContextMenu_Explanations.Name = "ContextMenuStrip3"
        Me.ContextMenu_Explanations.Size = New System.Drawing.Size(144, 54)
        '
        'TSMI_Explanations_SeletListen
        '
        Me.TSMI_Explanations_SeletListen.Image = CType(resources.GetObject("TSMI_Explanations_SeletListen.Image"), System.Drawing.Image)
        Me.TSMI_Explanations_SeletListen.Name = "TSMI_Explanations_SeletListen"
        Me.TSMI_Explanations_SeletListen.Size = New System.Drawing.Size(143, 22)
        Me.TSMI_Explanations_SeletListen.Text = "ฟังเสียงที่เลือก"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(140, 6)
        '
        'TSMI_SelectListenAll
        '
        Me.TSMI_SelectListenAll.Image = CType(resources.GetObject("TSMI_SelectListenAll.Image"), System.Drawing.Image)
        Me.TSMI_SelectListenAll.Name = "TSMI_SelectListenAll"
        Me.TSMI_SelectListenAll.Size = New System.Drawing.Size(143, 22)
        Me.TSMI_SelectListenAll.Text = "ฟังเสียงทั้งหมด"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AutoExpand = False
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel2)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Office2007StartButton3, Me.RibbonTabItem1, Me.RibbonTabItem2})
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Silver
        Me.RibbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl1.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.NaoNic, Me.ButtonContact, Me.QatCustomizeItem1})
        Me.RibbonControl1.Size = New System.Drawing.Size(697, 84)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 5
        Me.RibbonControl1.Text = "RibbonControl1"
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar1)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar2)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar8)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar7)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar6)
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPanel1.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel1.Size = New System.Drawing.Size(697, 57)
        Me.RibbonPanel1.TabIndex = 1
        '
        'RibbonBar1
        '
        Me.RibbonBar1.AutoOverflowEnabled = True
        Me.RibbonBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_VocabListen, Me.Button_WordListen, Me.ButtonMeaning})
        Me.RibbonBar1.Location = New System.Drawing.Point(433, 0)
        Me.RibbonBar1.MaximumSize = New System.Drawing.Size(248, 55)
        Me.RibbonBar1.MinimumSize = New System.Drawing.Size(248, 55)
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.RibbonBar1.Size = New System.Drawing.Size(248, 55)
        Me.RibbonBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar1.TabIndex = 10
        Me.RibbonBar1.Text = "Listen"
        '
        'Button_VocabListen
        '
        Me.Button_VocabListen.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Button_VocabListen.FixedSize = New System.Drawing.Size(0, 20)
        Me.Button_VocabListen.Image = CType(resources.GetObject("Button_VocabListen.Image"), System.Drawing.Image)
        Me.Button_VocabListen.ImagePaddingHorizontal = 8
        Me.Button_VocabListen.Name = "Button_VocabListen"
        Me.Button_VocabListen.PressedImage = CType(resources.GetObject("Button_VocabListen.PressedImage"), System.Drawing.Image)
        Me.Button_VocabListen.SubItemsExpandWidth = 14
        Me.Button_VocabListen.Text = "Vocab"
        Me.Button_VocabListen.Tooltip = "Sound Vocab"
        '
        'Button_WordListen
        '
        Me.Button_WordListen.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Button_WordListen.Image = CType(resources.GetObject("Button_WordListen.Image"), System.Drawing.Image)
        Me.Button_WordListen.ImagePaddingHorizontal = 8
        Me.Button_WordListen.Name = "Button_WordListen"
        Me.Button_WordListen.PressedImage = CType(resources.GetObject("Button_WordListen.PressedImage"), System.Drawing.Image)
        Me.Button_WordListen.SubItemsExpandWidth = 14
        Me.Button_WordListen.Text = "Word"
        Me.Button_WordListen.Tooltip = "Sound Word"
        '
        'ButtonMeaning
        '
        Me.ButtonMeaning.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonMeaning.Image = CType(resources.GetObject("ButtonMeaning.Image"), System.Drawing.Image)
        Me.ButtonMeaning.ImagePaddingHorizontal = 8
        Me.ButtonMeaning.Name = "ButtonMeaning"
        Me.ButtonMeaning.PressedImage = CType(resources.GetObject("ButtonMeaning.PressedImage"), System.Drawing.Image)
        Me.ButtonMeaning.SubItemsExpandWidth = 14
        Me.ButtonMeaning.Text = "Meaning"
        Me.ButtonMeaning.Tooltip = "Sound Meaning"
        '
        'RibbonBar2
        '
        Me.RibbonBar2.AutoOverflowEnabled = True
        Me.RibbonBar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_ShowDataVocab})
        Me.RibbonBar2.Location = New System.Drawing.Point(383, 0)
        Me.RibbonBar2.MaximumSize = New System.Drawing.Size(50, 55)
        Me.RibbonBar2.MinimumSize = New System.Drawing.Size(50, 55)
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.RibbonBar2.Size = New System.Drawing.Size(50, 55)
        Me.RibbonBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar2.TabIndex = 8
        Me.RibbonBar2.Text = "Vocab"
        '
        'Button_ShowDataVocab
        '
        Me.Button_ShowDataVocab.Image = CType(resources.GetObject("Button_ShowDataVocab.Image"), System.Drawing.Image)
        Me.Button_ShowDataVocab.ImagePaddingHorizontal = 8
        Me.Button_ShowDataVocab.Name = "Button_ShowDataVocab"
        Me.Button_ShowDataVocab.SubItemsExpandWidth = 14
        Me.Button_ShowDataVocab.Text = "Button_ShowDataVocab"
        Me.Button_ShowDataVocab.Tooltip = "Preview Vocab "
        '
        'RibbonBar8
        '
        Me.RibbonBar8.AutoOverflowEnabled = True
        Me.RibbonBar8.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar8.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_AddPicture, Me.ButtonItem4})
        Me.RibbonBar8.Location = New System.Drawing.Point(293, 0)
        Me.RibbonBar8.MaximumSize = New System.Drawing.Size(49, 55)
        Me.RibbonBar8.MinimumSize = New System.Drawing.Size(90, 55)
        Me.RibbonBar8.Name = "RibbonBar8"
        Me.RibbonBar8.Size = New System.Drawing.Size(90, 55)
        Me.RibbonBar8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar8.TabIndex = 5
        Me.RibbonBar8.Text = "Picture"
        '
        'Button_AddPicture
        '
        Me.Button_AddPicture.HoverImage = CType(resources.GetObject("Button_AddPicture.HoverImage"), System.Drawing.Image)
        Me.Button_AddPicture.Image = CType(resources.GetObject("Button_AddPicture.Image"), System.Drawing.Image)
        Me.Button_AddPicture.ImagePaddingHorizontal = 8
        Me.Button_AddPicture.Name = "Button_AddPicture"
        Me.Button_AddPicture.SubItemsExpandWidth = 14
        Me.Button_AddPicture.Text = "ButtonItem28"
        Me.Button_AddPicture.Tooltip = "Add Picture"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.ImagePaddingHorizontal = 8
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.SubItemsExpandWidth = 14
        Me.ButtonItem4.Text = "ButtonItem4"
        Me.ButtonItem4.Tooltip = "Delete Picture"
        '
        'RibbonBar7
        '
        Me.RibbonBar7.AutoOverflowEnabled = True
        Me.RibbonBar7.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar7.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_Del, Me.Button_Add})
        Me.RibbonBar7.Location = New System.Drawing.Point(203, 0)
        Me.RibbonBar7.MaximumSize = New System.Drawing.Size(90, 55)
        Me.RibbonBar7.MinimumSize = New System.Drawing.Size(90, 55)
        Me.RibbonBar7.Name = "RibbonBar7"
        Me.RibbonBar7.Size = New System.Drawing.Size(90, 55)
        Me.RibbonBar7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar7.TabIndex = 4
        Me.RibbonBar7.Text = "Delete / Add"
        '
        'Button_Del
        '
        Me.Button_Del.Image = CType(resources.GetObject("Button_Del.Image"), System.Drawing.Image)
        Me.Button_Del.ImagePaddingHorizontal = 8
        Me.Button_Del.Name = "Button_Del"
        Me.Button_Del.SubItemsExpandWidth = 14
        Me.Button_Del.Text = "ButtonItem19"
        Me.Button_Del.Tooltip = "Delete Vocab"
        '
        'Button_Add
        '
        Me.Button_Add.Image = CType(resources.GetObject("Button_Add.Image"), System.Drawing.Image)
        Me.Button_Add.ImagePaddingHorizontal = 8
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.SubItemsExpandWidth = 14
        Me.Button_Add.Text = "ButtonItem25"
        Me.Button_Add.Tooltip = "Add Vocab To File"
        '
        'RibbonBar6
        '
        Me.RibbonBar6.AutoOverflowEnabled = True
        Me.RibbonBar6.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar6.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_Back, Me.Button_Next, Me.Button_Frist, Me.Button_Last, Me.Button_AddNewVocab})
        Me.RibbonBar6.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar6.MaximumSize = New System.Drawing.Size(88, 55)
        Me.RibbonBar6.MinimumSize = New System.Drawing.Size(200, 55)
        Me.RibbonBar6.Name = "RibbonBar6"
        Me.RibbonBar6.Size = New System.Drawing.Size(200, 55)
        Me.RibbonBar6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar6.TabIndex = 3
        Me.RibbonBar6.Text = "     Back / Next"
        Me.RibbonBar6.TitleStyle.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.RibbonBar6.TitleStyleMouseOver.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        'Button_Back
        '
        Me.Button_Back.Image = CType(resources.GetObject("Button_Back.Image"), System.Drawing.Image)
        Me.Button_Back.ImagePaddingHorizontal = 8
        Me.Button_Back.Name = "Button_Back"
        Me.Button_Back.SubItemsExpandWidth = 14
        Me.Button_Back.Text = "ButtonItem26"
        Me.Button_Back.Tooltip = "Back"
        '
        'Button_Next
        '
        Me.Button_Next.Image = CType(resources.GetObject("Button_Next.Image"), System.Drawing.Image)
        Me.Button_Next.ImagePaddingHorizontal = 8
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.SubItemsExpandWidth = 14
        Me.Button_Next.Text = "ButtonItem27"
        Me.Button_Next.Tooltip = "Next"
        '
        'Button_Frist
        '
        Me.Button_Frist.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.Button_Frist.FontBold = True
        Me.Button_Frist.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button_Frist.ImagePaddingHorizontal = 8
        Me.Button_Frist.Name = "Button_Frist"
        Me.Button_Frist.SubItemsExpandWidth = 14
        Me.Button_Frist.Text = "First "
        Me.Button_Frist.Tooltip = "First "
        '
        'Button_Last
        '
        Me.Button_Last.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.Button_Last.FontBold = True
        Me.Button_Last.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Last.ImagePaddingHorizontal = 8
        Me.Button_Last.Name = "Button_Last"
        Me.Button_Last.SubItemsExpandWidth = 14
        Me.Button_Last.Text = "Last"
        Me.Button_Last.Tooltip = "Last"
        '
        'Button_AddNewVocab
        '
        Me.Button_AddNewVocab.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.Button_AddNewVocab.FontBold = True
        Me.Button_AddNewVocab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_AddNewVocab.ImagePaddingHorizontal = 8
        Me.Button_AddNewVocab.Name = "Button_AddNewVocab"
        Me.Button_AddNewVocab.SubItemsExpandWidth = 14
        Me.Button_AddNewVocab.Text = "Add New"
        Me.Button_AddNewVocab.Tooltip = "Add New"
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar3)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar5)
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel2.Size = New System.Drawing.Size(697, 57)
        Me.RibbonPanel2.TabIndex = 4
        Me.RibbonPanel2.Visible = False
        '
        'RibbonBar3
        '
        Me.RibbonBar3.AutoOverflowEnabled = True
        Me.RibbonBar3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar3.Enabled = False
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Label_filename})
        Me.RibbonBar3.Location = New System.Drawing.Point(103, 0)
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.RibbonBar3.Size = New System.Drawing.Size(100, 54)
        Me.RibbonBar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar3.TabIndex = 2
        Me.RibbonBar3.Text = "RibbonBar3"
        Me.RibbonBar3.Visible = False
        '
        'Label_filename
        '
        Me.Label_filename.Name = "Label_filename"
        '
        'RibbonBar5
        '
        Me.RibbonBar5.AutoOverflowEnabled = True
        Me.RibbonBar5.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBox_TopForm})
        Me.RibbonBar5.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar5.Name = "RibbonBar5"
        Me.RibbonBar5.Size = New System.Drawing.Size(100, 54)
        Me.RibbonBar5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar5.TabIndex = 1
        '
        'CheckBox_TopForm
        '
        Me.CheckBox_TopForm.Name = "CheckBox_TopForm"
        Me.CheckBox_TopForm.Text = "Form Top"
        '
        'RibbonPanel3
        '
        Me.RibbonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar12)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar11)
        Me.RibbonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.RibbonPanel3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel3.Size = New System.Drawing.Size(697, 82)
        Me.RibbonPanel3.TabIndex = 3
        '
        'RibbonBar12
        '
        Me.RibbonBar12.AutoOverflowEnabled = True
        Me.RibbonBar12.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar12.Location = New System.Drawing.Point(103, 0)
        Me.RibbonBar12.Name = "RibbonBar12"
        Me.RibbonBar12.Size = New System.Drawing.Size(100, 79)
        Me.RibbonBar12.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar12.TabIndex = 1
        '
        'RibbonBar11
        '
        Me.RibbonBar11.AutoOverflowEnabled = True
        Me.RibbonBar11.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar11.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar11.Name = "RibbonBar11"
        Me.RibbonBar11.Size = New System.Drawing.Size(100, 79)
        Me.RibbonBar11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar11.TabIndex = 0
        '
        'Office2007StartButton3
        '
        Me.Office2007StartButton3.AutoExpandOnClick = True
        Me.Office2007StartButton3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.TextOnlyAlways
        Me.Office2007StartButton3.CanCustomize = False
        Me.Office2007StartButton3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.Office2007StartButton3.FixedSize = New System.Drawing.Size(33, 20)
        Me.Office2007StartButton3.HotFontBold = True
        Me.Office2007StartButton3.HotForeColor = System.Drawing.Color.Red
        Me.Office2007StartButton3.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.Office2007StartButton3.Icon = CType(resources.GetObject("Office2007StartButton3.Icon"), System.Drawing.Icon)
        Me.Office2007StartButton3.ImagePaddingHorizontal = 2
        Me.Office2007StartButton3.ImagePaddingVertical = 2
        Me.Office2007StartButton3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.Office2007StartButton3.Name = "Office2007StartButton3"
        Me.Office2007StartButton3.PopupAnimation = DevComponents.DotNetBar.ePopupAnimation.SystemDefault
        Me.Office2007StartButton3.PopupFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Office2007StartButton3.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.Office2007StartButton3.PulseSpeed = 5
        Me.Office2007StartButton3.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.Office2007StartButton3.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.Office2007StartButton3.ShowSubItems = False
        Me.Office2007StartButton3.SplitButton = True
        Me.Office2007StartButton3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer10})
        Me.Office2007StartButton3.SubItemsExpandWidth = 5
        Me.Office2007StartButton3.Text = "Ixriro"
        Me.Office2007StartButton3.Tooltip = "Open File"
        '
        'ItemContainer10
        '
        '
        '
        '
        Me.ItemContainer10.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.ItemContainer10.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer10.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer10.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ItemContainer10.BackgroundStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemContainer10.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer10.Name = "ItemContainer10"
        Me.ItemContainer10.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem5, Me.ItemContainer11, Me.ItemContainer13, Me.ItemContainer15, Me.ItemContainer32})
        Me.ItemContainer10.Text = "dortaza.com"
        '
        'LabelItem5
        '
        Me.LabelItem5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelItem5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem5.Name = "LabelItem5"
        Me.LabelItem5.Text = "Dortaza Vocab : dortaza.com "
        '
        'ItemContainer11
        '
        '
        '
        '
        Me.ItemContainer11.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer11.ItemSpacing = 0
        Me.ItemContainer11.Name = "ItemContainer11"
        Me.ItemContainer11.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer12, Me.GalleryContainer3})
        '
        'ItemContainer12
        '
        '
        '
        '
        Me.ItemContainer12.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ItemContainer12.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemContainer12.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer12.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer12.MinimumSize = New System.Drawing.Size(150, 250)
        Me.ItemContainer12.Name = "ItemContainer12"
        Me.ItemContainer12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem18, Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem19, Me.ButtonItem20, Me.ButtonItem21, Me.ButtonItem22, Me.ButtonItem23})
        Me.ItemContainer12.Text = "dortaza.com"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem18.HoverImage = CType(resources.GetObject("ButtonItem18.HoverImage"), System.Drawing.Image)
        Me.ButtonItem18.Image = CType(resources.GetObject("ButtonItem18.Image"), System.Drawing.Image)
        Me.ButtonItem18.ImagePaddingHorizontal = 8
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.PressedImage = CType(resources.GetObject("ButtonItem18.PressedImage"), System.Drawing.Image)
        Me.ButtonItem18.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlO)
        Me.ButtonItem18.SubItemsExpandWidth = 24
        Me.ButtonItem18.Text = " Open File"
        Me.ButtonItem18.Tooltip = "  Open File Vocab.pio"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.ImagePaddingHorizontal = 8
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItemsExpandWidth = 14
        Me.ButtonItem1.Text = "  Save As"
        Me.ButtonItem1.Tooltip = "Save As"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.ImagePaddingHorizontal = 8
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.SubItemsExpandWidth = 14
        Me.ButtonItem2.Text = "  Save"
        Me.ButtonItem2.Tooltip = "Save"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem19.HoverImage = CType(resources.GetObject("ButtonItem19.HoverImage"), System.Drawing.Image)
        Me.ButtonItem19.Image = CType(resources.GetObject("ButtonItem19.Image"), System.Drawing.Image)
        Me.ButtonItem19.ImagePaddingHorizontal = 8
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.PressedImage = CType(resources.GetObject("ButtonItem19.PressedImage"), System.Drawing.Image)
        Me.ButtonItem19.Text = "   Download file"
        Me.ButtonItem19.Tooltip = "   Download file"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem20.Image = CType(resources.GetObject("ButtonItem20.Image"), System.Drawing.Image)
        Me.ButtonItem20.ImagePaddingHorizontal = 8
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Text = "  Share file"
        Me.ButtonItem20.Tooltip = "  Share file"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem21.HoverImage = CType(resources.GetObject("ButtonItem21.HoverImage"), System.Drawing.Image)
        Me.ButtonItem21.Image = CType(resources.GetObject("ButtonItem21.Image"), System.Drawing.Image)
        Me.ButtonItem21.ImagePaddingHorizontal = 8
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.PressedImage = CType(resources.GetObject("ButtonItem21.PressedImage"), System.Drawing.Image)
        Me.ButtonItem21.Text = "  Dortaza Vocab"
        Me.ButtonItem21.Tooltip = " dortaza.com "
        '
        'ButtonItem22
        '
        Me.ButtonItem22.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem22.HoverImage = CType(resources.GetObject("ButtonItem22.HoverImage"), System.Drawing.Image)
        Me.ButtonItem22.Image = CType(resources.GetObject("ButtonItem22.Image"), System.Drawing.Image)
        Me.ButtonItem22.ImagePaddingHorizontal = 8
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.PressedImage = CType(resources.GetObject("ButtonItem22.PressedImage"), System.Drawing.Image)
        Me.ButtonItem22.Text = "On Facebook"
        Me.ButtonItem22.Tooltip = "Like On Facebook"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.BeginGroup = True
        Me.ButtonItem23.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem23.Image = CType(resources.GetObject("ButtonItem23.Image"), System.Drawing.Image)
        Me.ButtonItem23.ImagePaddingHorizontal = 8
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.SubItemsExpandWidth = 24
        Me.ButtonItem23.Text = "  &Close"
        Me.ButtonItem23.Tooltip = " Close"
        '
        'GalleryContainer3
        '
        '
        '
        '
        Me.GalleryContainer3.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.GalleryContainer3.BackgroundStyle.BackColor2 = System.Drawing.SystemColors.ControlLight
        Me.GalleryContainer3.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GalleryContainer3.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer3.DefaultSize = New System.Drawing.Size(158, 370)
        Me.GalleryContainer3.EnableGalleryPopup = False
        Me.GalleryContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer3.MinimumSize = New System.Drawing.Size(156, 200)
        Me.GalleryContainer3.MultiLine = False
        Me.GalleryContainer3.Name = "GalleryContainer3"
        Me.GalleryContainer3.PopupUsesStandardScrollbars = False
        Me.GalleryContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem6, Me.ButtonItem199, Me.ButtonItem31, Me.ButtonItem32, Me.ButtonItem3})
        Me.GalleryContainer3.Text = "       "
        '
        'LabelItem6
        '
        Me.LabelItem6.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem6.BorderType = DevComponents.DotNetBar.eBorderType.Etched
        Me.LabelItem6.CanCustomize = False
        Me.LabelItem6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelItem6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelItem6.Name = "LabelItem6"
        Me.LabelItem6.PaddingBottom = 2
        Me.LabelItem6.PaddingTop = 2
        Me.LabelItem6.Stretch = True
        Me.LabelItem6.Text = "Sponser"
        '
        'ButtonItem199
        '
        Me.ButtonItem199.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem199.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonItem199.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem199.HoverImage = CType(resources.GetObject("ButtonItem199.HoverImage"), System.Drawing.Image)
        Me.ButtonItem199.Image = CType(resources.GetObject("ButtonItem199.Image"), System.Drawing.Image)
        Me.ButtonItem199.ImagePaddingHorizontal = 8
        Me.ButtonItem199.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem199.Name = "ButtonItem199"
        Me.ButtonItem199.Text = " 3 : 150 x 65"
        Me.ButtonItem199.Tooltip = " Dortaza Vocab V 1.0.3 "
        Me.ButtonItem199.Visible = False
        '
        'ButtonItem31
        '
        Me.ButtonItem31.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem31.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonItem31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem31.HoverImage = CType(resources.GetObject("ButtonItem31.HoverImage"), System.Drawing.Image)
        Me.ButtonItem31.Image = CType(resources.GetObject("ButtonItem31.Image"), System.Drawing.Image)
        Me.ButtonItem31.ImagePaddingHorizontal = 8
        Me.ButtonItem31.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem31.Name = "ButtonItem31"
        Me.ButtonItem31.Text = " 4 : 150 x 65"
        Me.ButtonItem31.Tooltip = " Dortaza Vocab V 1.0.3  "
        Me.ButtonItem31.Visible = False
        '
        'ButtonItem32
        '
        Me.ButtonItem32.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem32.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonItem32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem32.HoverImage = CType(resources.GetObject("ButtonItem32.HoverImage"), System.Drawing.Image)
        Me.ButtonItem32.Image = CType(resources.GetObject("ButtonItem32.Image"), System.Drawing.Image)
        Me.ButtonItem32.ImagePaddingHorizontal = 8
        Me.ButtonItem32.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem32.Name = "ButtonItem32"
        Me.ButtonItem32.Text = " 5 : 150 x 65"
        Me.ButtonItem32.Tooltip = " Dortaza Vocab V 1.0.3  "
        Me.ButtonItem32.Visible = False
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonItem3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem3.HoverImage = CType(resources.GetObject("ButtonItem3.HoverImage"), System.Drawing.Image)
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.ImagePaddingHorizontal = 8
        Me.ButtonItem3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = " 6 : 150 x 65"
        Me.ButtonItem3.Tooltip = " Dortaza Vocab V 1.0.3  "
        Me.ButtonItem3.Visible = False
        '
        'ItemContainer13
        '
        Me.ItemContainer13.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.ItemContainer13.Name = "ItemContainer13"
        Me.ItemContainer13.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lb_sponser_open_file})
        Me.ItemContainer13.Text = "    "
        '
        'lb_sponser_open_file
        '
        Me.lb_sponser_open_file.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.lb_sponser_open_file.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lb_sponser_open_file.ForeColor = System.Drawing.Color.Gray
        Me.lb_sponser_open_file.Name = "lb_sponser_open_file"
        Me.lb_sponser_open_file.Text = "       Dortaza Vocab V 1.0.3 : www.dortaza.com              "
        Me.lb_sponser_open_file.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lb_sponser_open_file.Width = 318
        '
        'ItemContainer15
        '
        Me.ItemContainer15.Name = "ItemContainer15"
        Me.ItemContainer15.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem68, Me.ButtonItem69})
        '
        'ButtonItem68
        '
        Me.ButtonItem68.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem68.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonItem68.HoverImage = CType(resources.GetObject("ButtonItem68.HoverImage"), System.Drawing.Image)
        Me.ButtonItem68.Image = CType(resources.GetObject("ButtonItem68.Image"), System.Drawing.Image)
        Me.ButtonItem68.ImagePaddingHorizontal = 8
        Me.ButtonItem68.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem68.Name = "ButtonItem68"
        Me.ButtonItem68.Text = " 1 : 150 x 65 Sponser Area"
        Me.ButtonItem68.Tooltip = "Sponser Area"
        '
        'ButtonItem69
        '
        Me.ButtonItem69.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem69.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonItem69.HoverImage = CType(resources.GetObject("ButtonItem69.HoverImage"), System.Drawing.Image)
        Me.ButtonItem69.Image = CType(resources.GetObject("ButtonItem69.Image"), System.Drawing.Image)
        Me.ButtonItem69.ImagePaddingHorizontal = 8
        Me.ButtonItem69.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem69.Name = "ButtonItem69"
        Me.ButtonItem69.Text = " 2 : 150 x 65 Sponser Area"
        Me.ButtonItem69.Tooltip = "Sponser Area"
        '
        'ItemContainer32
        '
        Me.ItemContainer32.Name = "ItemContainer32"
        Me.ItemContainer32.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem13})
        Me.ItemContainer32.Text = "    "
        '
        'LabelItem13
        '
        Me.LabelItem13.Name = "LabelItem13"
        Me.LabelItem13.Text = "Dortaza Vocab "
        Me.LabelItem13.Visible = False
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.Checked = True
        Me.RibbonTabItem1.ImagePaddingHorizontal = 8
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel1
        Me.RibbonTabItem1.Text = "Menu"
        '
        'RibbonTabItem2
        '
        Me.RibbonTabItem2.ImagePaddingHorizontal = 8
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Panel = Me.RibbonPanel2
        Me.RibbonTabItem2.Text = "Top"
        '
        'IxriroNic
        '
        Me.NaoNic.ImagePaddingHorizontal = 8
        Me.NaoNic.Name = "IxriroNic"
        Me.NaoNic.Text = "dortaza.com"
        '
        'ButtonContact
        '
        Me.ButtonContact.Image = CType(resources.GetObject("ButtonContact.Image"), System.Drawing.Image)
        Me.ButtonContact.ImagePaddingHorizontal = 8
        Me.ButtonContact.Name = "ButtonContact"
        '
        'QatCustomizeItem1
        '
        Me.QatCustomizeItem1.Name = "QatCustomizeItem1"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.CheckOnScreenPosition = False
        Me.SuperTooltip1.CheckTooltipPosition = False
        Me.SuperTooltip1.DefaultFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.SuperTooltip1.DelayTooltipHideDuration = 100
        Me.SuperTooltip1.ShowTooltipImmediately = True
        Me.SuperTooltip1.TooltipDuration = 5
        '
        'txt_Vocab
        '
        Me.txt_Vocab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Vocab.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Vocab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Vocab.ContextMenu = Nothing
        Me.txt_Vocab.ContextMenuStrip = Me.ContextMenu_Vocab
        Me.txt_Vocab.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vocab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_Vocab.Location = New System.Drawing.Point(5, 87)
        Me.txt_Vocab.MaxLength = 250
        Me.txt_Vocab.Name = "txt_Vocab"
        Me.txt_Vocab.Size = New System.Drawing.Size(343, 80)
        Me.SuperTooltip1.SetSuperTooltip(Me.txt_Vocab, New DevComponents.DotNetBar.SuperTooltipInfo("Vocab", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, False, New System.Drawing.Size(0, 0)))
        Me.txt_Vocab.TabIndex = 1
        '
        'PictureBox_picword
        '
        Me.PictureBox_picword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_picword.BackColor = System.Drawing.Color.White
        Me.PictureBox_picword.BackgroundImage = CType(resources.GetObject("PictureBox_picword.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_picword.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_picword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_picword.ContextMenuStrip = Me.ContextDeletePicture
        Me.PictureBox_picword.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_picword.Location = New System.Drawing.Point(352, 87)
        Me.PictureBox_picword.Name = "PictureBox_picword"
        Me.PictureBox_picword.Size = New System.Drawing.Size(345, 242)
        Me.PictureBox_picword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SuperTooltip1.SetSuperTooltip(Me.PictureBox_picword, New DevComponents.DotNetBar.SuperTooltipInfo("Add Picture", " Can not add animation.gif  ! ", ".JPEG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".jpg" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".gif" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".png", CType(resources.GetObject("PictureBox_picword.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.PictureBox_picword.TabIndex = 4
        Me.PictureBox_picword.TabStop = False
        '
        'ContextDeletePicture
        '
        Me.ContextDeletePicture.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_PictureDel})
        Me.ContextDeletePicture.Name = "ContextDeletePicture"
        Me.ContextDeletePicture.Size = New System.Drawing.Size(148, 26)
        '
        'TSMI_PictureDel
        '
        Me.TSMI_PictureDel.Name = "TSMI_PictureDel"
        Me.TSMI_PictureDel.Size = New System.Drawing.Size(147, 22)
        Me.TSMI_PictureDel.Text = "Delete Picture"
        '
        'txb_Word
        '
        Me.txb_Word.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txb_Word.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txb_Word.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb_Word.ContextMenu = Nothing
        Me.txb_Word.ContextMenuStrip = Me.ContextMenu_Word
        Me.txb_Word.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txb_Word.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txb_Word.Location = New System.Drawing.Point(5, 168)
        Me.txb_Word.MaxLength = 250
        Me.txb_Word.Name = "txb_Word"
        Me.txb_Word.Size = New System.Drawing.Size(343, 80)
        Me.SuperTooltip1.SetSuperTooltip(Me.txb_Word, New DevComponents.DotNetBar.SuperTooltipInfo("Word", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, True, False, New System.Drawing.Size(0, 0)))
        Me.txb_Word.TabIndex = 2
        '
        'txb_Meaning
        '
        Me.txb_Meaning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txb_Meaning.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txb_Meaning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb_Meaning.ContextMenu = Nothing
        Me.txb_Meaning.ContextMenuStrip = Me.ContextMenu_Meaning
        Me.txb_Meaning.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txb_Meaning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txb_Meaning.Location = New System.Drawing.Point(5, 249)
        Me.txb_Meaning.MaxLength = 250
        Me.txb_Meaning.Name = "txb_Meaning"
        Me.txb_Meaning.Size = New System.Drawing.Size(343, 80)
        Me.SuperTooltip1.SetSuperTooltip(Me.txb_Meaning, New DevComponents.DotNetBar.SuperTooltipInfo("Meaning", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.txb_Meaning.TabIndex = 3
        '
        'Textbox_Conversation
        '
        Me.Textbox_Conversation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Textbox_Conversation.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Textbox_Conversation.ContextMenuStrip = Me.CTMI_Conversation
        Me.Textbox_Conversation.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Textbox_Conversation.Location = New System.Drawing.Point(-2, 3)
        Me.Textbox_Conversation.MaxLength = 150000
        Me.Textbox_Conversation.Name = "Textbox_Conversation"
        Me.Textbox_Conversation.Size = New System.Drawing.Size(341, 153)
        Me.SuperTooltip1.SetSuperTooltip(Me.Textbox_Conversation, New DevComponents.DotNetBar.SuperTooltipInfo("Conversation", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Cyan, True, False, New System.Drawing.Size(0, 0)))
        Me.Textbox_Conversation.TabIndex = 5
        Me.Textbox_Conversation.Text = ""
        '
        'Txb_Explanations
        '
        Me.Txb_Explanations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txb_Explanations.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txb_Explanations.ContextMenuStrip = Me.ContextMenu_Explanations
        Me.Txb_Explanations.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txb_Explanations.Location = New System.Drawing.Point(2, 3)
        Me.Txb_Explanations.MaxLength = 150000
        Me.Txb_Explanations.Name = "Txb_Explanations"
        Me.Txb_Explanations.Size = New System.Drawing.Size(343, 153)
        Me.SuperTooltip1.SetSuperTooltip(Me.Txb_Explanations, New DevComponents.DotNetBar.SuperTooltipInfo("Explanations", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Cyan))
        Me.Txb_Explanations.TabIndex = 4
        Me.Txb_Explanations.Text = ""
        '
        'ContextMenucolor
        '
        Me.ContextMenucolor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.สขอความToolStripMenuItem})
        Me.ContextMenucolor.Name = "ContextMenucolor"
        Me.ContextMenucolor.Size = New System.Drawing.Size(119, 26)
        '
        'สขอความToolStripMenuItem
        '
        Me.สขอความToolStripMenuItem.Image = CType(resources.GetObject("สขอความToolStripMenuItem.Image"), System.Drawing.Image)
        Me.สขอความToolStripMenuItem.Name = "สขอความToolStripMenuItem"
        Me.สขอความToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.สขอความToolStripMenuItem.Text = "สีข้อความ"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(286, 126)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Black
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool2, Me.Tool_VocabTotal, Me.Tool3, Me.Tool_No, Me.Label_No, Me.Tool1, Me.ToolStrip_Vocab, Me.ToolStripStatusLabel2, Me.ToolStrip_Word, Me.ToolStripStatusLabel4, Me.ToolStrip_Meaning})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 492)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(697, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Tool2
        '
        Me.Tool2.ForeColor = System.Drawing.Color.Lime
        Me.Tool2.Name = "Tool2"
        Me.Tool2.Size = New System.Drawing.Size(76, 17)
        Me.Tool2.Text = "Vocab Total :"
        '
        'Tool_VocabTotal
        '
        Me.Tool_VocabTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Tool_VocabTotal.Name = "Tool_VocabTotal"
        Me.Tool_VocabTotal.Size = New System.Drawing.Size(13, 17)
        Me.Tool_VocabTotal.Text = "0"
        '
        'Tool3
        '
        Me.Tool3.ForeColor = System.Drawing.Color.Lime
        Me.Tool3.Name = "Tool3"
        Me.Tool3.Size = New System.Drawing.Size(26, 17)
        Me.Tool3.Text = "No."
        '
        'Tool_No
        '
        Me.Tool_No.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Tool_No.Name = "Tool_No"
        Me.Tool_No.Size = New System.Drawing.Size(13, 17)
        Me.Tool_No.Text = "1"
        '
        'Label_No
        '
        Me.Label_No.Name = "Label_No"
        Me.Label_No.Size = New System.Drawing.Size(13, 17)
        Me.Label_No.Text = "1"
        Me.Label_No.Visible = False
        '
        'Tool1
        '
        Me.Tool1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tool1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tool1.Name = "Tool1"
        Me.Tool1.Size = New System.Drawing.Size(10, 17)
        Me.Tool1.Text = ":"
        Me.Tool1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ToolStrip_Vocab
        '
        Me.ToolStrip_Vocab.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip_Vocab.ForeColor = System.Drawing.Color.Red
        Me.ToolStrip_Vocab.Name = "ToolStrip_Vocab"
        Me.ToolStrip_Vocab.Size = New System.Drawing.Size(40, 17)
        Me.ToolStrip_Vocab.Text = "Vocab"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStrip_Word
        '
        Me.ToolStrip_Word.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip_Word.ForeColor = System.Drawing.Color.Cyan
        Me.ToolStrip_Word.Name = "ToolStrip_Word"
        Me.ToolStrip_Word.Size = New System.Drawing.Size(36, 17)
        Me.ToolStrip_Word.Text = "Word"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStrip_Meaning
        '
        Me.ToolStrip_Meaning.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip_Meaning.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStrip_Meaning.Name = "ToolStrip_Meaning"
        Me.ToolStrip_Meaning.Size = New System.Drawing.Size(54, 17)
        Me.ToolStrip_Meaning.Text = "Meaning"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.DarkGray
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Location = New System.Drawing.Point(5, 330)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Txb_Explanations)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Textbox_Conversation)
        Me.SplitContainer1.Size = New System.Drawing.Size(692, 161)
        Me.SplitContainer1.SplitterDistance = 343
        Me.SplitContainer1.TabIndex = 8
        '
        'Form_VocabCreate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(697, 514)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txb_Meaning)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.PictureBox_picword)
        Me.Controls.Add(Me.txt_Vocab)
        Me.Controls.Add(Me.txb_Word)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(350, 450)
        Me.Name = "Form_VocabCreate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New File .pio"
        Me.ContextMenu_Vocab.ResumeLayout(False)
        Me.ContextMenu_Meaning.ResumeLayout(False)
        Me.ContextMenu_Word.ResumeLayout(False)
        Me.CTMI_Conversation.ResumeLayout(False)
        Me.ContextMenu_Explanations.ResumeLayout(False)
        Me.RibbonControl1.ResumeLayout(False)
        Me.RibbonControl1.PerformLayout()
        Me.RibbonPanel1.ResumeLayout(False)
        Me.RibbonPanel2.ResumeLayout(False)
        Me.RibbonPanel3.ResumeLayout(False)
        CType(Me.PictureBox_picword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextDeletePicture.ResumeLayout(False)
        Me.ContextMenucolor.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
