Partial Class DortazaVocab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DortazaVocab))
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel
        Me.Ribbon_Distplay = New DevComponents.DotNetBar.RibbonBar
        Me.label_display_W = New DevComponents.DotNetBar.LabelItem
        Me.Labe_distplay_H = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem4 = New DevComponents.DotNetBar.LabelItem
        Me.Me_Width = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem
        Me.Me_Height = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar
        Me.SBbt_Statistics = New DevComponents.DotNetBar.ButtonItem
        Me.SBbt_Picture = New DevComponents.DotNetBar.ButtonItem
        Me.SBbt_VocabData = New DevComponents.DotNetBar.ButtonItem
        Me.SBbt_NewCreateVocab = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar32 = New DevComponents.DotNetBar.RibbonBar
        Me.SBbt_Vocab = New DevComponents.DotNetBar.ButtonItem
        Me.SBbt_Word = New DevComponents.DotNetBar.ButtonItem
        Me.SBbt_Meaning = New DevComponents.DotNetBar.ButtonItem
        Me.SBbt_Explanations = New DevComponents.DotNetBar.ButtonItem
        Me.SBbt_Conversation = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem34 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel6 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar26 = New DevComponents.DotNetBar.RibbonBar
        Me.VCbt_VocabSpell = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar18 = New DevComponents.DotNetBar.RibbonBar
        Me.VCbt_VocabSound = New DevComponents.DotNetBar.ButtonItem
        Me.RB_selectUpdownFont = New DevComponents.DotNetBar.RibbonBar
        Me.VCcb_CharacterSelect = New System.Windows.Forms.ComboBox
        Me.ControlContainerItem3 = New DevComponents.DotNetBar.ControlContainerItem
        Me.RibbonBar_select_V_W_M = New DevComponents.DotNetBar.RibbonBar
        Me.VCrd_Vocab = New DevComponents.DotNetBar.CheckBoxItem
        Me.VCrd_Word = New DevComponents.DotNetBar.CheckBoxItem
        Me.VCrd_Meaning = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonBar_VocabHide = New DevComponents.DotNetBar.RibbonBar
        Me.VCcb_VocabHiden = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonPanel7 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar23 = New DevComponents.DotNetBar.RibbonBar
        Me.PTrd_PictureClose = New DevComponents.DotNetBar.CheckBoxItem
        Me.PTrd_Picture = New DevComponents.DotNetBar.CheckBoxItem
        Me.PTrd_PictureVocab = New DevComponents.DotNetBar.CheckBoxItem
        Me.PTrd_PictureWord = New DevComponents.DotNetBar.CheckBoxItem
        Me.PTrd_PictureMeaning = New DevComponents.DotNetBar.CheckBoxItem
        Me.PTrd_VWM = New DevComponents.DotNetBar.CheckBoxItem
        Me.bt_News = New DevComponents.DotNetBar.ButtonItem
        Me.Office2007StartButton6 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer33 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem14 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer34 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer35 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem82 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem145 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem146 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem147 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem148 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem149 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem150 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem151 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem152 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem153 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer36 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem154 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem155 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem156 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem157 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem158 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem159 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem160 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem167 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem177 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem178 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer37 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem179 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem180 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem181 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem182 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem183 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem184 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem185 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem186 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem187 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem188 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer38 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem189 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem190 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem191 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem192 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem193 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem194 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem195 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem196 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem197 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem198 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer39 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem15 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar5 = New DevComponents.DotNetBar.RibbonBar
        Me.lb_timeNow = New DevComponents.DotNetBar.LabelItem
        Me.Ribbon_Char2 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_Character2 = New DevComponents.DotNetBar.LabelItem
        Me.Ribbon_Char1 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_Character1 = New DevComponents.DotNetBar.LabelItem
        Me.Ribbon_AllChar = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_AllCharacter = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar29 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_CharacterPosition = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar7 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_Delay = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar35 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_Round = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar22 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_Wrong = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar21 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_Correct = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar20 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_UseTime = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar19 = New DevComponents.DotNetBar.RibbonBar
        Me.Tlb_No = New DevComponents.DotNetBar.LabelItem
        Me.RibbonPanel5 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar10 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar17 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar9 = New DevComponents.DotNetBar.RibbonBar
        Me.VRrd_NoSlidSound = New DevComponents.DotNetBar.CheckBoxItem
        Me.VRrd_SoundSlide = New DevComponents.DotNetBar.CheckBoxItem
        Me.VRrd_SpellSlide = New DevComponents.DotNetBar.CheckBoxItem
        Me.VRrd_SoundFrom = New DevComponents.DotNetBar.CheckBoxItem
        Me.VR_RibbonPlaySound = New DevComponents.DotNetBar.RibbonBar
        Me.VRrd_NoSoud = New DevComponents.DotNetBar.CheckBoxItem
        Me.VRrd_Sound = New DevComponents.DotNetBar.CheckBoxItem
        Me.VRbt_SoundSelect = New DevComponents.DotNetBar.ButtonItem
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
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel
        Me.TS_RibbonSound = New DevComponents.DotNetBar.RibbonBar
        Me.TS_SliderSound = New DevComponents.DotNetBar.ButtonItem
        Me.TS_Volume = New DevComponents.DotNetBar.SliderItem
        Me.RibbonBar_VocabSpell = New DevComponents.DotNetBar.RibbonBar
        Me.TS_SliderVocabSpell = New DevComponents.DotNetBar.SliderItem
        Me.TSbt_VocabSpell = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar_VocabListen = New DevComponents.DotNetBar.RibbonBar
        Me.TS_SliderSpeedListen = New DevComponents.DotNetBar.SliderItem
        Me.TSbt_VocabListen = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel4 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar36 = New DevComponents.DotNetBar.RibbonBar
        Me.CL_VocabSpell = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar8 = New DevComponents.DotNetBar.RibbonBar
        Me.CL_VocabListen = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar30 = New DevComponents.DotNetBar.RibbonBar
        Me.CL_ColorBackground = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.CL_ColorCorrect = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.RibbonBar27 = New DevComponents.DotNetBar.RibbonBar
        Me.CL_ColorVocab = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.CL_ColorTypign = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.Office2007StartButton3 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer10 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem5 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer11 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer12 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem28 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem29 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem30 = New DevComponents.DotNetBar.ButtonItem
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
        Me.ButtonItem33 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem200 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer13 = New DevComponents.DotNetBar.ItemContainer
        Me.lb_sponser_open_file = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer15 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem68 = New DevComponents.DotNetBar.ButtonItem
        Me.LabelItem7 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem69 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer32 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem13 = New DevComponents.DotNetBar.LabelItem
        Me.Tab1_SubBlocks = New DevComponents.DotNetBar.RibbonTabItem
        Me.Tab2_Times = New DevComponents.DotNetBar.RibbonTabItem
        Me.Tab3 = New DevComponents.DotNetBar.RibbonTabItem
        Me.Tab5_VocabSound = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem6 = New DevComponents.DotNetBar.RibbonTabItem
        Me.Tab4_TextColor = New DevComponents.DotNetBar.RibbonTabItem
        Me.Tab7 = New DevComponents.DotNetBar.RibbonTabItem
        Me.Office2007StartButton5 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer22 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem22 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer23 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer24 = New DevComponents.DotNetBar.ItemContainer
        Me.bt_1_1_1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem72 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem85 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem70 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem86 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem87 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem88 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem89 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem90 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem91 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer18 = New DevComponents.DotNetBar.ItemContainer
        Me.bt_1_2_1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem71 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem74 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem75 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem76 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem77 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem78 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem79 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem80 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem81 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer25 = New DevComponents.DotNetBar.ItemContainer
        Me.bt_1_3_1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem83 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem84 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem92 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem161 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem162 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem163 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem164 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem165 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem166 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer26 = New DevComponents.DotNetBar.ItemContainer
        Me.bt_1_4_1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem168 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem169 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem170 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem171 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem172 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem173 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem174 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem175 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem176 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer27 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem10 = New DevComponents.DotNetBar.LabelItem
        Me.Office2007StartButton2 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer7 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem43 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem44 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem45 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem46 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem47 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem48 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem49 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer8 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem50 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem51 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem52 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem53 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem54 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem55 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem56 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem57 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem58 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem59 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer9 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem60 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem61 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem62 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem63 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem64 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem65 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem66 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem67 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem93 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem94 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer16 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem95 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem96 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem97 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem98 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem99 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem100 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem101 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem102 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem103 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem104 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer17 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem11 = New DevComponents.DotNetBar.LabelItem
        Me.Office2007StartButton4 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer19 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer20 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer21 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem105 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem106 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem107 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem108 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem109 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem110 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem111 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem112 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem113 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem114 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer28 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem115 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem116 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem117 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem118 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem119 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem120 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem121 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem122 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem123 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem124 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer29 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem125 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem126 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem127 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem128 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem129 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem130 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem131 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem132 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem133 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem134 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer30 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem135 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem136 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem137 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem138 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem139 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem140 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem141 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem142 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem143 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem144 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer31 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem12 = New DevComponents.DotNetBar.LabelItem
        Me.Office2007StartButton1 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer
        Me.labelItem8 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.QatCustomizeItem1 = New DevComponents.DotNetBar.QatCustomizeItem
        Me.GroupPanel_dortaza = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ContextMenu_AreaHome = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_AH_FontChang = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_AH_VocabListen = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_AM_VocabSpell = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_AH_TypingWrongDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckBox_TopMost = New System.Windows.Forms.ToolStripMenuItem
        Me.DortaZaVocabNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSMI_AH_SlideNext = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_AH_SlideStop = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_AH_SlideBack = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ShowHeadTitleTool = New System.Windows.Forms.ToolStripMenuItem
        Me.HideTool = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowTool = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_AH_ShowMenuSlide = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_AH_NewBeginVocab = New System.Windows.Forms.ToolStripMenuItem
        Me.ExpandablePanel1_VocabPicture = New DevComponents.DotNetBar.ExpandablePanel
        Me.PictureVocab = New System.Windows.Forms.PictureBox
        Me.ContextMenuPicture = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_Pt_VocabListen = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Pt_VocabSpell = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Pt_BackgroundColor = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSMI_Pt_SlideNext = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Pt_SlideStop = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Pt_SlideBack = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TSMI_RTB1_TypingWrongDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.FormTop2 = New System.Windows.Forms.ToolStripMenuItem
        Me.DortaZaVocabNewsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HideTool2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowTool2 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Pt_SlideMenuShow = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_Pt_NewBeginVocab = New System.Windows.Forms.ToolStripMenuItem
        Me.Label_filename = New System.Windows.Forms.Label
        Me.tbConversations = New System.Windows.Forms.TextBox
        Me.CheckBox_Playback = New System.Windows.Forms.CheckBox
        Me.lbPercent = New System.Windows.Forms.Label
        Me.lb_PVWM = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lb_KeyCode_Char2 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbDataExplanations = New System.Windows.Forms.TextBox
        Me.tbDataWord = New System.Windows.Forms.TextBox
        Me.tbDadaMeaning = New System.Windows.Forms.TextBox
        Me.tbDataVocab = New System.Windows.Forms.TextBox
        Me.lbMeaning = New System.Windows.Forms.Label
        Me.lbWord = New System.Windows.Forms.Label
        Me.lbVocab = New System.Windows.Forms.Label
        Me.lb_KeyCode_Char1 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Label_NoVocab = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RichTextBoxVocab = New System.Windows.Forms.RichTextBox
        Me.TextBox1_Typing = New System.Windows.Forms.TextBox
        Me.GroupPanel_menuSlide = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ContextMenuHideMenuSlide = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_AH_HideMenuSlide = New System.Windows.Forms.ToolStripMenuItem
        Me.RibbonBar15 = New DevComponents.DotNetBar.RibbonBar
        Me.ComboTimeDelay = New System.Windows.Forms.ComboBox
        Me.bt_BackSlide = New DevComponents.DotNetBar.ButtonItem
        Me.bt_StopSlide = New DevComponents.DotNetBar.ButtonItem
        Me.bt_NextSlide = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar14 = New DevComponents.DotNetBar.RibbonBar
        Me.bt_Back = New DevComponents.DotNetBar.ButtonItem
        Me.bt_Stop = New DevComponents.DotNetBar.ButtonItem
        Me.bt_Next = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar13 = New DevComponents.DotNetBar.RibbonBar
        Me.lbAllWrong = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar4 = New DevComponents.DotNetBar.RibbonBar
        Me.lbAllRight = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar
        Me.Time_Label = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar12 = New DevComponents.DotNetBar.RibbonBar
        Me.lbRound = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar11 = New DevComponents.DotNetBar.RibbonBar
        Me.Label_No = New DevComponents.DotNetBar.LabelItem
        Me.FontDialog3_threeWord = New System.Windows.Forms.FontDialog
        Me.FontDialog_ChangFongUnderPicture = New System.Windows.Forms.FontDialog
        Me.ToolTip1_Voic = New System.Windows.Forms.ToolTip(Me.components)
        Me.DORTAZA = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenu_NotifyIcon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_NI_Show = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_NI_Hide = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_NI_ContactDortaza = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_NI_CloseProgram = New System.Windows.Forms.ToolStripMenuItem
        Me.FontDialog2 = New System.Windows.Forms.FontDialog
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ColorDialog4 = New System.Windows.Forms.ColorDialog
        Me.Colorfontword = New System.Windows.Forms.ColorDialog
        Me.TimerTimeNow = New System.Windows.Forms.Timer(Me.components)
        Me.Colorbackpicword = New System.Windows.Forms.ColorDialog
        Me.Timer6_SliceDown = New System.Windows.Forms.Timer(Me.components)
        Me.ColorBlackpicbird = New System.Windows.Forms.ColorDialog
        Me.ContextTb1_Typing = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_FontChangTyping = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer6_SlideDownVocab = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuRichTextBox1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Timer1_TimeNow = New System.Timers.Timer
        Me.ContextMenuRichTextBox2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_RTB2_FontChang = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMI_RTB2_BackgroundCorlor = New System.Windows.Forms.ToolStripMenuItem
        Me.TSCbB_RTB2_Delimiters = New System.Windows.Forms.ToolStripComboBox
        Me.TSMI_RTS2_DeleteWorngTyping = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Timer3_NextSlideVocab = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        Me.Timer5_Stopwatch = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4_BackSlideVocab = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog3 = New System.Windows.Forms.ColorDialog
        Me.Timer2_Flashing = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6_VocabSpell = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.Timer_labelTextSlide = New System.Windows.Forms.Timer(Me.components)
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip
        Me.ButtonItem73 = New DevComponents.DotNetBar.ButtonItem
        Me.Color_VocabPicture = New System.Windows.Forms.ColorDialog
        Me.Context_VocabPicture = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BackColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextFileNameHide = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RibbonControl1.SuspendLayout()
        Me.RibbonPanel1.SuspendLayout()
        Me.RibbonPanel6.SuspendLayout()
        Me.RB_selectUpdownFont.SuspendLayout()
        Me.RibbonPanel7.SuspendLayout()
        Me.RibbonPanel2.SuspendLayout()
        Me.RibbonPanel5.SuspendLayout()
        Me.RibbonPanel3.SuspendLayout()
        Me.RibbonPanel4.SuspendLayout()
        Me.GroupPanel_dortaza.SuspendLayout()
        Me.ContextMenu_AreaHome.SuspendLayout()
        Me.ExpandablePanel1_VocabPicture.SuspendLayout()
        CType(Me.PictureVocab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuPicture.SuspendLayout()
        Me.GroupPanel_menuSlide.SuspendLayout()
        Me.ContextMenuHideMenuSlide.SuspendLayout()
        Me.RibbonBar15.SuspendLayout()
        Me.ContextMenu_NotifyIcon.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextTb1_Typing.SuspendLayout()
        CType(Me.Timer1_TimeNow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuRichTextBox2.SuspendLayout()
        Me.Context_VocabPicture.SuspendLayout()
        Me.ContextFileNameHide.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AutoExpand = False
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel6)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel7)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel2)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel5)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel4)
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Office2007StartButton3, Me.Tab1_SubBlocks, Me.Tab2_Times, Me.Tab3, Me.Tab5_VocabSound, Me.RibbonTabItem6, Me.Tab4_TextColor, Me.Tab7, Me.Office2007StartButton5, Me.Office2007StartButton2, Me.Office2007StartButton4})
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Black
        Me.RibbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl1.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Office2007StartButton1, Me.ButtonItem1, Me.QatCustomizeItem1})
        Me.RibbonControl1.Size = New System.Drawing.Size(525, 90)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 0
        Me.RibbonControl1.Text = "RibbonControl1"
        Me.RibbonControl1.UseExternalCustomization = True
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel1.Controls.Add(Me.Ribbon_Distplay)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar2)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar32)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar1)
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel1.Size = New System.Drawing.Size(525, 63)
        Me.RibbonPanel1.TabIndex = 1
        '
        'Ribbon_Distplay
        '
        Me.Ribbon_Distplay.AutoOverflowEnabled = True
        Me.Ribbon_Distplay.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.label_display_W, Me.Labe_distplay_H, Me.LabelItem4, Me.Me_Width, Me.LabelItem3, Me.Me_Height})
        Me.Ribbon_Distplay.Location = New System.Drawing.Point(420, 0)
        Me.Ribbon_Distplay.MinimumSize = New System.Drawing.Size(98, 60)
        Me.Ribbon_Distplay.Name = "Ribbon_Distplay"
        Me.Ribbon_Distplay.Size = New System.Drawing.Size(98, 60)
        Me.Ribbon_Distplay.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Ribbon_Distplay.TabIndex = 4
        Me.Ribbon_Distplay.Text = "Display"
        Me.Ribbon_Distplay.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ribbon_Distplay.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'label_display_W
        '
        Me.label_display_W.Name = "label_display_W"
        Me.label_display_W.Text = "0"
        Me.label_display_W.Visible = False
        '
        'Labe_distplay_H
        '
        Me.Labe_distplay_H.Name = "Labe_distplay_H"
        Me.Labe_distplay_H.Text = "0"
        Me.Labe_distplay_H.Visible = False
        '
        'LabelItem4
        '
        Me.LabelItem4.Name = "LabelItem4"
        Me.LabelItem4.Text = "W :"
        '
        'Me_Width
        '
        Me.Me_Width.Name = "Me_Width"
        Me.Me_Width.Text = "0"
        '
        'LabelItem3
        '
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.Text = "H :"
        '
        'Me_Height
        '
        Me.Me_Height.Name = "Me_Height"
        Me.Me_Height.Text = "0"
        '
        'RibbonBar2
        '
        Me.RibbonBar2.AutoOverflowEnabled = True
        Me.RibbonBar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SBbt_Statistics, Me.SBbt_Picture, Me.SBbt_VocabData, Me.SBbt_NewCreateVocab})
        Me.RibbonBar2.Location = New System.Drawing.Point(250, 0)
        Me.RibbonBar2.MinimumSize = New System.Drawing.Size(166, 60)
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.RibbonBar2.Size = New System.Drawing.Size(166, 60)
        Me.RibbonBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar2.TabIndex = 3
        Me.RibbonBar2.Text = "Sub Block"
        Me.RibbonBar2.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar2.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'SBbt_Statistics
        '
        Me.SBbt_Statistics.Image = CType(resources.GetObject("SBbt_Statistics.Image"), System.Drawing.Image)
        Me.SBbt_Statistics.ImagePaddingHorizontal = 8
        Me.SBbt_Statistics.Name = "SBbt_Statistics"
        Me.SBbt_Statistics.SubItemsExpandWidth = 14
        Me.SBbt_Statistics.Text = "Statistics"
        Me.SBbt_Statistics.Tooltip = "Statistics"
        '
        'SBbt_Picture
        '
        Me.SBbt_Picture.Image = CType(resources.GetObject("SBbt_Picture.Image"), System.Drawing.Image)
        Me.SBbt_Picture.ImagePaddingHorizontal = 8
        Me.SBbt_Picture.Name = "SBbt_Picture"
        Me.SBbt_Picture.SubItemsExpandWidth = 14
        Me.SBbt_Picture.Text = "btPicture"
        Me.SBbt_Picture.Tooltip = "Picture"
        '
        'SBbt_VocabData
        '
        Me.SBbt_VocabData.Image = CType(resources.GetObject("SBbt_VocabData.Image"), System.Drawing.Image)
        Me.SBbt_VocabData.ImageFixedSize = New System.Drawing.Size(30, 30)
        Me.SBbt_VocabData.ImagePaddingHorizontal = 8
        Me.SBbt_VocabData.Name = "SBbt_VocabData"
        Me.SBbt_VocabData.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlD)
        Me.SBbt_VocabData.SubItemsExpandWidth = 14
        Me.SBbt_VocabData.Text = "Vocab data"
        Me.SBbt_VocabData.Tooltip = "Preview Vocab "
        '
        'SBbt_NewCreateVocab
        '
        Me.SBbt_NewCreateVocab.HoverImage = CType(resources.GetObject("SBbt_NewCreateVocab.HoverImage"), System.Drawing.Image)
        Me.SBbt_NewCreateVocab.Image = CType(resources.GetObject("SBbt_NewCreateVocab.Image"), System.Drawing.Image)
        Me.SBbt_NewCreateVocab.ImagePaddingHorizontal = 8
        Me.SBbt_NewCreateVocab.Name = "SBbt_NewCreateVocab"
        Me.SBbt_NewCreateVocab.PressedImage = CType(resources.GetObject("SBbt_NewCreateVocab.PressedImage"), System.Drawing.Image)
        Me.SBbt_NewCreateVocab.SubItemsExpandWidth = 14
        Me.SBbt_NewCreateVocab.Text = "ButtonItem28"
        Me.SBbt_NewCreateVocab.Tooltip = " New file"
        '
        'RibbonBar32
        '
        Me.RibbonBar32.AutoOverflowEnabled = True
        Me.RibbonBar32.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar32.ForeColor = System.Drawing.Color.Green
        Me.RibbonBar32.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SBbt_Vocab, Me.SBbt_Word, Me.SBbt_Meaning, Me.SBbt_Explanations, Me.SBbt_Conversation})
        Me.RibbonBar32.Location = New System.Drawing.Point(45, 0)
        Me.RibbonBar32.MinimumSize = New System.Drawing.Size(205, 60)
        Me.RibbonBar32.Name = "RibbonBar32"
        Me.RibbonBar32.Size = New System.Drawing.Size(205, 60)
        Me.RibbonBar32.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar32.TabIndex = 2
        Me.RibbonBar32.Text = "Sub Blocks"
        Me.RibbonBar32.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar32.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'SBbt_Vocab
        '
        Me.SBbt_Vocab.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.SBbt_Vocab.HoverImage = CType(resources.GetObject("SBbt_Vocab.HoverImage"), System.Drawing.Image)
        Me.SBbt_Vocab.Image = CType(resources.GetObject("SBbt_Vocab.Image"), System.Drawing.Image)
        Me.SBbt_Vocab.ImagePaddingHorizontal = 8
        Me.SBbt_Vocab.Name = "SBbt_Vocab"
        Me.SBbt_Vocab.PressedImage = CType(resources.GetObject("SBbt_Vocab.PressedImage"), System.Drawing.Image)
        Me.SBbt_Vocab.SubItemsExpandWidth = 14
        Me.SBbt_Vocab.Text = "  Vocab      "
        Me.SBbt_Vocab.Tooltip = " Vocab "
        '
        'SBbt_Word
        '
        Me.SBbt_Word.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.SBbt_Word.HoverImage = CType(resources.GetObject("SBbt_Word.HoverImage"), System.Drawing.Image)
        Me.SBbt_Word.Image = CType(resources.GetObject("SBbt_Word.Image"), System.Drawing.Image)
        Me.SBbt_Word.ImagePaddingHorizontal = 8
        Me.SBbt_Word.Name = "SBbt_Word"
        Me.SBbt_Word.PressedImage = CType(resources.GetObject("SBbt_Word.PressedImage"), System.Drawing.Image)
        Me.SBbt_Word.SubItemsExpandWidth = 14
        Me.SBbt_Word.Text = "Word"
        Me.SBbt_Word.Tooltip = "Word"
        '
        'SBbt_Meaning
        '
        Me.SBbt_Meaning.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.SBbt_Meaning.HoverImage = CType(resources.GetObject("SBbt_Meaning.HoverImage"), System.Drawing.Image)
        Me.SBbt_Meaning.Image = CType(resources.GetObject("SBbt_Meaning.Image"), System.Drawing.Image)
        Me.SBbt_Meaning.ImagePaddingHorizontal = 8
        Me.SBbt_Meaning.Name = "SBbt_Meaning"
        Me.SBbt_Meaning.PressedImage = CType(resources.GetObject("SBbt_Meaning.PressedImage"), System.Drawing.Image)
        Me.SBbt_Meaning.SubItemsExpandWidth = 14
        Me.SBbt_Meaning.Text = "Meaning         "
        Me.SBbt_Meaning.Tooltip = "Meaning"
        '
        'SBbt_Explanations
        '
        Me.SBbt_Explanations.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.SBbt_Explanations.HoverImage = CType(resources.GetObject("SBbt_Explanations.HoverImage"), System.Drawing.Image)
        Me.SBbt_Explanations.Image = CType(resources.GetObject("SBbt_Explanations.Image"), System.Drawing.Image)
        Me.SBbt_Explanations.ImagePaddingHorizontal = 8
        Me.SBbt_Explanations.Name = "SBbt_Explanations"
        Me.SBbt_Explanations.PressedImage = CType(resources.GetObject("SBbt_Explanations.PressedImage"), System.Drawing.Image)
        Me.SBbt_Explanations.SubItemsExpandWidth = 14
        Me.SBbt_Explanations.Text = "Explanations"
        Me.SBbt_Explanations.Tooltip = "Explanations"
        '
        'SBbt_Conversation
        '
        Me.SBbt_Conversation.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.SBbt_Conversation.HoverImage = CType(resources.GetObject("SBbt_Conversation.HoverImage"), System.Drawing.Image)
        Me.SBbt_Conversation.Image = CType(resources.GetObject("SBbt_Conversation.Image"), System.Drawing.Image)
        Me.SBbt_Conversation.ImagePaddingHorizontal = 8
        Me.SBbt_Conversation.Name = "SBbt_Conversation"
        Me.SBbt_Conversation.PressedImage = CType(resources.GetObject("SBbt_Conversation.PressedImage"), System.Drawing.Image)
        Me.SBbt_Conversation.SubItemsExpandWidth = 14
        Me.SBbt_Conversation.Text = "Conversation"
        Me.SBbt_Conversation.Tooltip = "Conversation"
        '
        'RibbonBar1
        '
        Me.RibbonBar1.AutoOverflowEnabled = True
        Me.RibbonBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RibbonBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem34})
        Me.RibbonBar1.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar1.MinimumSize = New System.Drawing.Size(42, 60)
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.RibbonBar1.Size = New System.Drawing.Size(42, 60)
        Me.RibbonBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonBar1.TabIndex = 0
        Me.RibbonBar1.Text = "Load"
        Me.RibbonBar1.TitleStyle.BackColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), 0.0!)})
        Me.RibbonBar1.TitleStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonBar1.TitleStyleMouseOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RibbonBar1.TitleStyleMouseOver.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        'ButtonItem34
        '
        Me.ButtonItem34.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem34.ColorTable = DevComponents.DotNetBar.eButtonColor.Yellow
        Me.ButtonItem34.HoverImage = CType(resources.GetObject("ButtonItem34.HoverImage"), System.Drawing.Image)
        Me.ButtonItem34.Image = CType(resources.GetObject("ButtonItem34.Image"), System.Drawing.Image)
        Me.ButtonItem34.ImagePaddingHorizontal = 8
        Me.ButtonItem34.Name = "ButtonItem34"
        Me.ButtonItem34.PressedImage = CType(resources.GetObject("ButtonItem34.PressedImage"), System.Drawing.Image)
        Me.ButtonItem34.SubItemsExpandWidth = 14
        Me.ButtonItem34.Tooltip = "   Download file Vocab.pio"
        '
        'RibbonPanel6
        '
        Me.RibbonPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar26)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar18)
        Me.RibbonPanel6.Controls.Add(Me.RB_selectUpdownFont)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar_select_V_W_M)
        Me.RibbonPanel6.Controls.Add(Me.RibbonBar_VocabHide)
        Me.RibbonPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel6.Location = New System.Drawing.Point(0, 25)
        Me.RibbonPanel6.Name = "RibbonPanel6"
        Me.RibbonPanel6.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel6.Size = New System.Drawing.Size(525, 63)
        Me.RibbonPanel6.TabIndex = 6
        Me.RibbonPanel6.Visible = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
