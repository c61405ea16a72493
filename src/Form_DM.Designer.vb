<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_DM
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TabControl_mode = New System.Windows.Forms.TabControl()
        Me.取引先 = New System.Windows.Forms.TabPage()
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
        Me.BindingSource_TORI = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet()
        Me.現場 = New System.Windows.Forms.TabPage()
        Me.DataGridView_GENBA = New System.Windows.Forms.DataGridView()
        Me.GENBANAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBAFURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G_GENBA_STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBAKADOKUBUNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GTIMESTARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GTIMEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBAJYUSYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYUGOUJYUSYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUNAME1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUNAME2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUNAME3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBABIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JIMUSYOTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JIMUSYOFAXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TORIHIKICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G_CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Genba = New System.Windows.Forms.BindingSource(Me.components)
        Me.担当 = New System.Windows.Forms.TabPage()
        Me.DataGridView_Tan = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUFURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KEISYOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUYUBINDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUKEITAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUFAXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T_CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_TAN = New System.Windows.Forms.BindingSource(Me.components)
        Me.社員 = New System.Windows.Forms.TabPage()
        Me.DataGridView_J_SYAIN = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.BindingSource_SYA = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox_List_All = New System.Windows.Forms.CheckBox()
        Me.TableAdapter_T_GENBA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter()
        Me.TableAdapter_T_KAISYA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter()
        Me.TableAdapter_T_TANTOU = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_TANTOUTableAdapter()
        Me.TableAdapter_J_SYAIN = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYAINTableAdapter()
        Me.BindingSource_DM_TMP = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapter_DM_TMP = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.DM_TMPTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl_mode.SuspendLayout()
        Me.取引先.SuspendLayout()
        CType(Me.DataGridView_Torihiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_TORI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.現場.SuspendLayout()
        CType(Me.DataGridView_GENBA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.担当.SuspendLayout()
        CType(Me.DataGridView_Tan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_TAN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.社員.SuspendLayout()
        CType(Me.DataGridView_J_SYAIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SYA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Sel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.BindingSource_DM_TMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 594)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(851, 22)
        Me.StatusStrip1.TabIndex = 56
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl_mode)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl_Sel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(851, 594)
        Me.SplitContainer1.SplitterDistance = 415
        Me.SplitContainer1.TabIndex = 57
        '
        'TabControl_mode
        '
        Me.TabControl_mode.Controls.Add(Me.取引先)
        Me.TabControl_mode.Controls.Add(Me.現場)
        Me.TabControl_mode.Controls.Add(Me.担当)
        Me.TabControl_mode.Controls.Add(Me.社員)
        Me.TabControl_mode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_mode.Location = New System.Drawing.Point(0, 21)
        Me.TabControl_mode.Name = "TabControl_mode"
        Me.TabControl_mode.SelectedIndex = 0
        Me.TabControl_mode.Size = New System.Drawing.Size(432, 547)
        Me.TabControl_mode.TabIndex = 0
        '
        '取引先
        '
        Me.取引先.Controls.Add(Me.DataGridView_Torihiki)
        Me.取引先.Location = New System.Drawing.Point(4, 21)
        Me.取引先.Name = "取引先"
        Me.取引先.Padding = New System.Windows.Forms.Padding(3)
        Me.取引先.Size = New System.Drawing.Size(424, 522)
        Me.取引先.TabIndex = 0
        Me.取引先.Text = "取引先"
        Me.取引先.UseVisualStyleBackColor = True
        '
        'DataGridView_Torihiki
        '
        Me.DataGridView_Torihiki.AllowUserToAddRows = False
        Me.DataGridView_Torihiki.AllowUserToDeleteRows = False
        Me.DataGridView_Torihiki.AutoGenerateColumns = False
        Me.DataGridView_Torihiki.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Torihiki.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Torihiki.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Torihiki.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TORIHIKINAMEDataGridViewTextBoxColumn, Me.HONTEN_FURI, Me.BUSYO1DataGridViewTextBoxColumn, Me.MOTO_UKE_Flg, Me.SITA_UKE_Flg, Me.KAISYATEL1DataGridViewTextBoxColumn, Me.KAISYAFAXDataGridViewTextBoxColumn, Me.TKTANTOUNAMEDataGridViewTextBoxColumn, Me.TKTANTOUFURIDataGridViewTextBoxColumn, Me.TKTANTOUKEITAIDataGridViewTextBoxColumn, Me.TKTANTOUTELDataGridViewTextBoxColumn, Me.SEIKYUDAYDataGridViewTextBoxColumn, Me.NYUKINDAYDataGridViewTextBoxColumn, Me.KAISYAJYUSYO1DataGridViewTextBoxColumn, Me.KAISYAJYUSYO2DataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.JISYACODEDataGridViewTextBoxColumn, Me.TORIHIKI_CODE, Me.TORIHIKINAMESDataGridViewTextBoxColumn, Me.K_HISTORY_FLG, Me.K_DIVISION_FLG, Me.K_ENTRY_DAY, Me.K_CHANGE_DAY})
        Me.DataGridView_Torihiki.DataSource = Me.BindingSource_TORI
        Me.DataGridView_Torihiki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Torihiki.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView_Torihiki.MultiSelect = False
        Me.DataGridView_Torihiki.Name = "DataGridView_Torihiki"
        Me.DataGridView_Torihiki.ReadOnly = True
        Me.DataGridView_Torihiki.RowHeadersVisible = False
        Me.DataGridView_Torihiki.RowHeadersWidth = 15
        Me.DataGridView_Torihiki.RowTemplate.Height = 21
        Me.DataGridView_Torihiki.Size = New System.Drawing.Size(418, 516)
        Me.DataGridView_Torihiki.TabIndex = 1
        '
        'TORIHIKINAMEDataGridViewTextBoxColumn
        '
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.HeaderText = "会社名"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Name = "TORIHIKINAMEDataGridViewTextBoxColumn"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Width = 66
        '
        'HONTEN_FURI
        '
        Me.HONTEN_FURI.DataPropertyName = "HONTEN_FURI"
        Me.HONTEN_FURI.HeaderText = "フリガナ"
        Me.HONTEN_FURI.Name = "HONTEN_FURI"
        Me.HONTEN_FURI.ReadOnly = True
        Me.HONTEN_FURI.Width = 65
        '
        'BUSYO1DataGridViewTextBoxColumn
        '
        Me.BUSYO1DataGridViewTextBoxColumn.DataPropertyName = "BUSYO1"
        Me.BUSYO1DataGridViewTextBoxColumn.HeaderText = "部署1"
        Me.BUSYO1DataGridViewTextBoxColumn.Name = "BUSYO1DataGridViewTextBoxColumn"
        Me.BUSYO1DataGridViewTextBoxColumn.ReadOnly = True
        Me.BUSYO1DataGridViewTextBoxColumn.Width = 60
        '
        'MOTO_UKE_Flg
        '
        Me.MOTO_UKE_Flg.DataPropertyName = "MOTO_UKE_Flg"
        Me.MOTO_UKE_Flg.HeaderText = "元請"
        Me.MOTO_UKE_Flg.Name = "MOTO_UKE_Flg"
        Me.MOTO_UKE_Flg.ReadOnly = True
        Me.MOTO_UKE_Flg.Width = 35
        '
        'SITA_UKE_Flg
        '
        Me.SITA_UKE_Flg.DataPropertyName = "SITA_UKE_Flg"
        Me.SITA_UKE_Flg.HeaderText = "下請"
        Me.SITA_UKE_Flg.Name = "SITA_UKE_Flg"
        Me.SITA_UKE_Flg.ReadOnly = True
        Me.SITA_UKE_Flg.Width = 35
        '
        'KAISYATEL1DataGridViewTextBoxColumn
        '
        Me.KAISYATEL1DataGridViewTextBoxColumn.DataPropertyName = "KAISYA_TEL1"
        Me.KAISYATEL1DataGridViewTextBoxColumn.HeaderText = "TEL1"
        Me.KAISYATEL1DataGridViewTextBoxColumn.Name = "KAISYATEL1DataGridViewTextBoxColumn"
        Me.KAISYATEL1DataGridViewTextBoxColumn.ReadOnly = True
        Me.KAISYATEL1DataGridViewTextBoxColumn.Width = 56
        '
        'KAISYAFAXDataGridViewTextBoxColumn
        '
        Me.KAISYAFAXDataGridViewTextBoxColumn.DataPropertyName = "KAISYA_FAX"
        Me.KAISYAFAXDataGridViewTextBoxColumn.HeaderText = "FAX"
        Me.KAISYAFAXDataGridViewTextBoxColumn.Name = "KAISYAFAXDataGridViewTextBoxColumn"
        Me.KAISYAFAXDataGridViewTextBoxColumn.ReadOnly = True
        Me.KAISYAFAXDataGridViewTextBoxColumn.Width = 52
        '
        'TKTANTOUNAMEDataGridViewTextBoxColumn
        '
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.DataPropertyName = "TK_TANTOU_NAME"
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.HeaderText = "担当者名"
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.Name = "TKTANTOUNAMEDataGridViewTextBoxColumn"
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.Width = 78
        '
        'TKTANTOUFURIDataGridViewTextBoxColumn
        '
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.DataPropertyName = "TK_TANTOU_FURI"
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.HeaderText = "担当フリガナ"
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.Name = "TKTANTOUFURIDataGridViewTextBoxColumn"
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.Width = 89
        '
        'TKTANTOUKEITAIDataGridViewTextBoxColumn
        '
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.DataPropertyName = "TK_TANTOU_KEITAI"
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.HeaderText = "担当携帯"
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.Name = "TKTANTOUKEITAIDataGridViewTextBoxColumn"
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.Width = 78
        '
        'TKTANTOUTELDataGridViewTextBoxColumn
        '
        Me.TKTANTOUTELDataGridViewTextBoxColumn.DataPropertyName = "TK_TANTOU_TEL"
        Me.TKTANTOUTELDataGridViewTextBoxColumn.HeaderText = "担当TEL"
        Me.TKTANTOUTELDataGridViewTextBoxColumn.Name = "TKTANTOUTELDataGridViewTextBoxColumn"
        Me.TKTANTOUTELDataGridViewTextBoxColumn.ReadOnly = True
        Me.TKTANTOUTELDataGridViewTextBoxColumn.Width = 74
        '
        'SEIKYUDAYDataGridViewTextBoxColumn
        '
        Me.SEIKYUDAYDataGridViewTextBoxColumn.DataPropertyName = "SEIKYU_DAY"
        Me.SEIKYUDAYDataGridViewTextBoxColumn.HeaderText = "請求日"
        Me.SEIKYUDAYDataGridViewTextBoxColumn.Name = "SEIKYUDAYDataGridViewTextBoxColumn"
        Me.SEIKYUDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.SEIKYUDAYDataGridViewTextBoxColumn.Width = 66
        '
        'NYUKINDAYDataGridViewTextBoxColumn
        '
        Me.NYUKINDAYDataGridViewTextBoxColumn.DataPropertyName = "NYUKIN_DAY"
        Me.NYUKINDAYDataGridViewTextBoxColumn.HeaderText = "入金日"
        Me.NYUKINDAYDataGridViewTextBoxColumn.Name = "NYUKINDAYDataGridViewTextBoxColumn"
        Me.NYUKINDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.NYUKINDAYDataGridViewTextBoxColumn.Width = 66
        '
        'KAISYAJYUSYO1DataGridViewTextBoxColumn
        '
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.DataPropertyName = "KAISYA_JYUSYO1"
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.HeaderText = "住所1"
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.Name = "KAISYAJYUSYO1DataGridViewTextBoxColumn"
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.ReadOnly = True
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.Width = 60
        '
        'KAISYAJYUSYO2DataGridViewTextBoxColumn
        '
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.DataPropertyName = "KAISYA_JYUSYO2"
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.HeaderText = "住所2"
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.Name = "KAISYAJYUSYO2DataGridViewTextBoxColumn"
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.Width = 60
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 41
        '
        'JISYACODEDataGridViewTextBoxColumn
        '
        Me.JISYACODEDataGridViewTextBoxColumn.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.Name = "JISYACODEDataGridViewTextBoxColumn"
        Me.JISYACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn.Width = 97
        '
        'TORIHIKI_CODE
        '
        Me.TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.Name = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.ReadOnly = True
        Me.TORIHIKI_CODE.Width = 112
        '
        'TORIHIKINAMESDataGridViewTextBoxColumn
        '
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_NAME_S"
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.HeaderText = "TORIHIKI_NAME_S"
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.Name = "TORIHIKINAMESDataGridViewTextBoxColumn"
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.Visible = False
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.Width = 124
        '
        'K_HISTORY_FLG
        '
        Me.K_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.K_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.K_HISTORY_FLG.Name = "K_HISTORY_FLG"
        Me.K_HISTORY_FLG.ReadOnly = True
        Me.K_HISTORY_FLG.Width = 103
        '
        'K_DIVISION_FLG
        '
        Me.K_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.K_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.K_DIVISION_FLG.Name = "K_DIVISION_FLG"
        Me.K_DIVISION_FLG.ReadOnly = True
        Me.K_DIVISION_FLG.Width = 103
        '
        'K_ENTRY_DAY
        '
        Me.K_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.K_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.K_ENTRY_DAY.Name = "K_ENTRY_DAY"
        Me.K_ENTRY_DAY.ReadOnly = True
        Me.K_ENTRY_DAY.Width = 94
        '
        'K_CHANGE_DAY
        '
        Me.K_CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.K_CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.K_CHANGE_DAY.Name = "K_CHANGE_DAY"
        Me.K_CHANGE_DAY.ReadOnly = True
        Me.K_CHANGE_DAY.Width = 104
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
        '現場
        '
        Me.現場.Controls.Add(Me.DataGridView_GENBA)
        Me.現場.Location = New System.Drawing.Point(4, 21)
        Me.現場.Name = "現場"
        Me.現場.Padding = New System.Windows.Forms.Padding(3)
        Me.現場.Size = New System.Drawing.Size(424, 522)
        Me.現場.TabIndex = 1
        Me.現場.Text = "現場"
        Me.現場.UseVisualStyleBackColor = True
        '
        'DataGridView_GENBA
        '
        Me.DataGridView_GENBA.AllowUserToAddRows = False
        Me.DataGridView_GENBA.AllowUserToDeleteRows = False
        Me.DataGridView_GENBA.AutoGenerateColumns = False
        Me.DataGridView_GENBA.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_GENBA.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_GENBA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_GENBA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GENBANAMEDataGridViewTextBoxColumn, Me.GENBAFURIDataGridViewTextBoxColumn, Me.G_GENBA_STATUS, Me.GENBAKADOKUBUNDataGridViewTextBoxColumn, Me.GTIMESTARTDataGridViewTextBoxColumn, Me.GTIMEENDDataGridViewTextBoxColumn, Me.GENBAJYUSYODataGridViewTextBoxColumn, Me.SYUGOUJYUSYODataGridViewTextBoxColumn, Me.TANTOUNAME1DataGridViewTextBoxColumn, Me.TANTOUNAME2DataGridViewTextBoxColumn, Me.TANTOUNAME3DataGridViewTextBoxColumn, Me.GENBABIKOUDataGridViewTextBoxColumn, Me.G_ENTRY_DAY, Me.JIMUSYOTELDataGridViewTextBoxColumn, Me.JIMUSYOFAXDataGridViewTextBoxColumn, Me.TORIHIKICODEDataGridViewTextBoxColumn, Me.G_GENBA_CODE, Me.G_HISTORY_FLG, Me.G_DIVISION_FLG, Me.G_CHANGE_DAY, Me.DataGridViewTextBoxColumn1, Me.GENBA_CODE})
        Me.DataGridView_GENBA.DataSource = Me.BindingSource_Genba
        Me.DataGridView_GENBA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_GENBA.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView_GENBA.Name = "DataGridView_GENBA"
        Me.DataGridView_GENBA.ReadOnly = True
        Me.DataGridView_GENBA.RowHeadersVisible = False
        Me.DataGridView_GENBA.RowHeadersWidth = 15
        Me.DataGridView_GENBA.RowTemplate.Height = 21
        Me.DataGridView_GENBA.Size = New System.Drawing.Size(418, 516)
        Me.DataGridView_GENBA.TabIndex = 8
        '
        'GENBANAMEDataGridViewTextBoxColumn
        '
        Me.GENBANAMEDataGridViewTextBoxColumn.DataPropertyName = "GENBA_NAME"
        Me.GENBANAMEDataGridViewTextBoxColumn.HeaderText = "現場名"
        Me.GENBANAMEDataGridViewTextBoxColumn.Name = "GENBANAMEDataGridViewTextBoxColumn"
        Me.GENBANAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBANAMEDataGridViewTextBoxColumn.Width = 66
        '
        'GENBAFURIDataGridViewTextBoxColumn
        '
        Me.GENBAFURIDataGridViewTextBoxColumn.DataPropertyName = "GENBA_FURI"
        Me.GENBAFURIDataGridViewTextBoxColumn.HeaderText = "現場フリガナ"
        Me.GENBAFURIDataGridViewTextBoxColumn.Name = "GENBAFURIDataGridViewTextBoxColumn"
        Me.GENBAFURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBAFURIDataGridViewTextBoxColumn.Width = 89
        '
        'G_GENBA_STATUS
        '
        Me.G_GENBA_STATUS.DataPropertyName = "GENBA_STATUS"
        Me.G_GENBA_STATUS.HeaderText = "稼動状況"
        Me.G_GENBA_STATUS.Name = "G_GENBA_STATUS"
        Me.G_GENBA_STATUS.ReadOnly = True
        Me.G_GENBA_STATUS.Width = 78
        '
        'GENBAKADOKUBUNDataGridViewTextBoxColumn
        '
        Me.GENBAKADOKUBUNDataGridViewTextBoxColumn.DataPropertyName = "GENBA_KADO_KUBUN"
        Me.GENBAKADOKUBUNDataGridViewTextBoxColumn.HeaderText = "稼動区分"
        Me.GENBAKADOKUBUNDataGridViewTextBoxColumn.Name = "GENBAKADOKUBUNDataGridViewTextBoxColumn"
        Me.GENBAKADOKUBUNDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBAKADOKUBUNDataGridViewTextBoxColumn.Width = 78
        '
        'GTIMESTARTDataGridViewTextBoxColumn
        '
        Me.GTIMESTARTDataGridViewTextBoxColumn.DataPropertyName = "G_TIME_START"
        Me.GTIMESTARTDataGridViewTextBoxColumn.HeaderText = "開始時間"
        Me.GTIMESTARTDataGridViewTextBoxColumn.Name = "GTIMESTARTDataGridViewTextBoxColumn"
        Me.GTIMESTARTDataGridViewTextBoxColumn.ReadOnly = True
        Me.GTIMESTARTDataGridViewTextBoxColumn.Width = 78
        '
        'GTIMEENDDataGridViewTextBoxColumn
        '
        Me.GTIMEENDDataGridViewTextBoxColumn.DataPropertyName = "G_TIME_END"
        Me.GTIMEENDDataGridViewTextBoxColumn.HeaderText = "終了時間"
        Me.GTIMEENDDataGridViewTextBoxColumn.Name = "GTIMEENDDataGridViewTextBoxColumn"
        Me.GTIMEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.GTIMEENDDataGridViewTextBoxColumn.Width = 78
        '
        'GENBAJYUSYODataGridViewTextBoxColumn
        '
        Me.GENBAJYUSYODataGridViewTextBoxColumn.DataPropertyName = "GENBA_JYUSYO"
        Me.GENBAJYUSYODataGridViewTextBoxColumn.HeaderText = "住所"
        Me.GENBAJYUSYODataGridViewTextBoxColumn.Name = "GENBAJYUSYODataGridViewTextBoxColumn"
        Me.GENBAJYUSYODataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBAJYUSYODataGridViewTextBoxColumn.Width = 54
        '
        'SYUGOUJYUSYODataGridViewTextBoxColumn
        '
        Me.SYUGOUJYUSYODataGridViewTextBoxColumn.DataPropertyName = "SYUGOU_JYUSYO"
        Me.SYUGOUJYUSYODataGridViewTextBoxColumn.HeaderText = "集合場所"
        Me.SYUGOUJYUSYODataGridViewTextBoxColumn.Name = "SYUGOUJYUSYODataGridViewTextBoxColumn"
        Me.SYUGOUJYUSYODataGridViewTextBoxColumn.ReadOnly = True
        Me.SYUGOUJYUSYODataGridViewTextBoxColumn.Width = 78
        '
        'TANTOUNAME1DataGridViewTextBoxColumn
        '
        Me.TANTOUNAME1DataGridViewTextBoxColumn.DataPropertyName = "TANTOU_NAME1"
        Me.TANTOUNAME1DataGridViewTextBoxColumn.HeaderText = "主担当者"
        Me.TANTOUNAME1DataGridViewTextBoxColumn.Name = "TANTOUNAME1DataGridViewTextBoxColumn"
        Me.TANTOUNAME1DataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUNAME1DataGridViewTextBoxColumn.Width = 78
        '
        'TANTOUNAME2DataGridViewTextBoxColumn
        '
        Me.TANTOUNAME2DataGridViewTextBoxColumn.DataPropertyName = "TANTOU_NAME2"
        Me.TANTOUNAME2DataGridViewTextBoxColumn.HeaderText = "担当2"
        Me.TANTOUNAME2DataGridViewTextBoxColumn.Name = "TANTOUNAME2DataGridViewTextBoxColumn"
        Me.TANTOUNAME2DataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUNAME2DataGridViewTextBoxColumn.Width = 60
        '
        'TANTOUNAME3DataGridViewTextBoxColumn
        '
        Me.TANTOUNAME3DataGridViewTextBoxColumn.DataPropertyName = "TANTOU_NAME3"
        Me.TANTOUNAME3DataGridViewTextBoxColumn.HeaderText = "担当3"
        Me.TANTOUNAME3DataGridViewTextBoxColumn.Name = "TANTOUNAME3DataGridViewTextBoxColumn"
        Me.TANTOUNAME3DataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUNAME3DataGridViewTextBoxColumn.Width = 60
        '
        'GENBABIKOUDataGridViewTextBoxColumn
        '
        Me.GENBABIKOUDataGridViewTextBoxColumn.DataPropertyName = "GENBA_BIKOU"
        Me.GENBABIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.GENBABIKOUDataGridViewTextBoxColumn.Name = "GENBABIKOUDataGridViewTextBoxColumn"
        Me.GENBABIKOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBABIKOUDataGridViewTextBoxColumn.Width = 54
        '
        'G_ENTRY_DAY
        '
        Me.G_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.G_ENTRY_DAY.HeaderText = "登録日"
        Me.G_ENTRY_DAY.Name = "G_ENTRY_DAY"
        Me.G_ENTRY_DAY.ReadOnly = True
        Me.G_ENTRY_DAY.Visible = False
        Me.G_ENTRY_DAY.Width = 66
        '
        'JIMUSYOTELDataGridViewTextBoxColumn
        '
        Me.JIMUSYOTELDataGridViewTextBoxColumn.DataPropertyName = "JIMUSYO_TEL"
        Me.JIMUSYOTELDataGridViewTextBoxColumn.HeaderText = "事務所TEL"
        Me.JIMUSYOTELDataGridViewTextBoxColumn.Name = "JIMUSYOTELDataGridViewTextBoxColumn"
        Me.JIMUSYOTELDataGridViewTextBoxColumn.ReadOnly = True
        Me.JIMUSYOTELDataGridViewTextBoxColumn.Visible = False
        Me.JIMUSYOTELDataGridViewTextBoxColumn.Width = 86
        '
        'JIMUSYOFAXDataGridViewTextBoxColumn
        '
        Me.JIMUSYOFAXDataGridViewTextBoxColumn.DataPropertyName = "JIMUSYO_FAX"
        Me.JIMUSYOFAXDataGridViewTextBoxColumn.HeaderText = "事務所FAX"
        Me.JIMUSYOFAXDataGridViewTextBoxColumn.Name = "JIMUSYOFAXDataGridViewTextBoxColumn"
        Me.JIMUSYOFAXDataGridViewTextBoxColumn.ReadOnly = True
        Me.JIMUSYOFAXDataGridViewTextBoxColumn.Visible = False
        Me.JIMUSYOFAXDataGridViewTextBoxColumn.Width = 88
        '
        'TORIHIKICODEDataGridViewTextBoxColumn
        '
        Me.TORIHIKICODEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.HeaderText = "会社コード"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.Name = "TORIHIKICODEDataGridViewTextBoxColumn"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKICODEDataGridViewTextBoxColumn.Width = 81
        '
        'G_GENBA_CODE
        '
        Me.G_GENBA_CODE.DataPropertyName = "GENBA_CODE"
        Me.G_GENBA_CODE.HeaderText = "現場コード"
        Me.G_GENBA_CODE.Name = "G_GENBA_CODE"
        Me.G_GENBA_CODE.ReadOnly = True
        Me.G_GENBA_CODE.Width = 81
        '
        'G_HISTORY_FLG
        '
        Me.G_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.G_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.G_HISTORY_FLG.Name = "G_HISTORY_FLG"
        Me.G_HISTORY_FLG.ReadOnly = True
        Me.G_HISTORY_FLG.Visible = False
        Me.G_HISTORY_FLG.Width = 103
        '
        'G_DIVISION_FLG
        '
        Me.G_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.G_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.G_DIVISION_FLG.Name = "G_DIVISION_FLG"
        Me.G_DIVISION_FLG.ReadOnly = True
        Me.G_DIVISION_FLG.Visible = False
        Me.G_DIVISION_FLG.Width = 103
        '
        'G_CHANGE_DAY
        '
        Me.G_CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.G_CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.G_CHANGE_DAY.Name = "G_CHANGE_DAY"
        Me.G_CHANGE_DAY.ReadOnly = True
        Me.G_CHANGE_DAY.Visible = False
        Me.G_CHANGE_DAY.Width = 104
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TORIHIKI_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "TORIHIKI_CODE"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 112
        '
        'GENBA_CODE
        '
        Me.GENBA_CODE.DataPropertyName = "GENBA_CODE"
        Me.GENBA_CODE.HeaderText = "GENBA_CODE"
        Me.GENBA_CODE.Name = "GENBA_CODE"
        Me.GENBA_CODE.ReadOnly = True
        Me.GENBA_CODE.Visible = False
        Me.GENBA_CODE.Width = 104
        '
        'BindingSource_Genba
        '
        Me.BindingSource_Genba.DataMember = "T_GENBA"
        Me.BindingSource_Genba.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Genba.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_Genba.Sort = "GENBA_FURI ASC,GENBA_NAME ASC"
        '
        '担当
        '
        Me.担当.Controls.Add(Me.DataGridView_Tan)
        Me.担当.Location = New System.Drawing.Point(4, 21)
        Me.担当.Name = "担当"
        Me.担当.Size = New System.Drawing.Size(424, 522)
        Me.担当.TabIndex = 2
        Me.担当.Text = "担当"
        Me.担当.UseVisualStyleBackColor = True
        '
        'DataGridView_Tan
        '
        Me.DataGridView_Tan.AllowUserToAddRows = False
        Me.DataGridView_Tan.AllowUserToDeleteRows = False
        Me.DataGridView_Tan.AutoGenerateColumns = False
        Me.DataGridView_Tan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Tan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.TANTOUNAMEDataGridViewTextBoxColumn, Me.TANTOUFURIDataGridViewTextBoxColumn, Me.KEISYOUDataGridViewTextBoxColumn, Me.TANTOUYUBINDataGridViewTextBoxColumn, Me.TANTOUJYUSYO1DataGridViewTextBoxColumn, Me.TANTOUJYUSYO2DataGridViewTextBoxColumn, Me.TANTOUKEITAIDataGridViewTextBoxColumn, Me.TANTOUTELDataGridViewTextBoxColumn, Me.TANTOUFAXDataGridViewTextBoxColumn, Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn, Me.TANTOUBIKOUDataGridViewTextBoxColumn, Me.TANTOUCODEDataGridViewTextBoxColumn, Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn, Me.T_HISTORY_FLG, Me.T_DIVISION_FLG, Me.T_ENTRY_DAY, Me.T_CHANGE_DAY})
        Me.DataGridView_Tan.DataSource = Me.BindingSource_TAN
        Me.DataGridView_Tan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Tan.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Tan.Name = "DataGridView_Tan"
        Me.DataGridView_Tan.ReadOnly = True
        Me.DataGridView_Tan.RowHeadersVisible = False
        Me.DataGridView_Tan.RowHeadersWidth = 15
        Me.DataGridView_Tan.RowTemplate.Height = 21
        Me.DataGridView_Tan.Size = New System.Drawing.Size(424, 522)
        Me.DataGridView_Tan.TabIndex = 99
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn3.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TORIHIKI_CODE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "TORIHIKI_CODE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'TANTOUNAMEDataGridViewTextBoxColumn
        '
        Me.TANTOUNAMEDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_NAME"
        Me.TANTOUNAMEDataGridViewTextBoxColumn.HeaderText = "名前"
        Me.TANTOUNAMEDataGridViewTextBoxColumn.Name = "TANTOUNAMEDataGridViewTextBoxColumn"
        Me.TANTOUNAMEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUFURIDataGridViewTextBoxColumn
        '
        Me.TANTOUFURIDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_FURI"
        Me.TANTOUFURIDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.TANTOUFURIDataGridViewTextBoxColumn.Name = "TANTOUFURIDataGridViewTextBoxColumn"
        Me.TANTOUFURIDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KEISYOUDataGridViewTextBoxColumn
        '
        Me.KEISYOUDataGridViewTextBoxColumn.DataPropertyName = "KEISYOU"
        Me.KEISYOUDataGridViewTextBoxColumn.HeaderText = "KEISYOU"
        Me.KEISYOUDataGridViewTextBoxColumn.Name = "KEISYOUDataGridViewTextBoxColumn"
        Me.KEISYOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.KEISYOUDataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUYUBINDataGridViewTextBoxColumn
        '
        Me.TANTOUYUBINDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_YUBIN"
        Me.TANTOUYUBINDataGridViewTextBoxColumn.HeaderText = "TANTOU_YUBIN"
        Me.TANTOUYUBINDataGridViewTextBoxColumn.Name = "TANTOUYUBINDataGridViewTextBoxColumn"
        Me.TANTOUYUBINDataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUYUBINDataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUJYUSYO1DataGridViewTextBoxColumn
        '
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.DataPropertyName = "TANTOU_JYUSYO1"
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.HeaderText = "TANTOU_JYUSYO1"
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.Name = "TANTOUJYUSYO1DataGridViewTextBoxColumn"
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUJYUSYO2DataGridViewTextBoxColumn
        '
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.DataPropertyName = "TANTOU_JYUSYO2"
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.HeaderText = "TANTOU_JYUSYO2"
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.Name = "TANTOUJYUSYO2DataGridViewTextBoxColumn"
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUKEITAIDataGridViewTextBoxColumn
        '
        Me.TANTOUKEITAIDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_KEITAI"
        Me.TANTOUKEITAIDataGridViewTextBoxColumn.HeaderText = "携帯"
        Me.TANTOUKEITAIDataGridViewTextBoxColumn.Name = "TANTOUKEITAIDataGridViewTextBoxColumn"
        Me.TANTOUKEITAIDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUTELDataGridViewTextBoxColumn
        '
        Me.TANTOUTELDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_TEL"
        Me.TANTOUTELDataGridViewTextBoxColumn.HeaderText = "TEL"
        Me.TANTOUTELDataGridViewTextBoxColumn.Name = "TANTOUTELDataGridViewTextBoxColumn"
        Me.TANTOUTELDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUFAXDataGridViewTextBoxColumn
        '
        Me.TANTOUFAXDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_FAX"
        Me.TANTOUFAXDataGridViewTextBoxColumn.HeaderText = "TANTOU_FAX"
        Me.TANTOUFAXDataGridViewTextBoxColumn.Name = "TANTOUFAXDataGridViewTextBoxColumn"
        Me.TANTOUFAXDataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUFAXDataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUBIRTHDAYDataGridViewTextBoxColumn
        '
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_BIRTH_DAY"
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.HeaderText = "TANTOU_BIRTH_DAY"
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.Name = "TANTOUBIRTHDAYDataGridViewTextBoxColumn"
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUBIKOUDataGridViewTextBoxColumn
        '
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_BIKOU"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.Name = "TANTOUBIKOUDataGridViewTextBoxColumn"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUCODEDataGridViewTextBoxColumn
        '
        Me.TANTOUCODEDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_CODE"
        Me.TANTOUCODEDataGridViewTextBoxColumn.HeaderText = "担当コード"
        Me.TANTOUCODEDataGridViewTextBoxColumn.Name = "TANTOUCODEDataGridViewTextBoxColumn"
        Me.TANTOUCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUKEITAIMAILDataGridViewTextBoxColumn
        '
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_KEITAI_MAIL"
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.HeaderText = "TANTOU_KEITAI_MAIL"
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.Name = "TANTOUKEITAIMAILDataGridViewTextBoxColumn"
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.Visible = False
        '
        'T_HISTORY_FLG
        '
        Me.T_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.T_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.T_HISTORY_FLG.Name = "T_HISTORY_FLG"
        Me.T_HISTORY_FLG.ReadOnly = True
        Me.T_HISTORY_FLG.Visible = False
        '
        'T_DIVISION_FLG
        '
        Me.T_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.T_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.T_DIVISION_FLG.Name = "T_DIVISION_FLG"
        Me.T_DIVISION_FLG.ReadOnly = True
        Me.T_DIVISION_FLG.Visible = False
        '
        'T_ENTRY_DAY
        '
        Me.T_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.T_ENTRY_DAY.HeaderText = "登録日"
        Me.T_ENTRY_DAY.Name = "T_ENTRY_DAY"
        Me.T_ENTRY_DAY.ReadOnly = True
        Me.T_ENTRY_DAY.Visible = False
        '
        'T_CHANGE_DAY
        '
        Me.T_CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.T_CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.T_CHANGE_DAY.Name = "T_CHANGE_DAY"
        Me.T_CHANGE_DAY.ReadOnly = True
        Me.T_CHANGE_DAY.Visible = False
        '
        'BindingSource_TAN
        '
        Me.BindingSource_TAN.DataMember = "T_TANTOU"
        Me.BindingSource_TAN.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_TAN.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_TAN.Sort = ""
        '
        '社員
        '
        Me.社員.Controls.Add(Me.DataGridView_J_SYAIN)
        Me.社員.Location = New System.Drawing.Point(4, 21)
        Me.社員.Name = "社員"
        Me.社員.Size = New System.Drawing.Size(424, 522)
        Me.社員.TabIndex = 3
        Me.社員.Text = "社員"
        Me.社員.UseVisualStyleBackColor = True
        '
        'DataGridView_J_SYAIN
        '
        Me.DataGridView_J_SYAIN.AllowUserToAddRows = False
        Me.DataGridView_J_SYAIN.AllowUserToDeleteRows = False
        Me.DataGridView_J_SYAIN.AutoGenerateColumns = False
        Me.DataGridView_J_SYAIN.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_J_SYAIN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_J_SYAIN.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.SY_HISTORY_FLG, Me.SY_DIVISION_FLG, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn50, Me.SY_ENTRY_DAY, Me.DataGridViewTextBoxColumn27, Me.SY_SYAIN_CODE})
        Me.DataGridView_J_SYAIN.DataSource = Me.BindingSource_SYA
        Me.DataGridView_J_SYAIN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_J_SYAIN.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_J_SYAIN.Name = "DataGridView_J_SYAIN"
        Me.DataGridView_J_SYAIN.ReadOnly = True
        Me.DataGridView_J_SYAIN.RowHeadersVisible = False
        Me.DataGridView_J_SYAIN.RowHeadersWidth = 15
        Me.DataGridView_J_SYAIN.RowTemplate.Height = 21
        Me.DataGridView_J_SYAIN.Size = New System.Drawing.Size(424, 522)
        Me.DataGridView_J_SYAIN.TabIndex = 2
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 22
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn6.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 78
        '
        'SY_HISTORY_FLG
        '
        Me.SY_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.SY_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.SY_HISTORY_FLG.Name = "SY_HISTORY_FLG"
        Me.SY_HISTORY_FLG.ReadOnly = True
        Me.SY_HISTORY_FLG.Visible = False
        Me.SY_HISTORY_FLG.Width = 84
        '
        'SY_DIVISION_FLG
        '
        Me.SY_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.SY_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.SY_DIVISION_FLG.Name = "SY_DIVISION_FLG"
        Me.SY_DIVISION_FLG.ReadOnly = True
        Me.SY_DIVISION_FLG.Visible = False
        Me.SY_DIVISION_FLG.Width = 84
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
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SYAIN_NAME"
        Me.DataGridViewTextBoxColumn8.HeaderText = "名前"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 54
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SYAIN_FURI"
        Me.DataGridViewTextBoxColumn9.HeaderText = "フリガナ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 65
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "SYAIN_STATUS"
        Me.DataGridViewTextBoxColumn23.HeaderText = "状況"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 54
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "SYU_KANOU_DAY"
        Me.DataGridViewTextBoxColumn22.HeaderText = "週間可能日"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 90
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "SYAIN_MOYORI_EKI"
        Me.DataGridViewTextBoxColumn56.HeaderText = "最寄駅"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 66
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "SYAIN_KEITAI"
        Me.DataGridViewTextBoxColumn15.HeaderText = "携帯"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 54
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "SYAIN_KEITAI_MAIL"
        Me.DataGridViewTextBoxColumn49.HeaderText = "携帯MAIL"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SYAIN_TEL"
        Me.DataGridViewTextBoxColumn16.HeaderText = "TEL"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SYAIN_FAX"
        Me.DataGridViewTextBoxColumn17.HeaderText = "FAX"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 52
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "SYAIN_MAIL"
        Me.DataGridViewTextBoxColumn50.HeaderText = "MAIL"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 56
        '
        'SY_ENTRY_DAY
        '
        Me.SY_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.SY_ENTRY_DAY.HeaderText = "初期登録日"
        Me.SY_ENTRY_DAY.Name = "SY_ENTRY_DAY"
        Me.SY_ENTRY_DAY.ReadOnly = True
        Me.SY_ENTRY_DAY.Width = 90
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SYAIN_BIKOU"
        Me.DataGridViewTextBoxColumn27.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 54
        '
        'SY_SYAIN_CODE
        '
        Me.SY_SYAIN_CODE.DataPropertyName = "SYAIN_CODE"
        Me.SY_SYAIN_CODE.HeaderText = "社員番号"
        Me.SY_SYAIN_CODE.Name = "SY_SYAIN_CODE"
        Me.SY_SYAIN_CODE.ReadOnly = True
        Me.SY_SYAIN_CODE.Width = 78
        '
        'BindingSource_SYA
        '
        Me.BindingSource_SYA.DataMember = "J_SYAIN"
        Me.BindingSource_SYA.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SYA.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_SYA.Sort = "SYAIN_FURI ASC"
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
        Me.TabControl_Sel.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Sel.Multiline = True
        Me.TabControl_Sel.Name = "TabControl_Sel"
        Me.TabControl_Sel.Padding = New System.Drawing.Point(0, 3)
        Me.TabControl_Sel.SelectedIndex = 0
        Me.TabControl_Sel.Size = New System.Drawing.Size(432, 21)
        Me.TabControl_Sel.TabIndex = 1
        '
        '全て
        '
        Me.全て.Location = New System.Drawing.Point(4, 21)
        Me.全て.Name = "全て"
        Me.全て.Size = New System.Drawing.Size(424, 0)
        Me.全て.TabIndex = 11
        Me.全て.Text = "全て"
        Me.全て.UseVisualStyleBackColor = True
        '
        'ア
        '
        Me.ア.Location = New System.Drawing.Point(4, 21)
        Me.ア.Name = "ア"
        Me.ア.Padding = New System.Windows.Forms.Padding(3)
        Me.ア.Size = New System.Drawing.Size(424, 0)
        Me.ア.TabIndex = 0
        Me.ア.Text = "ア"
        Me.ア.UseVisualStyleBackColor = True
        '
        'カ
        '
        Me.カ.Location = New System.Drawing.Point(4, 21)
        Me.カ.Name = "カ"
        Me.カ.Padding = New System.Windows.Forms.Padding(3)
        Me.カ.Size = New System.Drawing.Size(424, 0)
        Me.カ.TabIndex = 1
        Me.カ.Text = "カ"
        Me.カ.UseVisualStyleBackColor = True
        '
        'サ
        '
        Me.サ.Location = New System.Drawing.Point(4, 21)
        Me.サ.Name = "サ"
        Me.サ.Size = New System.Drawing.Size(424, 0)
        Me.サ.TabIndex = 2
        Me.サ.Text = "サ"
        Me.サ.UseVisualStyleBackColor = True
        '
        'タ
        '
        Me.タ.Location = New System.Drawing.Point(4, 21)
        Me.タ.Name = "タ"
        Me.タ.Size = New System.Drawing.Size(424, 0)
        Me.タ.TabIndex = 3
        Me.タ.Text = "タ"
        Me.タ.UseVisualStyleBackColor = True
        '
        'ナ
        '
        Me.ナ.Location = New System.Drawing.Point(4, 21)
        Me.ナ.Name = "ナ"
        Me.ナ.Size = New System.Drawing.Size(424, 0)
        Me.ナ.TabIndex = 4
        Me.ナ.Text = "ナ"
        Me.ナ.UseVisualStyleBackColor = True
        '
        'ハ
        '
        Me.ハ.Location = New System.Drawing.Point(4, 21)
        Me.ハ.Name = "ハ"
        Me.ハ.Size = New System.Drawing.Size(424, 0)
        Me.ハ.TabIndex = 5
        Me.ハ.Text = "ハ"
        Me.ハ.UseVisualStyleBackColor = True
        '
        'マ
        '
        Me.マ.Location = New System.Drawing.Point(4, 21)
        Me.マ.Name = "マ"
        Me.マ.Size = New System.Drawing.Size(424, 0)
        Me.マ.TabIndex = 6
        Me.マ.Text = "マ"
        Me.マ.UseVisualStyleBackColor = True
        '
        'ヤ
        '
        Me.ヤ.Location = New System.Drawing.Point(4, 21)
        Me.ヤ.Name = "ヤ"
        Me.ヤ.Size = New System.Drawing.Size(424, 0)
        Me.ヤ.TabIndex = 7
        Me.ヤ.Text = "ヤ"
        Me.ヤ.UseVisualStyleBackColor = True
        '
        'ラ
        '
        Me.ラ.Location = New System.Drawing.Point(4, 21)
        Me.ラ.Name = "ラ"
        Me.ラ.Size = New System.Drawing.Size(424, 0)
        Me.ラ.TabIndex = 8
        Me.ラ.Text = "ラ"
        Me.ラ.UseVisualStyleBackColor = True
        '
        'ワ
        '
        Me.ワ.Location = New System.Drawing.Point(4, 21)
        Me.ワ.Name = "ワ"
        Me.ワ.Size = New System.Drawing.Size(424, 0)
        Me.ワ.TabIndex = 9
        Me.ワ.Text = "ワ"
        Me.ワ.UseVisualStyleBackColor = True
        '
        'AB
        '
        Me.AB.Location = New System.Drawing.Point(4, 21)
        Me.AB.Name = "AB"
        Me.AB.Size = New System.Drawing.Size(424, 0)
        Me.AB.TabIndex = 10
        Me.AB.Text = "AB"
        Me.AB.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox_List_All)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 568)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(432, 26)
        Me.Panel1.TabIndex = 2
        '
        'CheckBox_List_All
        '
        Me.CheckBox_List_All.AutoSize = True
        Me.CheckBox_List_All.Location = New System.Drawing.Point(173, 3)
        Me.CheckBox_List_All.Name = "CheckBox_List_All"
        Me.CheckBox_List_All.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_List_All.TabIndex = 60
        Me.CheckBox_List_All.Text = "削除データ表示"
        Me.CheckBox_List_All.UseVisualStyleBackColor = True
        '
        'TableAdapter_T_GENBA
        '
        Me.TableAdapter_T_GENBA.ClearBeforeFill = True
        '
        'TableAdapter_T_KAISYA
        '
        Me.TableAdapter_T_KAISYA.ClearBeforeFill = True
        '
        'TableAdapter_T_TANTOU
        '
        Me.TableAdapter_T_TANTOU.ClearBeforeFill = True
        '
        'TableAdapter_J_SYAIN
        '
        Me.TableAdapter_J_SYAIN.ClearBeforeFill = True
        '
        'BindingSource_DM_TMP
        '
        Me.BindingSource_DM_TMP.DataMember = "DM_TMP"
        Me.BindingSource_DM_TMP.DataSource = Me.PriviVexDataSet1
        '
        'TableAdapter_DM_TMP
        '
        Me.TableAdapter_DM_TMP.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(43, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 97)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "作成中"
        '
        'Form_DM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(851, 616)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "Form_DM"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "宛名印刷"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl_mode.ResumeLayout(False)
        Me.取引先.ResumeLayout(False)
        CType(Me.DataGridView_Torihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_TORI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.現場.ResumeLayout(False)
        CType(Me.DataGridView_GENBA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.担当.ResumeLayout(False)
        CType(Me.DataGridView_Tan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_TAN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.社員.ResumeLayout(False)
        CType(Me.DataGridView_J_SYAIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SYA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Sel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BindingSource_DM_TMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents BindingSource_Genba As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_GENBA As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter
    Friend WithEvents BindingSource_TORI As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_KAISYA As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter
    Friend WithEvents BindingSource_TAN As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_TANTOU As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_TANTOUTableAdapter
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents TabControl_mode As System.Windows.Forms.TabControl
    Friend WithEvents 取引先 As System.Windows.Forms.TabPage
    Friend WithEvents 現場 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl_Sel As System.Windows.Forms.TabControl
    Friend WithEvents 全て As System.Windows.Forms.TabPage
    Friend WithEvents ア As System.Windows.Forms.TabPage
    Friend WithEvents カ As System.Windows.Forms.TabPage
    Friend WithEvents サ As System.Windows.Forms.TabPage
    Friend WithEvents タ As System.Windows.Forms.TabPage
    Friend WithEvents ナ As System.Windows.Forms.TabPage
    Friend WithEvents ハ As System.Windows.Forms.TabPage
    Friend WithEvents マ As System.Windows.Forms.TabPage
    Friend WithEvents ヤ As System.Windows.Forms.TabPage
    Friend WithEvents ラ As System.Windows.Forms.TabPage
    Friend WithEvents ワ As System.Windows.Forms.TabPage
    Friend WithEvents AB As System.Windows.Forms.TabPage
    Friend WithEvents 担当 As System.Windows.Forms.TabPage
    Friend WithEvents 社員 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView_Torihiki As System.Windows.Forms.DataGridView
    Friend WithEvents TORIHIKINAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HONTEN_FURI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BUSYO1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOTO_UKE_Flg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SITA_UKE_Flg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents KAISYATEL1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAISYAFAXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TKTANTOUNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TKTANTOUFURIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TKTANTOUKEITAIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TKTANTOUTELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEIKYUDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NYUKINDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAISYAJYUSYO1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAISYAJYUSYO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JISYACODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TORIHIKI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TORIHIKINAMESDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K_HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K_DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K_ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K_CHANGE_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_GENBA As System.Windows.Forms.DataGridView
    Friend WithEvents GENBANAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBAFURIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_GENBA_STATUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBAKADOKUBUNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GTIMESTARTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GTIMEENDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBAJYUSYODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYUGOUJYUSYODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUNAME1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUNAME2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUNAME3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBABIKOUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JIMUSYOTELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JIMUSYOFAXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TORIHIKICODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_GENBA_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_CHANGE_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBA_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_Tan As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUFURIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KEISYOUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUYUBINDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUJYUSYO1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUJYUSYO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUKEITAIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUTELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUFAXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUBIRTHDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUBIKOUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUKEITAIMAILDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_CHANGE_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource_SYA As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_J_SYAIN As PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYAINTableAdapter
    Friend WithEvents DataGridView_J_SYAIN As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SY_HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SY_DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SY_ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SY_SYAIN_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_List_All As System.Windows.Forms.CheckBox
    Friend WithEvents BindingSource_DM_TMP As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_DM_TMP As PRIVIVEX.PRIVIVEXDataSetTableAdapters.DM_TMPTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
