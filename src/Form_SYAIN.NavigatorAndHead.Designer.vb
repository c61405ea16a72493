Partial Class Form_SYAIN
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_SYAIN))
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.BindingNavigator_SYA = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingSource_SYA = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.TabControl_Sel = New System.Windows.Forms.TabControl()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.Button_CSV_Read = New System.Windows.Forms.Button()
        Me.Button_CSV_Write = New System.Windows.Forms.Button()
        Me.Button_Data_Chk = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_File_Name = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox_Sya = New System.Windows.Forms.PictureBox()
        Me.Button_Map_View = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox_Zahyou = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox_Kadou_St = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Keisyou = New System.Windows.Forms.ComboBox()
        Me.GroupBox_Status = New System.Windows.Forms.GroupBox()
        Me.FS_KadouKubun_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Button_Mail = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Name = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Keitai = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_Tel = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Name_Furi = New System.Windows.Forms.TextBox()
        Me.Button_Del = New System.Windows.Forms.Button()
        Me.TextBox_SYain_Code = New System.Windows.Forms.TextBox()
        Me.Panel_Tab = New System.Windows.Forms.Panel()
        Me.TabControl_F_SYAIN_DATA = New System.Windows.Forms.TabControl()
        Me.住所 = New System.Windows.Forms.TabPage()
        Me.Panel_Adless = New System.Windows.Forms.Panel()
        Me.Button_Map_View2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_kikan_e = New System.Windows.Forms.TextBox()
        Me.ComboBox_Nyusya = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox_kikan_week = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox_kikan_s = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox_moyori_fun = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox_tukin_min = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_tukin_time = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_Jyusho_Furi = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_Jyusho2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_Jyusho1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_Yubin = New System.Windows.Forms.TextBox()
        Me.個人情報 = New System.Windows.Forms.TabPage()
        Me.Panel_Kojin = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox_siryoku_L = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox_siryoku_R = New System.Windows.Forms.TextBox()
        Me.TextBox_ketuatu_H = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox_ketuatu_L = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox_taijyu = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox_sincyo = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox_PH = New System.Windows.Forms.GroupBox()
        Me.ComboBox_BLAD_AB = New System.Windows.Forms.ComboBox()
        Me.ComboBox_BLAD_PH = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.連絡先 = New System.Windows.Forms.TabPage()
        Me.Panel_Renraku = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.予定 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Yotei = New System.Windows.Forms.DataGridView()
        Me.SYAIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOTEICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SETDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYYOUBIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYDAYCLASSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_YOTEI_FLG1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYDAYBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SYAIN_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingSource_S_YOTEI = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Yotei = New System.Windows.Forms.Panel()
        Me.CheckBox_Kadou_First_Set = New System.Windows.Forms.CheckBox()
        Me.Button_Yotei_Add = New System.Windows.Forms.Button()
        Me.Button_Y_Cancel = New System.Windows.Forms.Button()
        Me.Button_Yotei_Write = New System.Windows.Forms.Button()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Kadou = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINCODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOTEICODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KA_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINFURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SETDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYDAYCLASSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TORIHIKINAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBANAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMESTARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NITEICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTORIHIKICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGENBACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KA_SYAIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.KA_SYAIN_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.JITUTIMESTARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZANGYOTIMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SASYOHINNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SASAGYONAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SA_SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYKAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYURIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SA_JITU_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SA_JITU_URI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUKAIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUURIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUURICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUKAIAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUURIAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_S_Yotei_List = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox_JITU_KEI = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox_JITU_KAI = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox_K_CNT = New System.Windows.Forms.TextBox()
        Me.TextBox_JITU_URI = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Meisai = New System.Windows.Forms.DataGridView()
        Me.ME_MOTO_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_SYAIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_GENBA_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_BUNRUI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_HIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_SAGYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_SAGYO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_MONEY_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_ZANGYO_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_JITU_KAI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_CHIKOKU_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_JITU_KAI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_JITU__Add_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_JITU_KAI_Add = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_GOUKEI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_MAIN_KEY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_RENBAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_MEISAI = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox_Kuyo_Cnt = New System.Windows.Forms.TextBox()
        Me.Button_Print = New System.Windows.Forms.Button()
        Me.TextBox_Mei_Kei = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.CheckBox_Y_Sime = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Y_Genba = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Y_Day_Kubun = New System.Windows.Forms.ComboBox()
        Me.TextBox_YO_End = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox_YO_Start = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button_Y_Day_Set = New System.Windows.Forms.Button()
        Me.TextBox_SEL_SYA1 = New System.Windows.Forms.TextBox()
        Me.BindingSource_Jisya = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox_SEL_SYA3 = New System.Windows.Forms.TextBox()
        Me.RadioButton_SEL_SYA3 = New System.Windows.Forms.RadioButton()
        Me.TextBox_SEL_SYA2 = New System.Windows.Forms.TextBox()
        Me.RadioButton_SEL_SYA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_SEL_SYA1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_SEL_Tuki = New System.Windows.Forms.RadioButton()
        Me.RadioButton_SEL_KIKAN = New System.Windows.Forms.RadioButton()
        Me.DateTimePicker_K_ED = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_K_ST = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox_Y_Simebi = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Y_Month = New System.Windows.Forms.ComboBox()
        Me.社員ｽｷﾙ = New System.Windows.Forms.TabPage()
        Me.社員単価 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPE_S = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_SHO = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Tanka_List = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OYA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OYA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_S_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_E_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_KOUSOKU_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Tanka = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Tanka = New System.Windows.Forms.Panel()
        Me.Button_T_UP = New System.Windows.Forms.Button()
        Me.Button_T_ADD = New System.Windows.Forms.Button()
        Me.家族 = New System.Windows.Forms.TabPage()
        Me.デバッグ = New System.Windows.Forms.TabPage()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button_DEB_GO = New System.Windows.Forms.Button()
        Me.DataGridView_J_SYAIN = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_SYAIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip_SYAIN = New System.Windows.Forms.StatusStrip()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button_Add = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Panel_Sel = New System.Windows.Forms.Panel()
        Me.CheckBox_List_All = New System.Windows.Forms.CheckBox()
        Me.TableAdapter_J_SYAIN = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYAINTableAdapter()
        Me.TableAdapter_J_SYAIN_YOTEI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYAIN_YOTEITableAdapter()
        Me.TableAdapter_J_SYOHIN_USE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_USETableAdapter()
        Me.TableAdapter_VIEW_NITEI_SYAIN_LIST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.VIEW_NITEI_SYAIN_LISTTableAdapter()
        Me.TableAdapter_J_KAISYA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_KAISYATableAdapter()
        Me.TableAdapter_J_SYOHIN_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_MSTTableAdapter()
        Me.TableAdapter_MEISAI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_MEISAITableAdapter()
        CType(Me.BindingNavigator_SYA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_SYA.SuspendLayout()
        CType(Me.BindingSource_SYA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Sel.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        CType(Me.PictureBox_Sya, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Status.SuspendLayout()
        Me.Panel_Tab.SuspendLayout()
        Me.TabControl_F_SYAIN_DATA.SuspendLayout()
        Me.住所.SuspendLayout()
        Me.Panel_Adless.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.個人情報.SuspendLayout()
        Me.Panel_Kojin.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox_PH.SuspendLayout()
        Me.連絡先.SuspendLayout()
        Me.Panel_Renraku.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.予定.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        CType(Me.DataGridView_Yotei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BindingSource_S_YOTEI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Yotei.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        CType(Me.DataGridView_Kadou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_S_Yotei_List, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView_Meisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_MEISAI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.BindingSource_Jisya, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.社員単価.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Tanka.SuspendLayout()
        Me.デバッグ.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView_J_SYAIN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel_Sel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'BindingNavigator_SYA
        '
        Me.BindingNavigator_SYA.AddNewItem = Nothing
        Me.BindingNavigator_SYA.BindingSource = Me.BindingSource_SYA
        Me.BindingNavigator_SYA.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_SYA.DeleteItem = Nothing
        Me.BindingNavigator_SYA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator_SYA.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator_SYA.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator_SYA.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator_SYA.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator_SYA.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator_SYA.Name = "BindingNavigator_SYA"
        Me.BindingNavigator_SYA.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator_SYA.Size = New System.Drawing.Size(761, 25)
        Me.BindingNavigator_SYA.TabIndex = 4
        Me.BindingNavigator_SYA.Text = "BindingNavigator1"
        '
        'BindingSource_SYA
        '
        Me.BindingSource_SYA.DataMember = "J_SYAIN"
        Me.BindingSource_SYA.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SYA.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_SYA.Sort = "SYAIN_FURI ASC"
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
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.AutoScroll = True
        Me.ContentPanel.Size = New System.Drawing.Size(728, 588)
        '
        'TabControl_Sel
        '
        Me.TabControl_Sel.Controls.Add(Me.TabPage20)
        Me.TabControl_Sel.Controls.Add(Me.TabPage1)
        Me.TabControl_Sel.Controls.Add(Me.TabPage2)
        Me.TabControl_Sel.Controls.Add(Me.TabPage5)
        Me.TabControl_Sel.Controls.Add(Me.TabPage6)
        Me.TabControl_Sel.Controls.Add(Me.TabPage7)
        Me.TabControl_Sel.Controls.Add(Me.TabPage8)
        Me.TabControl_Sel.Controls.Add(Me.TabPage9)
        Me.TabControl_Sel.Controls.Add(Me.TabPage10)
        Me.TabControl_Sel.Controls.Add(Me.TabPage11)
        Me.TabControl_Sel.Controls.Add(Me.TabPage12)
        Me.TabControl_Sel.Controls.Add(Me.TabPage13)
        Me.TabControl_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_Sel.ItemSize = New System.Drawing.Size(5, 17)
        Me.TabControl_Sel.Location = New System.Drawing.Point(0, 22)
        Me.TabControl_Sel.Multiline = True
        Me.TabControl_Sel.Name = "TabControl_Sel"
        Me.TabControl_Sel.Padding = New System.Drawing.Point(0, 3)
        Me.TabControl_Sel.SelectedIndex = 0
        Me.TabControl_Sel.Size = New System.Drawing.Size(189, 40)
        Me.TabControl_Sel.TabIndex = 17
        '
        'TabPage20
        '
        Me.TabPage20.Location = New System.Drawing.Point(4, 38)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(181, 0)
        Me.TabPage20.TabIndex = 11
        Me.TabPage20.Text = "全て"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 38)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(181, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ア"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 38)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(181, 0)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "カ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 38)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(181, 0)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "サ"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 38)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(181, 0)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "タ"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 38)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(181, 0)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "ナ"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 38)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(181, 0)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "ハ"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 38)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(181, 0)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "マ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 38)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(181, 0)
        Me.TabPage10.TabIndex = 7
        Me.TabPage10.Text = "ヤ"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 38)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(181, 0)
        Me.TabPage11.TabIndex = 8
        Me.TabPage11.Text = "ラ"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 38)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(181, 0)
        Me.TabPage12.TabIndex = 9
        Me.TabPage12.Text = "ワ"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 38)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(181, 0)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "AB"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Panel_Head
        '
        Me.Panel_Head.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Head.Controls.Add(Me.Button_CSV_Read)
        Me.Panel_Head.Controls.Add(Me.Button_CSV_Write)
        Me.Panel_Head.Controls.Add(Me.Button_Data_Chk)
        Me.Panel_Head.Controls.Add(Me.Label1)
        Me.Panel_Head.Controls.Add(Me.TextBox_File_Name)
        Me.Panel_Head.Controls.Add(Me.Button2)
        Me.Panel_Head.Controls.Add(Me.PictureBox_Sya)
        Me.Panel_Head.Controls.Add(Me.Button_Map_View)
        Me.Panel_Head.Controls.Add(Me.Label50)
        Me.Panel_Head.Controls.Add(Me.TextBox_Zahyou)
        Me.Panel_Head.Controls.Add(Me.Label8)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Kadou_St)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Keisyou)
        Me.Panel_Head.Controls.Add(Me.GroupBox_Status)
        Me.Panel_Head.Controls.Add(Me.Button_Mail)
        Me.Panel_Head.Controls.Add(Me.Label7)
        Me.Panel_Head.Controls.Add(Me.TextBox7)
        Me.Panel_Head.Controls.Add(Me.TextBox_Name)
        Me.Panel_Head.Controls.Add(Me.Label6)
        Me.Panel_Head.Controls.Add(Me.TextBox_Keitai)
        Me.Panel_Head.Controls.Add(Me.Label4)
        Me.Panel_Head.Controls.Add(Me.TextBox_Tel)
        Me.Panel_Head.Controls.Add(Me.Label3)
        Me.Panel_Head.Controls.Add(Me.Label2)
        Me.Panel_Head.Controls.Add(Me.Label5)
        Me.Panel_Head.Controls.Add(Me.TextBox_Name_Furi)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Head.Location = New System.Drawing.Point(0, 25)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(761, 158)
        Me.Panel_Head.TabIndex = 1
        '
        'Button_CSV_Read
        '
        Me.Button_CSV_Read.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_CSV_Read.Location = New System.Drawing.Point(486, 28)
        Me.Button_CSV_Read.Name = "Button_CSV_Read"
        Me.Button_CSV_Read.Size = New System.Drawing.Size(70, 23)
        Me.Button_CSV_Read.TabIndex = 244
        Me.Button_CSV_Read.TabStop = False
        Me.Button_CSV_Read.Text = "CSV読込"
        Me.Button_CSV_Read.UseVisualStyleBackColor = False
        '
        'Button_CSV_Write
        '
        Me.Button_CSV_Write.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_CSV_Write.Location = New System.Drawing.Point(486, 4)
        Me.Button_CSV_Write.Name = "Button_CSV_Write"
        Me.Button_CSV_Write.Size = New System.Drawing.Size(70, 23)
        Me.Button_CSV_Write.TabIndex = 243
        Me.Button_CSV_Write.TabStop = False
        Me.Button_CSV_Write.Text = "CSV保存"
        Me.Button_CSV_Write.UseVisualStyleBackColor = False
        '
        'Button_Data_Chk
        '
        Me.Button_Data_Chk.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Data_Chk.Location = New System.Drawing.Point(331, 48)
        Me.Button_Data_Chk.Name = "Button_Data_Chk"
        Me.Button_Data_Chk.Size = New System.Drawing.Size(75, 18)
        Me.Button_Data_Chk.TabIndex = 5
        Me.Button_Data_Chk.Text = "重複チェック"
        Me.Button_Data_Chk.UseVisualStyleBackColor = True
        Me.Button_Data_Chk.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(192, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "写真"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_File_Name
        '
        Me.TextBox_File_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_File_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_PHOTO", True))
        Me.TextBox_File_Name.Enabled = False
        Me.TextBox_File_Name.Location = New System.Drawing.Point(225, 134)
        Me.TextBox_File_Name.MaxLength = 150
        Me.TextBox_File_Name.Name = "TextBox_File_Name"
        Me.TextBox_File_Name.Size = New System.Drawing.Size(252, 19)
        Me.TextBox_File_Name.TabIndex = 12
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(483, 132)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "写真登録"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox_Sya
        '
        Me.PictureBox_Sya.BackColor = System.Drawing.Color.White
        Me.PictureBox_Sya.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_Sya.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_Sya.Name = "PictureBox_Sya"
        Me.PictureBox_Sya.Size = New System.Drawing.Size(154, 154)
        Me.PictureBox_Sya.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_Sya.TabIndex = 52
        Me.PictureBox_Sya.TabStop = False
        '
        'Button_Map_View
        '
        Me.Button_Map_View.Location = New System.Drawing.Point(483, 110)
        Me.Button_Map_View.Name = "Button_Map_View"
        Me.Button_Map_View.Size = New System.Drawing.Size(75, 23)
        Me.Button_Map_View.TabIndex = 11
        Me.Button_Map_View.Text = "地図表示"
        Me.Button_Map_View.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(192, 116)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 12)
        Me.Label50.TabIndex = 55
        Me.Label50.Text = "座標"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Zahyou
        '
        Me.TextBox_Zahyou.BackColor = System.Drawing.Color.White
        Me.TextBox_Zahyou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_ZAHYOU", True))
        Me.TextBox_Zahyou.Location = New System.Drawing.Point(225, 112)
        Me.TextBox_Zahyou.MaxLength = 100
        Me.TextBox_Zahyou.Name = "TextBox_Zahyou"
        Me.TextBox_Zahyou.Size = New System.Drawing.Size(252, 19)
        Me.TextBox_Zahyou.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(168, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "稼動状況"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Kadou_St
        '
        Me.ComboBox_Kadou_St.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Kadou_St.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_STATUS", True))
        Me.ComboBox_Kadou_St.FormattingEnabled = True
        Me.ComboBox_Kadou_St.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Kadou_St.Location = New System.Drawing.Point(225, 4)
        Me.ComboBox_Kadou_St.MaxLength = 20
        Me.ComboBox_Kadou_St.Name = "ComboBox_Kadou_St"
        Me.ComboBox_Kadou_St.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox_Kadou_St.TabIndex = 1
        '
        'ComboBox_Keisyou
        '
        Me.ComboBox_Keisyou.BackColor = System.Drawing.Color.White
        Me.ComboBox_Keisyou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "KEISYOU", True))
        Me.ComboBox_Keisyou.FormattingEnabled = True
        Me.ComboBox_Keisyou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Keisyou.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Keisyou.Location = New System.Drawing.Point(331, 24)
        Me.ComboBox_Keisyou.MaxLength = 20
        Me.ComboBox_Keisyou.Name = "ComboBox_Keisyou"
        Me.ComboBox_Keisyou.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox_Keisyou.TabIndex = 3
        '
        'GroupBox_Status
        '
        Me.GroupBox_Status.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Status.Controls.Add(Me.FS_KadouKubun_CheckedListBox)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
