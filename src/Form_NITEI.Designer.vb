Partial Class Form_NITEI
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StatusStrip_Nit = New System.Windows.Forms.StatusStrip()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox_Uke = New System.Windows.Forms.GroupBox()
        Me.Panel_Yotei = New System.Windows.Forms.Panel()
        Me.DataGridView_S_Yotei = New System.Windows.Forms.DataGridView()
        Me.nsID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_SYOHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_OYA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIEWORDERDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_SYASU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_NINZU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_KOSU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UKE_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UKE_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAR_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_CODE_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_NAME_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_CODE_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_NAME_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_CODE_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_NAME_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_CODE_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_NAME_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_CODE_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAIN_NAME_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYS_KOMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_N_SYOHIN = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox_Day_Kubun = New System.Windows.Forms.GroupBox()
        Me.Button_Day_Af = New System.Windows.Forms.Button()
        Me.Button_Day_Be = New System.Windows.Forms.Button()
        Me.Button_Deb = New System.Windows.Forms.Button()
        Me.CheckBox_Sime_MiFlg = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Genba_MiFlg = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox_Day_Kubun = New System.Windows.Forms.ComboBox()
        Me.MonthCalendar_Nit = New System.Windows.Forms.MonthCalendar()
        Me.GroupBox_VIEW_Area = New System.Windows.Forms.GroupBox()
        Me.Button_Data_Write = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Button_Map_View2 = New System.Windows.Forms.Button()
        Me.TextBox_Jyusyo = New System.Windows.Forms.TextBox()
        Me.BindingSource_NITEI_MST = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button_Map_View3 = New System.Windows.Forms.Button()
        Me.TextBox_Syugou = New System.Windows.Forms.TextBox()
        Me.Panel_Uke = New System.Windows.Forms.Panel()
        Me.DataGridView_Sitauke = New System.Windows.Forms.DataGridView()
        Me.YU_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NU_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NU_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NU_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NU_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NU_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YS_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NU_GENBA_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NU_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHIMEFLGDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYASU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NINZU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITU_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITU_URI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_N_SITAUKE = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox_SIHARAI_KINGAKU = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.GroupBox_Head = New System.Windows.Forms.GroupBox()
        Me.TextBox_Division_Flg = New System.Windows.Forms.TextBox()
        Me.TextBox_Set_Day = New System.Windows.Forms.TextBox()
        Me.TextBox_Torihiki_Code = New System.Windows.Forms.TextBox()
        Me.TextBox_History_Flg = New System.Windows.Forms.TextBox()
        Me.TextBox_Genba_Code = New System.Windows.Forms.TextBox()
        Me.TextBox_NITEI_CODE = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox_Sekyu_Flg = New System.Windows.Forms.CheckBox()
        Me.TextBox_Seikyu_Kingaku = New System.Windows.Forms.TextBox()
        Me.CheckBox_Shime_Flg = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Genba_End = New System.Windows.Forms.CheckBox()
        Me.TextBox_Tantou3 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.詳細参照ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox_Tantou2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tantou1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_Car_Cnt = New System.Windows.Forms.TextBox()
        Me.TextBox_Ninzu = New System.Windows.Forms.TextBox()
        Me.TextBox_End = New System.Windows.Forms.TextBox()
        Me.TextBox_Start = New System.Windows.Forms.TextBox()
        Me.TextBox_Day_Class = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_Set_Car = New System.Windows.Forms.TextBox()
        Me.TextBox_Set_Ninzu = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_Kaisya_Name = New System.Windows.Forms.TextBox()
        Me.TextBox_Genba_Name = New System.Windows.Forms.TextBox()
        Me.TextBox_Bikou = New System.Windows.Forms.TextBox()
        Me.SplitContainer_Sub = New System.Windows.Forms.SplitContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.SplitContainer_Data1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView_Car = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YC_CAR_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SETDAYDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYDAYCLASSDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CARTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CARNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NC_SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CARNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYYOUBIDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SYDAYBIKOUDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NITEICODEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTORIHIKICODEDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGENBACODEDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMONEYKAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMONEYURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMONEYKAIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMONEYURIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMONEYURICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAR_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CJITUKAIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUURIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUKAIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUURIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUKAICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUURICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUAddNAMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUKAIAddDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUURIAddDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMESTARTDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMEENDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZANGYOTIMEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMESTARTDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMEENDDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAR_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NC_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YC_CAR_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BindingSource_NC_Yotei = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SplitContainer_Data2 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView_Syain = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YS_SYAIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOTEICODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SETDAYDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYDAYCLASSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYYOUBIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYDAYBIKOUDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NITEICODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMESTARTDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMEENDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTORIHIKICODEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGENBACODEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMESTARTDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMEENDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZANGYOTIMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINFURIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYKAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYURIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SASYOHINNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SASAGYONAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NS_SA_SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUKAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUKAIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUURIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUURICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUKAIAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAJITUURIAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N_SYAIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NS_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N_SYAIN_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BindingSource_NS_Yotei = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SplitContainer_Data3 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView_B_Move = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIHINTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIHINNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIHINNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SETDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAYCLASSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USERCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMESTARTDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMEENDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMESTARTDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMEENDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMONEYKAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMONEYURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUKAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUAddNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUKAIAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJITUURIAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIHIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.YBI_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIHIN_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RETURN_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RET_PLACE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_B_Move = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SplitContainer_Data4 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView_N_Other = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOTHER_SERIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOTHERNAME1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOTHERNAME2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOTHERTANKADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOTHERKOSUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOTHERGOUKEIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOTHERBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOT_GENBA_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.YOTH_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BindingSource_N_Other = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DataGridView_N_BUAI = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BUAI_SERIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NB_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NB_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BUAI_NAME1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BUAI_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BUAI_TANKA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BUAI_KOSU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BUAI_GOUKEI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YDEKI_GENBA_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.YDEKI_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BindingSource_N_BUAI = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox_Sub_Sitauke = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Sub_Syain = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Sub_Buai = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Sub_Car = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Sub_Other = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Sub_Bihin = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Seikyu = New System.Windows.Forms.DataGridView()
        Me.SE_TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_GENBA_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_BUNRUI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_HIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_SAGYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_TANKA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_KOSU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_GOUKEI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_MAIN_KEY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_RENBAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SE_MOTO_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_SEIKYU = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RichTextBox_Seikyu_Komento = New System.Windows.Forms.RichTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Syain_List = New System.Windows.Forms.DataGridView()
        Me.SETDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYDAYCLASSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINNAMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYAINFURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSY_YOTEI_FLG1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBA_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMESTARTDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTIMEENDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SL_SA_SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTORIHIKICODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGENBACODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYDAYBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_SYAIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SL_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMESTARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JITUTIMEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZANGYOTIMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_SYAIN_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SYOTEICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_S_Yotei_List = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Car_Y_All = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORYFLGDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISIONFLGDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CA_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CA_N_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CA_N_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CARCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAR_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAR_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CL_SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAR_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_YOTEI_FLG1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CL_CAR_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CL_END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CL_CAR_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SY_DAY_BIKOU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_C_Yotei = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.RichTextBox_DEV = New System.Windows.Forms.RichTextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.DataGridView_NITEI_VIEW = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRYDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGEDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_GENBA_JYUSYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NV_SYUGOU_JYUSYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYOTEININZUCntDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NYOTEICARCntDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TORIHIKINAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBANAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox_JITU_KEI = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox_JITU_KAI = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox_K_CNT = New System.Windows.Forms.TextBox()
        Me.TextBox_JITU_URI = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_Sel_Date_Start = New System.Windows.Forms.TextBox()
        Me.TextBox_Sel_Date_END = New System.Windows.Forms.TextBox()
        Me.Button_Yotei_Copy = New System.Windows.Forms.Button()
        Me.Button_Data_Add = New System.Windows.Forms.Button()
        Me.Button_Data_Cng = New System.Windows.Forms.Button()
        Me.TableAdapter_J_CAR_YOTEI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_CAR_YOTEITableAdapter()
        Me.TableAdapter_VIEW_NITEI_SYAIN_LIST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.VIEW_NITEI_SYAIN_LISTTableAdapter()
        Me.TableAdapter_J_BIHIN_MOVE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_BIHIN_MOVETableAdapter()
        Me.TableAdapter_N_BUAI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_BUAITableAdapter()
        Me.TableAdapter_N_OTHER = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_OTHERTableAdapter()
        Me.TableAdapter_N_SYOHIN = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SYOHINTableAdapter()
        Me.TableAdapter_NITEI_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.NITEI_MSTTableAdapter()
        Me.TableAdapter_VIEW_NITEI_CAR_LIST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.VIEW_NITEI_CAR_LISTTableAdapter()
        Me.TableAdapter_J_SYAIN_YOTEI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYAIN_YOTEITableAdapter()
        Me.TableAdapter_N_SITAUKE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SITAUKETableAdapter()
        Me.TableAdapter_N_SEIKYU = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SEIKYUTableAdapter()
        Me.Panel_Head.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GroupBox_Uke.SuspendLayout()
        Me.Panel_Yotei.SuspendLayout()
        CType(Me.DataGridView_S_Yotei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_N_SYOHIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.GroupBox_Day_Kubun.SuspendLayout()
        Me.GroupBox_VIEW_Area.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Uke.SuspendLayout()
        CType(Me.DataGridView_Sitauke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_N_SITAUKE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.GroupBox_Head.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SplitContainer_Sub.Panel1.SuspendLayout()
        Me.SplitContainer_Sub.Panel2.SuspendLayout()
        Me.SplitContainer_Sub.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SplitContainer_Data1.Panel1.SuspendLayout()
        Me.SplitContainer_Data1.Panel2.SuspendLayout()
        Me.SplitContainer_Data1.SuspendLayout()
        CType(Me.DataGridView_Car, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_NC_Yotei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SplitContainer_Data2.Panel1.SuspendLayout()
        Me.SplitContainer_Data2.Panel2.SuspendLayout()
        Me.SplitContainer_Data2.SuspendLayout()
        CType(Me.DataGridView_Syain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_NS_Yotei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SplitContainer_Data3.Panel1.SuspendLayout()
        Me.SplitContainer_Data3.Panel2.SuspendLayout()
        Me.SplitContainer_Data3.SuspendLayout()
        CType(Me.DataGridView_B_Move, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_B_Move, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SplitContainer_Data4.Panel1.SuspendLayout()
        Me.SplitContainer_Data4.Panel2.SuspendLayout()
        Me.SplitContainer_Data4.SuspendLayout()
        CType(Me.DataGridView_N_Other, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_N_Other, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.DataGridView_N_BUAI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_N_BUAI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView_Seikyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SEIKYU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView_Syain_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_S_Yotei_List, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView_Car_Y_All, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_C_Yotei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.DataGridView_NITEI_VIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip_Nit
        '
        Me.StatusStrip_Nit.Location = New System.Drawing.Point(0, 684)
        Me.StatusStrip_Nit.Name = "StatusStrip_Nit"
        Me.StatusStrip_Nit.Size = New System.Drawing.Size(992, 22)
        Me.StatusStrip_Nit.TabIndex = 77
        Me.StatusStrip_Nit.Text = "StatusStrip1"
        '
        'Panel_Head
        '
        Me.Panel_Head.Controls.Add(Me.SplitContainer4)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(992, 684)
        Me.Panel_Head.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox_Uke)
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox_Day_Kubun)
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox_VIEW_Area)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer_Sub)
        Me.SplitContainer4.Size = New System.Drawing.Size(992, 684)
        Me.SplitContainer4.SplitterDistance = 399
        Me.SplitContainer4.SplitterWidth = 1
        Me.SplitContainer4.TabIndex = 98
        '
        'GroupBox_Uke
        '
        Me.GroupBox_Uke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Uke.Controls.Add(Me.Panel_Yotei)
        Me.GroupBox_Uke.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_Uke.Location = New System.Drawing.Point(0, 252)
        Me.GroupBox_Uke.Name = "GroupBox_Uke"
        Me.GroupBox_Uke.Size = New System.Drawing.Size(987, 140)
        Me.GroupBox_Uke.TabIndex = 3
        Me.GroupBox_Uke.TabStop = False
        Me.GroupBox_Uke.Text = "作業"
        '
        'Panel_Yotei
        '
        Me.Panel_Yotei.Controls.Add(Me.DataGridView_S_Yotei)
        Me.Panel_Yotei.Controls.Add(Me.Panel9)
        Me.Panel_Yotei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Yotei.Location = New System.Drawing.Point(3, 15)
        Me.Panel_Yotei.Name = "Panel_Yotei"
        Me.Panel_Yotei.Size = New System.Drawing.Size(981, 122)
        Me.Panel_Yotei.TabIndex = 217
        '
        'DataGridView_S_Yotei
        '
        Me.DataGridView_S_Yotei.AllowDrop = True
        Me.DataGridView_S_Yotei.AllowUserToAddRows = False
        Me.DataGridView_S_Yotei.AllowUserToDeleteRows = False
        Me.DataGridView_S_Yotei.AllowUserToOrderColumns = True
        Me.DataGridView_S_Yotei.AutoGenerateColumns = False
        Me.DataGridView_S_Yotei.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_S_Yotei.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_S_Yotei.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView_S_Yotei.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_S_Yotei.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nsID, Me.NYS_NITEI_CODE, Me.NYS_SYOHIN_CODE, Me.NYS_HISTORY_FLG, Me.NYS_DIVISION_FLG, Me.NYS_ENTRY_DAY, Me.DataGridViewTextBoxColumn7, Me.NYS_OYA, Me.NYS_DAY_CLASS, Me.TIME_START, Me.TIME_END, Me.VIEWORDERDataGridViewTextBoxColumn1, Me.NYS_SYOHIN_NAME, Me.NYS_SAGYO_NAME, Me.DataGridViewTextBoxColumn8, Me.NYS_SYASU, Me.NYS_NINZU, Me.NYS_KOSU, Me.UKE_CODE, Me.UKE_NAME, Me.CAR_CODE, Me.DataGridViewTextBoxColumn10, Me.SYAIN_CODE_1, Me.SYAIN_NAME_1, Me.SYAIN_CODE_2, Me.SYAIN_NAME_2, Me.SYAIN_CODE_3, Me.SYAIN_NAME_3, Me.SYAIN_CODE_4, Me.SYAIN_NAME_4, Me.SYAIN_CODE_5, Me.SYAIN_NAME_5, Me.NYS_KOMENTO})
        Me.DataGridView_S_Yotei.DataSource = Me.BindingSource_N_SYOHIN
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_S_Yotei.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView_S_Yotei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_S_Yotei.Location = New System.Drawing.Point(22, 0)
        Me.DataGridView_S_Yotei.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView_S_Yotei.MultiSelect = False
        Me.DataGridView_S_Yotei.Name = "DataGridView_S_Yotei"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_S_Yotei.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView_S_Yotei.RowHeadersWidth = 15
        Me.DataGridView_S_Yotei.RowTemplate.Height = 21
        Me.DataGridView_S_Yotei.Size = New System.Drawing.Size(959, 122)
        Me.DataGridView_S_Yotei.TabIndex = 218
        '
        'nsID
        '
        Me.nsID.DataPropertyName = "ID"
        Me.nsID.HeaderText = "ID"
        Me.nsID.Name = "nsID"
        Me.nsID.ReadOnly = True
        Me.nsID.Visible = False
        Me.nsID.Width = 22
        '
        'NYS_NITEI_CODE
        '
        Me.NYS_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NYS_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.NYS_NITEI_CODE.Name = "NYS_NITEI_CODE"
        Me.NYS_NITEI_CODE.ReadOnly = True
        Me.NYS_NITEI_CODE.Visible = False
        Me.NYS_NITEI_CODE.Width = 74
        '
        'NYS_SYOHIN_CODE
        '
        Me.NYS_SYOHIN_CODE.DataPropertyName = "SYOHIN_CODE"
        Me.NYS_SYOHIN_CODE.HeaderText = "SYOHIN_CODE"
        Me.NYS_SYOHIN_CODE.Name = "NYS_SYOHIN_CODE"
        Me.NYS_SYOHIN_CODE.ReadOnly = True
        Me.NYS_SYOHIN_CODE.Visible = False
        Me.NYS_SYOHIN_CODE.Width = 87
        '
        'NYS_HISTORY_FLG
        '
        Me.NYS_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NYS_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NYS_HISTORY_FLG.Name = "NYS_HISTORY_FLG"
        Me.NYS_HISTORY_FLG.ReadOnly = True
        Me.NYS_HISTORY_FLG.Visible = False
        Me.NYS_HISTORY_FLG.Width = 84
        '
        'NYS_DIVISION_FLG
        '
        Me.NYS_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NYS_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NYS_DIVISION_FLG.Name = "NYS_DIVISION_FLG"
        Me.NYS_DIVISION_FLG.ReadOnly = True
        Me.NYS_DIVISION_FLG.Visible = False
        Me.NYS_DIVISION_FLG.Width = 84
        '
        'NYS_ENTRY_DAY
        '
        Me.NYS_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.NYS_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.NYS_ENTRY_DAY.Name = "NYS_ENTRY_DAY"
        Me.NYS_ENTRY_DAY.ReadOnly = True
        Me.NYS_ENTRY_DAY.Visible = False
        Me.NYS_ENTRY_DAY.Width = 75
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn7.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 85
        '
        'NYS_OYA
        '
        Me.NYS_OYA.DataPropertyName = "OYA"
        Me.NYS_OYA.FillWeight = 54.0!
        Me.NYS_OYA.HeaderText = "分類"
        Me.NYS_OYA.Name = "NYS_OYA"
        Me.NYS_OYA.ReadOnly = True
        Me.NYS_OYA.Width = 54
        '
        'NYS_DAY_CLASS
        '
        Me.NYS_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.NYS_DAY_CLASS.FillWeight = 50.0!
        Me.NYS_DAY_CLASS.HeaderText = "日区分"
        Me.NYS_DAY_CLASS.Name = "NYS_DAY_CLASS"
        Me.NYS_DAY_CLASS.ReadOnly = True
        Me.NYS_DAY_CLASS.Width = 66
        '
        'TIME_START
        '
        Me.TIME_START.DataPropertyName = "TIME_START"
        Me.TIME_START.FillWeight = 50.0!
        Me.TIME_START.HeaderText = "開始"
        Me.TIME_START.Name = "TIME_START"
        Me.TIME_START.ReadOnly = True
        Me.TIME_START.Width = 54
        '
        'TIME_END
        '
        Me.TIME_END.DataPropertyName = "TIME_END"
        Me.TIME_END.FillWeight = 50.0!
        Me.TIME_END.HeaderText = "終了"
        Me.TIME_END.Name = "TIME_END"
        Me.TIME_END.ReadOnly = True
        Me.TIME_END.Width = 54
        '
        'VIEWORDERDataGridViewTextBoxColumn1
        '
        Me.VIEWORDERDataGridViewTextBoxColumn1.DataPropertyName = "VIEW_ORDER"
        Me.VIEWORDERDataGridViewTextBoxColumn1.HeaderText = "VIEW_ORDER"
        Me.VIEWORDERDataGridViewTextBoxColumn1.Name = "VIEWORDERDataGridViewTextBoxColumn1"
        Me.VIEWORDERDataGridViewTextBoxColumn1.ReadOnly = True
        Me.VIEWORDERDataGridViewTextBoxColumn1.Visible = False
        '
        'NYS_SYOHIN_NAME
        '
        Me.NYS_SYOHIN_NAME.DataPropertyName = "SYOHIN_NAME"
        Me.NYS_SYOHIN_NAME.FillWeight = 50.0!
        Me.NYS_SYOHIN_NAME.HeaderText = "商品名"
        Me.NYS_SYOHIN_NAME.Name = "NYS_SYOHIN_NAME"
        Me.NYS_SYOHIN_NAME.ReadOnly = True
        Me.NYS_SYOHIN_NAME.Width = 66
        '
        'NYS_SAGYO_NAME
        '
        Me.NYS_SAGYO_NAME.DataPropertyName = "SAGYO_NAME"
        Me.NYS_SAGYO_NAME.FillWeight = 50.0!
        Me.NYS_SAGYO_NAME.HeaderText = "作業1"
        Me.NYS_SAGYO_NAME.Name = "NYS_SAGYO_NAME"
        Me.NYS_SAGYO_NAME.ReadOnly = True
        Me.NYS_SAGYO_NAME.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SAGYO_NAME2"
        Me.DataGridViewTextBoxColumn8.FillWeight = 50.0!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
