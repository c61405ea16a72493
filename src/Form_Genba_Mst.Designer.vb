Partial Class Form_Genba_Mst
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.StatusStrip_Genba = New System.Windows.Forms.StatusStrip
        Me.Button_Map_View = New System.Windows.Forms.Button
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox_Zahyou = New System.Windows.Forms.TextBox
        Me.BindingSource_Genba = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.TabControl_Gen_Data = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel_1 = New System.Windows.Forms.Panel
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Button_Map_View2 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.CheckBox_Tanka_Flg = New System.Windows.Forms.CheckBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox_Jyusho1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView_G_YOTEI = New System.Windows.Forms.DataGridView
        Me.GENBACODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYYOUBIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYDAYCLASSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.GY_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GY_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYNINZUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYDAYBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.BindingSource_G_YOTEI = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Yotei = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.RadioButtonYoubi_Sitei = New System.Windows.Forms.RadioButton
        Me.RadioButton_Day_Sitei = New System.Windows.Forms.RadioButton
        Me.ComboBox_Day_Sitei1 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBox_YO_TimeE = New System.Windows.Forms.ComboBox
        Me.ComboBox_YO_TimeS = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.CheckBox_Kadou_First_Set = New System.Windows.Forms.CheckBox
        Me.ComboBox_Day_Kubun = New System.Windows.Forms.ComboBox
        Me.Button_Yotei_Make = New System.Windows.Forms.Button
        Me.Button_Yotei_Write = New System.Windows.Forms.Button
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.DataGridView_Sagyo = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_SYOHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHANGEDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_OYA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_SYASU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_NINZU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_KOSU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_KOMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_G_SAGYO = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView_Main = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SM_SYOHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SM_OYA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SM_OYA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SM_VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SM_SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SM_SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SM_SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_SHO_Sel = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button_Sagyo_Write = New System.Windows.Forms.Button
        Me.TabControl_Yotei_Sel = New System.Windows.Forms.TabControl
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.ComboBox_Yotei_Sel = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabControl_Tanka_Type = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TYPE_S = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_SHO = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBox_Tanka_Type = New System.Windows.Forms.ComboBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.DataGridView_Tanka_List = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYOHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OYA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OYA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_URI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_URI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_URI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_URI_CyakuCyusi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_KAI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_KAI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_KAI_CyakuCyusi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEF_KOUSOKU_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEF_Yasumi_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEF_S_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEF_E_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_Tanka = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Tanka = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.Button_TYPE_COPY = New System.Windows.Forms.Button
        Me.Button_T_UP = New System.Windows.Forms.Button
        Me.TabControl_Mny_Sel = New System.Windows.Forms.TabControl
        Me.Tab_Tan_All = New System.Windows.Forms.TabPage
        Me.Tab_Tan_Car = New System.Windows.Forms.TabPage
        Me.Tab_Tan_Sya = New System.Windows.Forms.TabPage
        Me.Tab_Tan_Bihin = New System.Windows.Forms.TabPage
        Me.Tab_Tan_Skill = New System.Windows.Forms.TabPage
        Me.Tab_Tan_BU = New System.Windows.Forms.TabPage
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.DataGridView_NITEI_VIEW = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_GENBA_JYUSYO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_SYUGOU_JYUSYO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NYOTEININZUCntDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NYOTEICARCntDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGENBABIKOUDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_GENBA_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.N_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_TORIHIKI_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TORIHIKI_SEIKYU_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.NV_SYAIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SEIKYU_KINGAKU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SIHARAI_KINGAKU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_NITEI_MST = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox_JITU_KEI = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox_JITU_KAI = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox_K_CNT = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox_YO_Start = New System.Windows.Forms.TextBox
        Me.TextBox_JITU_URI = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox_YO_End = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox_Y_Sime = New System.Windows.Forms.CheckBox
        Me.CheckBox_Y_Genba = New System.Windows.Forms.CheckBox
        Me.ComboBox_Y_Day_Kubun = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.RadioButton_SEL_SYA3 = New System.Windows.Forms.RadioButton
        Me.ComboBox_Sime_N3 = New System.Windows.Forms.ComboBox
        Me.ComboBox_Sime_S3 = New System.Windows.Forms.ComboBox
        Me.RadioButton_SEL_SYA2 = New System.Windows.Forms.RadioButton
        Me.ComboBox_Sime_G3 = New System.Windows.Forms.ComboBox
        Me.ComboBox_Sime_N2 = New System.Windows.Forms.ComboBox
        Me.RadioButton_SEL_SYA1 = New System.Windows.Forms.RadioButton
        Me.ComboBox_Sime_S2 = New System.Windows.Forms.ComboBox
        Me.RadioButton_SEL_Tuki = New System.Windows.Forms.RadioButton
        Me.ComboBox_Sime_G2 = New System.Windows.Forms.ComboBox
        Me.RadioButton_SEL_KIKAN = New System.Windows.Forms.RadioButton
        Me.ComboBox_Sime_N1 = New System.Windows.Forms.ComboBox
        Me.DateTimePicker_K_ED = New System.Windows.Forms.DateTimePicker
        Me.ComboBox_Sime_S1 = New System.Windows.Forms.ComboBox
        Me.ComboBox_Sime_G1 = New System.Windows.Forms.ComboBox
        Me.DateTimePicker_K_ST = New System.Windows.Forms.DateTimePicker
        Me.ComboBox_Y_Simebi = New System.Windows.Forms.ComboBox
        Me.ComboBox_Y_Month = New System.Windows.Forms.ComboBox
        Me.Button_Y_Day_Set = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button_DEB_GO = New System.Windows.Forms.Button
        Me.DataGridView_GENBA = New System.Windows.Forms.DataGridView
        Me.GENBANAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBAFURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_GENBA_STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBAKADOKUBUNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GTIMESTARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GTIMEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBAJYUSYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYUGOUJYUSYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUNAME1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUNAME2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUNAME3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBABIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JIMUSYOTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JIMUSYOFAXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TORIHIKICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel_Sel = New System.Windows.Forms.Panel
        Me.CheckBox_List_All = New System.Windows.Forms.CheckBox
        Me.CheckBox_Tori_Sel = New System.Windows.Forms.CheckBox
        Me.TextBox_Genba_Code = New System.Windows.Forms.TextBox
        Me.TextBox_Torihiki_Code = New System.Windows.Forms.TextBox
        Me.TabControl_Sel = New System.Windows.Forms.TabControl
        Me.全て = New System.Windows.Forms.TabPage
        Me.ア = New System.Windows.Forms.TabPage
        Me.カ = New System.Windows.Forms.TabPage
        Me.サ = New System.Windows.Forms.TabPage
        Me.タ = New System.Windows.Forms.TabPage
        Me.ナ = New System.Windows.Forms.TabPage
        Me.ハ = New System.Windows.Forms.TabPage
        Me.マ = New System.Windows.Forms.TabPage
        Me.ヤ = New System.Windows.Forms.TabPage
        Me.ラ = New System.Windows.Forms.TabPage
        Me.ワ = New System.Windows.Forms.TabPage
        Me.AB = New System.Windows.Forms.TabPage
        Me.BindingNavigator_Gen = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Panel_Head = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox_End = New System.Windows.Forms.ComboBox
        Me.ComboBox_Start = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox_Genba_Name = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox_Kadou_kubun = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox_Tantou3_Furi = New System.Windows.Forms.TextBox
        Me.TextBox_Tantou3_Tel = New System.Windows.Forms.TextBox
        Me.TextBox_Tantou2_Furi = New System.Windows.Forms.TextBox
        Me.TextBox_Tantou2_Tel = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox_Tantou3 = New System.Windows.Forms.ComboBox
        Me.ComboBox_Tantou2 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox_Tantou1 = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox_Tantou1_Furi = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox_Tantou1_Tel = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox_Kadou_St = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button_Kaisya = New System.Windows.Forms.Button
        Me.TextBox_Kaisya_Name = New System.Windows.Forms.TextBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Button_Del = New System.Windows.Forms.Button
        Me.Button_Add = New System.Windows.Forms.Button
        Me.Button_Save = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.TableAdapter_T_GENBA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter
        Me.TableAdapter_T_GENBA_YOTEI_S = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBA_YOTEI_STableAdapter
        Me.TableAdapter_J_SYOHIN_USE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_USETableAdapter
        Me.TableAdapter_NITEI_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.NITEI_MSTTableAdapter
        Me.TableAdapter_J_SYOHIN_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_MSTTableAdapter
        Me.TableAdapter_GENBA_SYOHIN = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBA_SYOHINTableAdapter
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Gen_Data.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel_1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView_G_YOTEI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BindingSource_G_YOTEI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Yotei.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView_Sagyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_G_SAGYO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SHO_Sel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Yotei_Sel.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl_Tanka_Type.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Tanka.SuspendLayout()
        Me.TabControl_Mny_Sel.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        CType(Me.DataGridView_NITEI_VIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.DataGridView_GENBA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Sel.SuspendLayout()
        Me.TabControl_Sel.SuspendLayout()
        CType(Me.BindingNavigator_Gen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_Gen.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip_Genba
        '
        Me.StatusStrip_Genba.Location = New System.Drawing.Point(0, 546)
        Me.StatusStrip_Genba.Name = "StatusStrip_Genba"
        Me.StatusStrip_Genba.Size = New System.Drawing.Size(872, 22)
        Me.StatusStrip_Genba.TabIndex = 54
        Me.StatusStrip_Genba.Text = "StatusStrip1"
        '
        'Button_Map_View
        '
        Me.Button_Map_View.Location = New System.Drawing.Point(467, 136)
        Me.Button_Map_View.Name = "Button_Map_View"
        Me.Button_Map_View.Size = New System.Drawing.Size(75, 23)
        Me.Button_Map_View.TabIndex = 9
        Me.Button_Map_View.Text = "地図表示"
        Me.Button_Map_View.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(27, 141)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 12)
        Me.Label50.TabIndex = 180
        Me.Label50.Text = "座標"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Zahyou
        '
        Me.TextBox_Zahyou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_ZAHYOU", True))
        Me.TextBox_Zahyou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Zahyou.Location = New System.Drawing.Point(62, 138)
        Me.TextBox_Zahyou.MaxLength = 100
        Me.TextBox_Zahyou.Name = "TextBox_Zahyou"
        Me.TextBox_Zahyou.Size = New System.Drawing.Size(400, 19)
        Me.TextBox_Zahyou.TabIndex = 8
        '
        'BindingSource_Genba
        '
        Me.BindingSource_Genba.DataMember = "T_GENBA"
        Me.BindingSource_Genba.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Genba.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_Genba.Sort = "GENBA_FURI ASC,GENBA_NAME ASC"
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl_Gen_Data
        '
        Me.TabControl_Gen_Data.Controls.Add(Me.TabPage1)
        Me.TabControl_Gen_Data.Controls.Add(Me.TabPage2)
        Me.TabControl_Gen_Data.Controls.Add(Me.TabPage18)
        Me.TabControl_Gen_Data.Controls.Add(Me.TabPage3)
        Me.TabControl_Gen_Data.Controls.Add(Me.TabPage16)
        Me.TabControl_Gen_Data.Controls.Add(Me.TabPage4)
        Me.TabControl_Gen_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_Gen_Data.Location = New System.Drawing.Point(0, 163)
        Me.TabControl_Gen_Data.Name = "TabControl_Gen_Data"
        Me.TabControl_Gen_Data.SelectedIndex = 0
        Me.TabControl_Gen_Data.Size = New System.Drawing.Size(682, 358)
        Me.TabControl_Gen_Data.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel_1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(674, 333)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "　詳細　"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel_1
        '
        Me.Panel_1.Controls.Add(Me.CheckBox2)
        Me.Panel_1.Controls.Add(Me.Button_Map_View2)
        Me.Panel_1.Controls.Add(Me.Label12)
        Me.Panel_1.Controls.Add(Me.CheckBox_Tanka_Flg)
        Me.Panel_1.Controls.Add(Me.TextBox12)
        Me.Panel_1.Controls.Add(Me.Label11)
        Me.Panel_1.Controls.Add(Me.TextBox10)
        Me.Panel_1.Controls.Add(Me.Label10)
        Me.Panel_1.Controls.Add(Me.TextBox9)
        Me.Panel_1.Controls.Add(Me.RichTextBox1)
        Me.Panel_1.Controls.Add(Me.Label40)
        Me.Panel_1.Controls.Add(Me.Label9)
        Me.Panel_1.Controls.Add(Me.TextBox8)
        Me.Panel_1.Controls.Add(Me.TextBox_Jyusho1)
        Me.Panel_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_1.Location = New System.Drawing.Point(3, 3)
        Me.Panel_1.Name = "Panel_1"
        Me.Panel_1.Size = New System.Drawing.Size(668, 327)
        Me.Panel_1.TabIndex = 0
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_Genba, "GENBA_SHIME_FLG", True))
        Me.CheckBox2.Location = New System.Drawing.Point(504, 176)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "現場の〆日有り"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button_Map_View2
        '
        Me.Button_Map_View2.Location = New System.Drawing.Point(8, 3)
        Me.Button_Map_View2.Name = "Button_Map_View2"
        Me.Button_Map_View2.Size = New System.Drawing.Size(64, 23)
        Me.Button_Map_View2.TabIndex = 2
        Me.Button_Map_View2.Text = "現場住所"
        Me.Button_Map_View2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Map_View2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(192, 177)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 12)
        Me.Label12.TabIndex = 96
        Me.Label12.Text = "事務所FAX"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Tanka_Flg
        '
        Me.CheckBox_Tanka_Flg.AutoSize = True
        Me.CheckBox_Tanka_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_Genba, "GENBA_TANKA_FLG", True))
        Me.CheckBox_Tanka_Flg.Location = New System.Drawing.Point(393, 176)
        Me.CheckBox_Tanka_Flg.Name = "CheckBox_Tanka_Flg"
        Me.CheckBox_Tanka_Flg.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox_Tanka_Flg.TabIndex = 7
        Me.CheckBox_Tanka_Flg.Text = "現場の単価有り"
        Me.CheckBox_Tanka_Flg.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "JIMUSYO_FAX", True))
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox12.Location = New System.Drawing.Point(259, 174)
        Me.TextBox12.MaxLength = 30
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(110, 19)
        Me.TextBox12.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 177)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 12)
        Me.Label11.TabIndex = 94
        Me.Label11.Text = "事務所TEL"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "JIMUSYO_TEL", True))
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox10.Location = New System.Drawing.Point(73, 174)
        Me.TextBox10.MaxLength = 30
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(110, 19)
        Me.TextBox10.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 12)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "事務所住所"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox9
        '
        Me.TextBox9.AcceptsReturn = True
        Me.TextBox9.AcceptsTab = True
        Me.TextBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "JIMUSYO_JYUSYO", True))
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox9.Location = New System.Drawing.Point(73, 117)
        Me.TextBox9.MaxLength = 250
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(586, 45)
        Me.TextBox9.TabIndex = 4
        Me.TextBox9.Text = "サンプル県見本市架空町1-2-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見本通り角"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_BIKOU", True))
        Me.RichTextBox1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox1.Location = New System.Drawing.Point(73, 199)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(588, 125)
        Me.RichTextBox1.TabIndex = 9
        Me.RichTextBox1.Text = ""
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(38, 202)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 89
        Me.Label40.Text = "備考"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "集合場所"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox8
        '
        Me.TextBox8.AcceptsReturn = True
        Me.TextBox8.AcceptsTab = True
        Me.TextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SYUGOU_JYUSYO", True))
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox8.Location = New System.Drawing.Point(73, 60)
        Me.TextBox8.MaxLength = 250
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(586, 45)
        Me.TextBox8.TabIndex = 3
        Me.TextBox8.Text = "サンプル県見本市架空町1-2-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見本通り角"
        '
        'TextBox_Jyusho1
        '
        Me.TextBox_Jyusho1.AcceptsReturn = True
        Me.TextBox_Jyusho1.AcceptsTab = True
        Me.TextBox_Jyusho1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Jyusho1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Jyusho1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_JYUSYO", True))
        Me.TextBox_Jyusho1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusho1.Location = New System.Drawing.Point(73, 3)
        Me.TextBox_Jyusho1.MaxLength = 250
        Me.TextBox_Jyusho1.Multiline = True
        Me.TextBox_Jyusho1.Name = "TextBox_Jyusho1"
        Me.TextBox_Jyusho1.Size = New System.Drawing.Size(586, 45)
        Me.TextBox_Jyusho1.TabIndex = 1
        Me.TextBox_Jyusho1.Text = "サンプル県見本市架空町1-2-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見本通り角"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView_G_YOTEI)
        Me.TabPage2.Controls.Add(Me.Panel_Yotei)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(674, 333)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "予定日"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView_G_YOTEI
        '
        Me.DataGridView_G_YOTEI.AllowUserToAddRows = False
        Me.DataGridView_G_YOTEI.AllowUserToDeleteRows = False
        Me.DataGridView_G_YOTEI.AllowUserToOrderColumns = True
        Me.DataGridView_G_YOTEI.AutoGenerateColumns = False
        Me.DataGridView_G_YOTEI.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_G_YOTEI.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_G_YOTEI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_G_YOTEI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GENBACODEDataGridViewTextBoxColumn1, Me.GYYOUBIDataGridViewTextBoxColumn, Me.GYDAYCLASSDataGridViewTextBoxColumn, Me.GYYOTEIFLG1DataGridViewTextBoxColumn, Me.GY_TIME_START, Me.GY_TIME_END, Me.GYNINZUDataGridViewTextBoxColumn, Me.GYDAYBIKOUDataGridViewTextBoxColumn})
        Me.DataGridView_G_YOTEI.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_G_YOTEI.DataSource = Me.BindingSource_G_YOTEI
        Me.DataGridView_G_YOTEI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_G_YOTEI.Location = New System.Drawing.Point(3, 52)
        Me.DataGridView_G_YOTEI.Name = "DataGridView_G_YOTEI"
        Me.DataGridView_G_YOTEI.RowHeadersWidth = 15
        Me.DataGridView_G_YOTEI.RowTemplate.Height = 21
        Me.DataGridView_G_YOTEI.Size = New System.Drawing.Size(668, 278)
        Me.DataGridView_G_YOTEI.TabIndex = 2
        '
        'GENBACODEDataGridViewTextBoxColumn1
        '
        Me.GENBACODEDataGridViewTextBoxColumn1.DataPropertyName = "GENBA_CODE"
        Me.GENBACODEDataGridViewTextBoxColumn1.HeaderText = "現場コード"
        Me.GENBACODEDataGridViewTextBoxColumn1.Name = "GENBACODEDataGridViewTextBoxColumn1"
        Me.GENBACODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.GENBACODEDataGridViewTextBoxColumn1.Width = 81
        '
        'GYYOUBIDataGridViewTextBoxColumn
        '
        Me.GYYOUBIDataGridViewTextBoxColumn.DataPropertyName = "GY_YOUBI"
        Me.GYYOUBIDataGridViewTextBoxColumn.HeaderText = "日付or曜日"
        Me.GYYOUBIDataGridViewTextBoxColumn.Name = "GYYOUBIDataGridViewTextBoxColumn"
        Me.GYYOUBIDataGridViewTextBoxColumn.ReadOnly = True
        Me.GYYOUBIDataGridViewTextBoxColumn.Width = 88
        '
        'GYDAYCLASSDataGridViewTextBoxColumn
        '
        Me.GYDAYCLASSDataGridViewTextBoxColumn.DataPropertyName = "GY_DAY_CLASS"
        Me.GYDAYCLASSDataGridViewTextBoxColumn.HeaderText = "日区分"
        Me.GYDAYCLASSDataGridViewTextBoxColumn.Name = "GYDAYCLASSDataGridViewTextBoxColumn"
        Me.GYDAYCLASSDataGridViewTextBoxColumn.ReadOnly = True
        Me.GYDAYCLASSDataGridViewTextBoxColumn.Width = 66
        '
        'GYYOTEIFLG1DataGridViewTextBoxColumn
        '
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.DataPropertyName = "GY_YOTEI_FLG1"
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.HeaderText = "可否"
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.Name = "GYYOTEIFLG1DataGridViewTextBoxColumn"
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.Width = 54
        '
        'GY_TIME_START
        '
        Me.GY_TIME_START.DataPropertyName = "GY_TIME_START"
        Me.GY_TIME_START.HeaderText = "開始時間"
        Me.GY_TIME_START.Name = "GY_TIME_START"
        Me.GY_TIME_START.Width = 78
        '
        'GY_TIME_END
        '
        Me.GY_TIME_END.DataPropertyName = "GY_TIME_END"
        Me.GY_TIME_END.HeaderText = "終了時間"
        Me.GY_TIME_END.Name = "GY_TIME_END"
        Me.GY_TIME_END.Width = 78
        '
        'GYNINZUDataGridViewTextBoxColumn
        '
        Me.GYNINZUDataGridViewTextBoxColumn.DataPropertyName = "GY_NINZU"
        Me.GYNINZUDataGridViewTextBoxColumn.HeaderText = "人数"
        Me.GYNINZUDataGridViewTextBoxColumn.Name = "GYNINZUDataGridViewTextBoxColumn"
        Me.GYNINZUDataGridViewTextBoxColumn.Width = 54
        '
        'GYDAYBIKOUDataGridViewTextBoxColumn
        '
        Me.GYDAYBIKOUDataGridViewTextBoxColumn.DataPropertyName = "GY_DAY_BIKOU"
        Me.GYDAYBIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.GYDAYBIKOUDataGridViewTextBoxColumn.Name = "GYDAYBIKOUDataGridViewTextBoxColumn"
        Me.GYDAYBIKOUDataGridViewTextBoxColumn.Width = 54
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(95, 26)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem6.Text = "削除"
        '
        'BindingSource_G_YOTEI
        '
        Me.BindingSource_G_YOTEI.DataMember = "T_GENBA_YOTEI_S"
        Me.BindingSource_G_YOTEI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_G_YOTEI.Filter = ""
        Me.BindingSource_G_YOTEI.Sort = "VIEW_ORDER1 Asc,GY_YOUBI Asc,GY_DAY_CLASS Asc"
        '
        'Panel_Yotei
        '
        Me.Panel_Yotei.Controls.Add(Me.Label21)
        Me.Panel_Yotei.Controls.Add(Me.RadioButtonYoubi_Sitei)
        Me.Panel_Yotei.Controls.Add(Me.RadioButton_Day_Sitei)
        Me.Panel_Yotei.Controls.Add(Me.ComboBox_Day_Sitei1)
        Me.Panel_Yotei.Controls.Add(Me.Label16)
        Me.Panel_Yotei.Controls.Add(Me.ComboBox_YO_TimeE)
        Me.Panel_Yotei.Controls.Add(Me.ComboBox_YO_TimeS)
        Me.Panel_Yotei.Controls.Add(Me.Label19)
        Me.Panel_Yotei.Controls.Add(Me.CheckBox_Kadou_First_Set)
        Me.Panel_Yotei.Controls.Add(Me.ComboBox_Day_Kubun)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_Make)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_Write)
        Me.Panel_Yotei.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Yotei.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Yotei.Name = "Panel_Yotei"
        Me.Panel_Yotei.Size = New System.Drawing.Size(668, 49)
        Me.Panel_Yotei.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(26, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 12)
        Me.Label21.TabIndex = 196
        Me.Label21.Text = "日区分"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButtonYoubi_Sitei
        '
        Me.RadioButtonYoubi_Sitei.AutoSize = True
        Me.RadioButtonYoubi_Sitei.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButtonYoubi_Sitei.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_Genba, "KADOU_SYUU_FLG", True))
        Me.RadioButtonYoubi_Sitei.Location = New System.Drawing.Point(24, 28)
        Me.RadioButtonYoubi_Sitei.Name = "RadioButtonYoubi_Sitei"
        Me.RadioButtonYoubi_Sitei.Size = New System.Drawing.Size(95, 16)
        Me.RadioButtonYoubi_Sitei.TabIndex = 5
        Me.RadioButtonYoubi_Sitei.TabStop = True
        Me.RadioButtonYoubi_Sitei.Text = "毎週曜日指定"
        Me.RadioButtonYoubi_Sitei.UseVisualStyleBackColor = True
        '
        'RadioButton_Day_Sitei
        '
        Me.RadioButton_Day_Sitei.AutoSize = True
        Me.RadioButton_Day_Sitei.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_Day_Sitei.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_Genba, "KADOU_BI_FLG", True))
        Me.RadioButton_Day_Sitei.Location = New System.Drawing.Point(131, 27)
        Me.RadioButton_Day_Sitei.Name = "RadioButton_Day_Sitei"
        Me.RadioButton_Day_Sitei.Size = New System.Drawing.Size(95, 16)
        Me.RadioButton_Day_Sitei.TabIndex = 6
        Me.RadioButton_Day_Sitei.TabStop = True
        Me.RadioButton_Day_Sitei.Text = "毎月日付指定"
        Me.RadioButton_Day_Sitei.UseVisualStyleBackColor = True
        '
        'ComboBox_Day_Sitei1
        '
        Me.ComboBox_Day_Sitei1.FormattingEnabled = True
        Me.ComboBox_Day_Sitei1.Location = New System.Drawing.Point(232, 24)
        Me.ComboBox_Day_Sitei1.Name = "ComboBox_Day_Sitei1"
        Me.ComboBox_Day_Sitei1.Size = New System.Drawing.Size(53, 20)
        Me.ComboBox_Day_Sitei1.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(213, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 192
        Me.Label16.Text = "時間"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_YO_TimeE
        '
        Me.ComboBox_YO_TimeE.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_YO_TimeE.FormattingEnabled = True
        Me.ComboBox_YO_TimeE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_YO_TimeE.Location = New System.Drawing.Point(324, 3)
        Me.ComboBox_YO_TimeE.MaxLength = 10
        Me.ComboBox_YO_TimeE.Name = "ComboBox_YO_TimeE"
        Me.ComboBox_YO_TimeE.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_YO_TimeE.TabIndex = 3
        '
        'ComboBox_YO_TimeS
        '
        Me.ComboBox_YO_TimeS.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_YO_TimeS.FormattingEnabled = True
        Me.ComboBox_YO_TimeS.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_YO_TimeS.Location = New System.Drawing.Point(248, 3)
        Me.ComboBox_YO_TimeS.MaxLength = 10
        Me.ComboBox_YO_TimeS.Name = "ComboBox_YO_TimeS"
        Me.ComboBox_YO_TimeS.Size = New System.Drawing.Size(53, 20)
        Me.ComboBox_YO_TimeS.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(307, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 189
        Me.Label19.Text = "～"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Kadou_First_Set
        '
        Me.CheckBox_Kadou_First_Set.AutoSize = True
        Me.CheckBox_Kadou_First_Set.Checked = True
        Me.CheckBox_Kadou_First_Set.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Kadou_First_Set.Location = New System.Drawing.Point(388, 6)
        Me.CheckBox_Kadou_First_Set.Name = "CheckBox_Kadou_First_Set"
        Me.CheckBox_Kadou_First_Set.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox_Kadou_First_Set.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Kadou_First_Set.TabIndex = 4
        Me.CheckBox_Kadou_First_Set.Text = "初期可否設定"
        Me.CheckBox_Kadou_First_Set.UseVisualStyleBackColor = True
        '
        'ComboBox_Day_Kubun
        '
        Me.ComboBox_Day_Kubun.FormattingEnabled = True
        Me.ComboBox_Day_Kubun.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Day_Kubun.Location = New System.Drawing.Point(73, 3)
        Me.ComboBox_Day_Kubun.Name = "ComboBox_Day_Kubun"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
