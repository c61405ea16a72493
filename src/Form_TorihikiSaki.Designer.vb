Partial Class Form_TorihikiSaki
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_TorihikiSaki))
        Me.BindingNavigator_TORI = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingSource_TORI = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl_Sel = New System.Windows.Forms.TabControl()
        Me.全て = New System.Windows.Forms.TabPage()
        Me.ア = New System.Windows.Forms.TabPage()
        Me.カ = New System.Windows.Forms.TabPage()
        Me.サ = New System.Windows.Forms.TabPage()
        Me.タ = New System.Windows.Forms.TabPage()
        Me.ナ = New System.Windows.Forms.TabPage()
        Me.ハ = New System.Windows.Forms.TabPage()
        Me.マ = New System.Windows.Forms.TabPage()
        Me.ヤ = New System.Windows.Forms.TabPage()
        Me.ラ = New System.Windows.Forms.TabPage()
        Me.ワ = New System.Windows.Forms.TabPage()
        Me.AB = New System.Windows.Forms.TabPage()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.Button_CSV_Read = New System.Windows.Forms.Button()
        Me.Button_CSV_Write = New System.Windows.Forms.Button()
        Me.Button_Map_View = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox_T_Name_F = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox_T_Name = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_T_Tel = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox_Zahyou = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_Data_Chk = New System.Windows.Forms.Button()
        Me.CheckBox_Sita_Uke = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Moto_Uke = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox_K_Tel1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Kaisya_F = New System.Windows.Forms.TextBox()
        Me.TextBox_Kaisya_Furi = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button_Del = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.TextBox_Torihiki_Code = New System.Windows.Forms.TextBox()
        Me.Panel_Bottom = New System.Windows.Forms.Panel()
        Me.TabControl_TORI_DATA = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel_1 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox_Tantou_Mail = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox_Tan_Furi = New System.Windows.Forms.TextBox()
        Me.TextBox_Tan_Name = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox_Keisyou = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_Daihyo_Furi = New System.Windows.Forms.TextBox()
        Me.TextBox_Daihyo_Name = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_Siten_Furi = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Busyo2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Busyo1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_Siten_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_Kaisya_Name = New System.Windows.Forms.TextBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Panel_2 = New System.Windows.Forms.Panel()
        Me.Button_ADL_Serch = New System.Windows.Forms.Button()
        Me.Button_Map_View2 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox_K_Url = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox_K_Mail = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox_K_FAX = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox_K_Tel2 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox_Jyusho2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Jyusho1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox_Zip = New System.Windows.Forms.TextBox()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Panel_3 = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Tan = New System.Windows.Forms.DataGridView()
        Me.TANTOUCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUFURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUKEITAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TORIHIKICODEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_TAN = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Tan_Head = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.TabControl_Tanka_Type = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPE_S = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingSource_SHO = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox_Cnt1 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBox_Tanka_Type = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Tanka_List = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OYA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OYA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI_CyakuCyusi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI_CyakuCyusi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_KOUSOKU_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_Yasumi_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_S_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_E_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Tanka = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Syohin_Head = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox_Cnt2 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Button_TYPE_COPY = New System.Windows.Forms.Button()
        Me.Button_T_UP = New System.Windows.Forms.Button()
        Me.TabControl_Mny_Sel = New System.Windows.Forms.TabControl()
        Me.Tab_Tan_All = New System.Windows.Forms.TabPage()
        Me.Tab_Tan_Car = New System.Windows.Forms.TabPage()
        Me.Tab_Tan_Sya = New System.Windows.Forms.TabPage()
        Me.Tab_Tan_Bihin = New System.Windows.Forms.TabPage()
        Me.Tab_Tan_Skill = New System.Windows.Forms.TabPage()
        Me.Tab_Tan_BU = New System.Windows.Forms.TabPage()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.DataGridView_T_Genba = New System.Windows.Forms.DataGridView()
        Me.GENBACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBANAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBASTATUSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBAJYUSYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYUGOUJYUSYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBABIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TORIHIKICODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Genba = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Gen_Head = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.DataGridView_NITEI_VIEW = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_GENBA_JYUSYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_SYUGOU_JYUSYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYOTEININZUCntDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYOTEICARCntDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGENBABIKOUDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_GENBA_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.N_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_TORIHIKI_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TORIHIKI_SEIKYU_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NV_SYAIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEIKYU_KINGAKU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIHARAI_KINGAKU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_NITEI_MST = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox_JITU_KEI = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox_JITU_KAI = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_K_CNT = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox_YO_Start = New System.Windows.Forms.TextBox()
        Me.TextBox_JITU_URI = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox_YO_End = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Y_Sime = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Y_Genba = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Y_Day_Kubun = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RadioButton_SEL_SYA3 = New System.Windows.Forms.RadioButton()
        Me.ComboBox_Sime_N3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Sime_S3 = New System.Windows.Forms.ComboBox()
        Me.RadioButton_SEL_SYA2 = New System.Windows.Forms.RadioButton()
        Me.ComboBox_Sime_G3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Sime_N2 = New System.Windows.Forms.ComboBox()
        Me.RadioButton_SEL_SYA1 = New System.Windows.Forms.RadioButton()
        Me.ComboBox_Sime_S2 = New System.Windows.Forms.ComboBox()
        Me.RadioButton_SEL_Tuki = New System.Windows.Forms.RadioButton()
        Me.ComboBox_Sime_G2 = New System.Windows.Forms.ComboBox()
        Me.RadioButton_SEL_KIKAN = New System.Windows.Forms.RadioButton()
        Me.ComboBox_Sime_N1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker_K_ED = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox_Sime_S1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Sime_G1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker_K_ST = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox_Y_Simebi = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Y_Month = New System.Windows.Forms.ComboBox()
        Me.Button_Y_Day_Set = New System.Windows.Forms.Button()
        Me.DataGridView_Torihiki = New System.Windows.Forms.DataGridView()
        Me.TORIHIKINAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HONTEN_FURI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BUSYO1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOTO_UKE_Flg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SITA_UKE_Flg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.KAISYATEL1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAISYAFAXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TKTANTOUFURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TKTANTOUTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEIKYUDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYUKINDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TORIHIKINAMESDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K_CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip_SYAIN = New System.Windows.Forms.StatusStrip()
        Me.Panel_List = New System.Windows.Forms.Panel()
        Me.Panel_Sel = New System.Windows.Forms.Panel()
        Me.CheckBox_List_All = New System.Windows.Forms.CheckBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button_Add = New System.Windows.Forms.Button()
        Me.TableAdapter_T_KAISYA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter()
        Me.TableAdapter_T_GENBA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter()
        Me.TableAdapter_T_TANTOU = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_TANTOUTableAdapter()
        Me.TableAdapter_J_SYOHIN_USE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_USETableAdapter()
        Me.TableAdapter_NITEI_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.NITEI_MSTTableAdapter()
        Me.TableAdapter_J_SYOHIN_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_MSTTableAdapter()
        CType(Me.BindingNavigator_TORI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_TORI.SuspendLayout()
        CType(Me.BindingSource_TORI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Sel.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_Bottom.SuspendLayout()
        Me.TabControl_TORI_DATA.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel_1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Panel_2.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Panel_3.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        CType(Me.DataGridView_Tan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_TAN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Tan_Head.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabControl_Tanka_Type.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Syohin_Head.SuspendLayout()
        Me.TabControl_Mny_Sel.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        CType(Me.DataGridView_T_Genba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Gen_Head.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        CType(Me.DataGridView_NITEI_VIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView_Torihiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_List.SuspendLayout()
        Me.Panel_Sel.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingNavigator_TORI
        '
        Me.BindingNavigator_TORI.AddNewItem = Nothing
        Me.BindingNavigator_TORI.BindingSource = Me.BindingSource_TORI
        Me.BindingNavigator_TORI.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_TORI.DeleteItem = Nothing
        Me.BindingNavigator_TORI.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator_TORI.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator_TORI.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator_TORI.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator_TORI.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator_TORI.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator_TORI.Name = "BindingNavigator_TORI"
        Me.BindingNavigator_TORI.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator_TORI.Size = New System.Drawing.Size(663, 25)
        Me.BindingNavigator_TORI.TabIndex = 54
        Me.BindingNavigator_TORI.Text = "BindingNavigator1"
        '
        'BindingSource_TORI
        '
        Me.BindingSource_TORI.DataMember = "T_KAISYA"
        Me.BindingSource_TORI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_TORI.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_TORI.Sort = "HONTEN_FURI ASC,SHITEN_FURI ASC"
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.BackColor = System.Drawing.Color.White
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 19)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TabControl_Sel
        '
        Me.TabControl_Sel.Controls.Add(Me.全て)
        Me.TabControl_Sel.Controls.Add(Me.ア)
        Me.TabControl_Sel.Controls.Add(Me.カ)
        Me.TabControl_Sel.Controls.Add(Me.サ)
        Me.TabControl_Sel.Controls.Add(Me.タ)
        Me.TabControl_Sel.Controls.Add(Me.ナ)
        Me.TabControl_Sel.Controls.Add(Me.ハ)
        Me.TabControl_Sel.Controls.Add(Me.マ)
        Me.TabControl_Sel.Controls.Add(Me.ヤ)
        Me.TabControl_Sel.Controls.Add(Me.ラ)
        Me.TabControl_Sel.Controls.Add(Me.ワ)
        Me.TabControl_Sel.Controls.Add(Me.AB)
        Me.TabControl_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_Sel.ItemSize = New System.Drawing.Size(5, 17)
        Me.TabControl_Sel.Location = New System.Drawing.Point(0, 22)
        Me.TabControl_Sel.Multiline = True
        Me.TabControl_Sel.Name = "TabControl_Sel"
        Me.TabControl_Sel.Padding = New System.Drawing.Point(0, 3)
        Me.TabControl_Sel.SelectedIndex = 0
        Me.TabControl_Sel.Size = New System.Drawing.Size(193, 41)
        Me.TabControl_Sel.TabIndex = 4
        '
        '全て
        '
        Me.全て.Location = New System.Drawing.Point(4, 38)
        Me.全て.Name = "全て"
        Me.全て.Size = New System.Drawing.Size(185, 0)
        Me.全て.TabIndex = 11
        Me.全て.Text = "全て"
        Me.全て.UseVisualStyleBackColor = True
        '
        'ア
        '
        Me.ア.Location = New System.Drawing.Point(4, 38)
        Me.ア.Name = "ア"
        Me.ア.Padding = New System.Windows.Forms.Padding(3)
        Me.ア.Size = New System.Drawing.Size(185, 0)
        Me.ア.TabIndex = 0
        Me.ア.Text = "ア"
        Me.ア.UseVisualStyleBackColor = True
        '
        'カ
        '
        Me.カ.Location = New System.Drawing.Point(4, 38)
        Me.カ.Name = "カ"
        Me.カ.Padding = New System.Windows.Forms.Padding(3)
        Me.カ.Size = New System.Drawing.Size(185, 0)
        Me.カ.TabIndex = 1
        Me.カ.Text = "カ"
        Me.カ.UseVisualStyleBackColor = True
        '
        'サ
        '
        Me.サ.Location = New System.Drawing.Point(4, 38)
        Me.サ.Name = "サ"
        Me.サ.Size = New System.Drawing.Size(185, 0)
        Me.サ.TabIndex = 2
        Me.サ.Text = "サ"
        Me.サ.UseVisualStyleBackColor = True
        '
        'タ
        '
        Me.タ.Location = New System.Drawing.Point(4, 38)
        Me.タ.Name = "タ"
        Me.タ.Size = New System.Drawing.Size(185, 0)
        Me.タ.TabIndex = 3
        Me.タ.Text = "タ"
        Me.タ.UseVisualStyleBackColor = True
        '
        'ナ
        '
        Me.ナ.Location = New System.Drawing.Point(4, 38)
        Me.ナ.Name = "ナ"
        Me.ナ.Size = New System.Drawing.Size(185, 0)
        Me.ナ.TabIndex = 4
        Me.ナ.Text = "ナ"
        Me.ナ.UseVisualStyleBackColor = True
        '
        'ハ
        '
        Me.ハ.Location = New System.Drawing.Point(4, 38)
        Me.ハ.Name = "ハ"
        Me.ハ.Size = New System.Drawing.Size(185, 0)
        Me.ハ.TabIndex = 5
        Me.ハ.Text = "ハ"
        Me.ハ.UseVisualStyleBackColor = True
        '
        'マ
        '
        Me.マ.Location = New System.Drawing.Point(4, 38)
        Me.マ.Name = "マ"
        Me.マ.Size = New System.Drawing.Size(185, 0)
        Me.マ.TabIndex = 6
        Me.マ.Text = "マ"
        Me.マ.UseVisualStyleBackColor = True
        '
        'ヤ
        '
        Me.ヤ.Location = New System.Drawing.Point(4, 38)
        Me.ヤ.Name = "ヤ"
        Me.ヤ.Size = New System.Drawing.Size(185, 0)
        Me.ヤ.TabIndex = 7
        Me.ヤ.Text = "ヤ"
        Me.ヤ.UseVisualStyleBackColor = True
        '
        'ラ
        '
        Me.ラ.Location = New System.Drawing.Point(4, 38)
        Me.ラ.Name = "ラ"
        Me.ラ.Size = New System.Drawing.Size(185, 0)
        Me.ラ.TabIndex = 8
        Me.ラ.Text = "ラ"
        Me.ラ.UseVisualStyleBackColor = True
        '
        'ワ
        '
        Me.ワ.Location = New System.Drawing.Point(4, 38)
        Me.ワ.Name = "ワ"
        Me.ワ.Size = New System.Drawing.Size(185, 0)
        Me.ワ.TabIndex = 9
        Me.ワ.Text = "ワ"
        Me.ワ.UseVisualStyleBackColor = True
        '
        'AB
        '
        Me.AB.Location = New System.Drawing.Point(4, 38)
        Me.AB.Name = "AB"
        Me.AB.Size = New System.Drawing.Size(185, 0)
        Me.AB.TabIndex = 10
        Me.AB.Text = "AB"
        Me.AB.UseVisualStyleBackColor = True
        '
        'Panel_Head
        '
        Me.Panel_Head.Controls.Add(Me.Button_CSV_Read)
        Me.Panel_Head.Controls.Add(Me.Button_CSV_Write)
        Me.Panel_Head.Controls.Add(Me.Button_Map_View)
        Me.Panel_Head.Controls.Add(Me.GroupBox4)
        Me.Panel_Head.Controls.Add(Me.Label50)
        Me.Panel_Head.Controls.Add(Me.Label33)
        Me.Panel_Head.Controls.Add(Me.Button1)
        Me.Panel_Head.Controls.Add(Me.TextBox_Zahyou)
        Me.Panel_Head.Controls.Add(Me.TextBox28)
        Me.Panel_Head.Controls.Add(Me.GroupBox1)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Head.Location = New System.Drawing.Point(0, 25)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(663, 157)
        Me.Panel_Head.TabIndex = 1
        '
        'Button_CSV_Read
        '
        Me.Button_CSV_Read.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_CSV_Read.Location = New System.Drawing.Point(528, 131)
        Me.Button_CSV_Read.Name = "Button_CSV_Read"
        Me.Button_CSV_Read.Size = New System.Drawing.Size(70, 23)
        Me.Button_CSV_Read.TabIndex = 209
        Me.Button_CSV_Read.TabStop = False
        Me.Button_CSV_Read.Text = "CSV読込"
        Me.Button_CSV_Read.UseVisualStyleBackColor = False
        '
        'Button_CSV_Write
        '
        Me.Button_CSV_Write.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_CSV_Write.Location = New System.Drawing.Point(528, 107)
        Me.Button_CSV_Write.Name = "Button_CSV_Write"
        Me.Button_CSV_Write.Size = New System.Drawing.Size(70, 23)
        Me.Button_CSV_Write.TabIndex = 208
        Me.Button_CSV_Write.TabStop = False
        Me.Button_CSV_Write.Text = "CSV保存"
        Me.Button_CSV_Write.UseVisualStyleBackColor = False
        '
        'Button_Map_View
        '
        Me.Button_Map_View.Location = New System.Drawing.Point(425, 130)
        Me.Button_Map_View.Name = "Button_Map_View"
        Me.Button_Map_View.Size = New System.Drawing.Size(75, 23)
        Me.Button_Map_View.TabIndex = 6
        Me.Button_Map_View.Text = "地図表示"
        Me.Button_Map_View.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.TextBox20)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.TextBox_T_Name_F)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.TextBox_T_Name)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TextBox_T_Tel)
        Me.GroupBox4.Location = New System.Drawing.Point(473, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(183, 96)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "担当者"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 76)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 12)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "携帯"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_TANTOU_KEITAI", True))
        Me.TextBox20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox20.Location = New System.Drawing.Point(55, 72)
        Me.TextBox20.MaxLength = 20
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(114, 19)
        Me.TextBox20.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 12)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "フリガナ"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_T_Name_F
        '
        Me.TextBox_T_Name_F.BackColor = System.Drawing.Color.White
        Me.TextBox_T_Name_F.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_TANTOU_FURI", True))
        Me.TextBox_T_Name_F.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_T_Name_F.Location = New System.Drawing.Point(55, 32)
        Me.TextBox_T_Name_F.MaxLength = 20
        Me.TextBox_T_Name_F.Name = "TextBox_T_Name_F"
        Me.TextBox_T_Name_F.Size = New System.Drawing.Size(114, 19)
        Me.TextBox_T_Name_F.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 82
        Me.Label14.Text = "名前"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_T_Name
        '
        Me.TextBox_T_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_T_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_TANTOU_NAME", True))
        Me.TextBox_T_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_T_Name.Location = New System.Drawing.Point(55, 12)
        Me.TextBox_T_Name.MaxLength = 20
        Me.TextBox_T_Name.Name = "TextBox_T_Name"
        Me.TextBox_T_Name.Size = New System.Drawing.Size(114, 19)
        Me.TextBox_T_Name.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(24, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 12)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "TEL"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_T_Tel
        '
        Me.TextBox_T_Tel.BackColor = System.Drawing.Color.White
        Me.TextBox_T_Tel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_TANTOU_TEL", True))
        Me.TextBox_T_Tel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_T_Tel.Location = New System.Drawing.Point(55, 52)
        Me.TextBox_T_Tel.MaxLength = 20
        Me.TextBox_T_Tel.Name = "TextBox_T_Tel"
        Me.TextBox_T_Tel.Size = New System.Drawing.Size(114, 19)
        Me.TextBox_T_Tel.TabIndex = 3
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(33, 135)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 12)
        Me.Label50.TabIndex = 89
        Me.Label50.Text = "座標"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 112)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(57, 12)
        Me.Label33.TabIndex = 84
        Me.Label33.Text = "担当メール"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(425, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "メール連絡"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox_Zahyou
        '
        Me.TextBox_Zahyou.BackColor = System.Drawing.Color.White
        Me.TextBox_Zahyou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_ZAHYOU", True))
        Me.TextBox_Zahyou.Location = New System.Drawing.Point(68, 132)
        Me.TextBox_Zahyou.Name = "TextBox_Zahyou"
        Me.TextBox_Zahyou.Size = New System.Drawing.Size(351, 19)
        Me.TextBox_Zahyou.TabIndex = 5
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_TANTOU_MAIL", True))
        Me.TextBox28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox28.Location = New System.Drawing.Point(68, 109)
        Me.TextBox28.MaxLength = 50
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(351, 19)
        Me.TextBox28.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_Data_Chk)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Sita_Uke)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Moto_Uke)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.TextBox_K_Tel1)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_Kaisya_F)
        Me.GroupBox1.Controls.Add(Me.TextBox_Kaisya_Furi)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 96)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "会社名(一覧表示用)"
        '
        'Button_Data_Chk
        '
        Me.Button_Data_Chk.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Data_Chk.Location = New System.Drawing.Point(298, 32)
        Me.Button_Data_Chk.Name = "Button_Data_Chk"
        Me.Button_Data_Chk.Size = New System.Drawing.Size(75, 18)
        Me.Button_Data_Chk.TabIndex = 2
        Me.Button_Data_Chk.Text = "重複チェック"
        Me.Button_Data_Chk.UseVisualStyleBackColor = True
        Me.Button_Data_Chk.Visible = False
        '
        'CheckBox_Sita_Uke
        '
        Me.CheckBox_Sita_Uke.AutoSize = True
        Me.CheckBox_Sita_Uke.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "SITA_UKE_Flg", True))
        Me.CheckBox_Sita_Uke.Location = New System.Drawing.Point(371, 71)
        Me.CheckBox_Sita_Uke.Name = "CheckBox_Sita_Uke"
        Me.CheckBox_Sita_Uke.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Sita_Uke.TabIndex = 6
        Me.CheckBox_Sita_Uke.Text = "下請"
        Me.CheckBox_Sita_Uke.UseVisualStyleBackColor = True
        '
        'CheckBox_Moto_Uke
        '
        Me.CheckBox_Moto_Uke.AutoSize = True
        Me.CheckBox_Moto_Uke.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "MOTO_UKE_Flg", True))
        Me.CheckBox_Moto_Uke.Location = New System.Drawing.Point(371, 54)
        Me.CheckBox_Moto_Uke.Name = "CheckBox_Moto_Uke"
        Me.CheckBox_Moto_Uke.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Moto_Uke.TabIndex = 5
        Me.CheckBox_Moto_Uke.Text = "元請"
        Me.CheckBox_Moto_Uke.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(22, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 12)
        Me.Label34.TabIndex = 106
        Me.Label34.Text = "TEL1"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(0, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 12)
        Me.Label37.TabIndex = 44
        Me.Label37.Text = "事業所名"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_Tel1
        '
        Me.TextBox_K_Tel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_K_Tel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_TEL1", True))
        Me.TextBox_K_Tel1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_K_Tel1.Location = New System.Drawing.Point(55, 72)
        Me.TextBox_K_Tel1.MaxLength = 30
        Me.TextBox_K_Tel1.Name = "TextBox_K_Tel1"
        Me.TextBox_K_Tel1.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_K_Tel1.TabIndex = 4
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(9, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 12)
        Me.Label36.TabIndex = 43
        Me.Label36.Text = "会社名"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(298, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 12)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "※表示(2段)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Kaisya_F
        '
        Me.TextBox_Kaisya_F.AcceptsReturn = True
        Me.TextBox_Kaisya_F.AcceptsTab = True
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()

    End Sub
End Class
