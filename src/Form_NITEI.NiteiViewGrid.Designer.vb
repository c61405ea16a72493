Partial Class Form_NITEI
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'NITEI_CODE
        '
        Me.NITEI_CODE.ReadOnly = True
        Me.NITEI_CODE.Visible = False
        Me.NITEI_CODE.Width = 81
        '
        'NTORIHIKICODEDataGridViewTextBoxColumn1
        '
        Me.NTORIHIKICODEDataGridViewTextBoxColumn1.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn1.HeaderText = "取引先コード"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn1.Name = "NTORIHIKICODEDataGridViewTextBoxColumn1"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NTORIHIKICODEDataGridViewTextBoxColumn1.Visible = False
        Me.NTORIHIKICODEDataGridViewTextBoxColumn1.Width = 93
        '
        'NGENBACODEDataGridViewTextBoxColumn1
        '
        Me.NGENBACODEDataGridViewTextBoxColumn1.DataPropertyName = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn1.HeaderText = "現場コード"
        Me.NGENBACODEDataGridViewTextBoxColumn1.Name = "NGENBACODEDataGridViewTextBoxColumn1"
        Me.NGENBACODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NGENBACODEDataGridViewTextBoxColumn1.Visible = False
        Me.NGENBACODEDataGridViewTextBoxColumn1.Width = 81
        '
        'ENTRYDAYDataGridViewTextBoxColumn3
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn3.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn3.HeaderText = "登録日"
        Me.ENTRYDAYDataGridViewTextBoxColumn3.Name = "ENTRYDAYDataGridViewTextBoxColumn3"
        Me.ENTRYDAYDataGridViewTextBoxColumn3.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn3.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn3.Width = 66
        '
        'SYDAYBIKOUDataGridViewTextBoxColumn
        '
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.DataPropertyName = "SY_DAY_BIKOU"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.Name = "SYDAYBIKOUDataGridViewTextBoxColumn"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.Visible = False
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.Width = 54
        '
        'L_SYAIN_END_FLG
        '
        Me.L_SYAIN_END_FLG.DataPropertyName = "SYAIN_END_FLG"
        Me.L_SYAIN_END_FLG.HeaderText = "終了FLG"
        Me.L_SYAIN_END_FLG.Name = "L_SYAIN_END_FLG"
        Me.L_SYAIN_END_FLG.ReadOnly = True
        Me.L_SYAIN_END_FLG.Width = 56
        '
        'SL_END_STATE
        '
        Me.SL_END_STATE.DataPropertyName = "END_STATE"
        Me.SL_END_STATE.HeaderText = "終了状況"
        Me.SL_END_STATE.Name = "SL_END_STATE"
        Me.SL_END_STATE.ReadOnly = True
        Me.SL_END_STATE.Width = 78
        '
        'JITUTIMESTARTDataGridViewTextBoxColumn
        '
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_START"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.HeaderText = "開始時間"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.Name = "JITUTIMESTARTDataGridViewTextBoxColumn"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.Visible = False
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.Width = 78
        '
        'JITUTIMEENDDataGridViewTextBoxColumn
        '
        Me.JITUTIMEENDDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_END"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.HeaderText = "終了時間"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.Name = "JITUTIMEENDDataGridViewTextBoxColumn"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMEENDDataGridViewTextBoxColumn.Visible = False
        Me.JITUTIMEENDDataGridViewTextBoxColumn.Width = 78
        '
        'CHIKOKUTIMEDataGridViewTextBoxColumn
        '
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.DataPropertyName = "CHIKOKU_TIME"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.HeaderText = "遅刻"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.Name = "CHIKOKUTIMEDataGridViewTextBoxColumn"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.Width = 54
        '
        'ZANGYOTIMEDataGridViewTextBoxColumn
        '
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.DataPropertyName = "ZANGYO_TIME"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.HeaderText = "残業"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.Name = "ZANGYOTIMEDataGridViewTextBoxColumn"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.Width = 54
        '
        'L_SYAIN_SHIME_FLG
        '
        Me.L_SYAIN_SHIME_FLG.DataPropertyName = "SYAIN_SHIME_FLG"
        Me.L_SYAIN_SHIME_FLG.HeaderText = "閉FLG"
        Me.L_SYAIN_SHIME_FLG.Name = "L_SYAIN_SHIME_FLG"
        Me.L_SYAIN_SHIME_FLG.ReadOnly = True
        Me.L_SYAIN_SHIME_FLG.Width = 44
        '
        'SYOTEICODEDataGridViewTextBoxColumn
        '
        Me.SYOTEICODEDataGridViewTextBoxColumn.DataPropertyName = "S_YOTEI_CODE"
        Me.SYOTEICODEDataGridViewTextBoxColumn.HeaderText = "S_YOTEI_CODE"
        Me.SYOTEICODEDataGridViewTextBoxColumn.Name = "SYOTEICODEDataGridViewTextBoxColumn"
        Me.SYOTEICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYOTEICODEDataGridViewTextBoxColumn.Width = 108
        '
        'HISTORYFLGDataGridViewTextBoxColumn2
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn2.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.Name = "HISTORYFLGDataGridViewTextBoxColumn2"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn2.Width = 103
        '
        'DIVISIONFLGDataGridViewTextBoxColumn2
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.Name = "DIVISIONFLGDataGridViewTextBoxColumn2"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.Width = 103
        '
        'BindingSource_S_Yotei_List
        '
        Me.BindingSource_S_Yotei_List.DataMember = "VIEW_NITEI_SYAIN_LIST"
        Me.BindingSource_S_Yotei_List.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_S_Yotei_List.Sort = "SET_DAY ASC, SY_DAY_CLASS ASC, SYAIN_NAME ASC"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DataGridView_Car_Y_All)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(494, 255)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "車両"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DataGridView_Car_Y_All
        '
        Me.DataGridView_Car_Y_All.AllowUserToAddRows = False
        Me.DataGridView_Car_Y_All.AllowUserToDeleteRows = False
        Me.DataGridView_Car_Y_All.AllowUserToOrderColumns = True
        Me.DataGridView_Car_Y_All.AutoGenerateColumns = False
        Me.DataGridView_Car_Y_All.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Car_Y_All.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Car_Y_All.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn3, Me.JISYACODEDataGridViewTextBoxColumn2, Me.HISTORYFLGDataGridViewTextBoxColumn3, Me.DIVISIONFLGDataGridViewTextBoxColumn3, Me.ENTRYDAYDataGridViewTextBoxColumn4, Me.CHANGEDAYDataGridViewTextBoxColumn3, Me.SET_DAY, Me.SY_DAY_CLASS, Me.CA_NITEI_CODE, Me.CA_N_TORIHIKI_CODE, Me.CA_N_GENBA_CODE, Me.CARCODEDataGridViewTextBoxColumn, Me.CAR_TYPE, Me.CAR_NAME, Me.CL_SAGYO_NAME2, Me.CAR_NO, Me.SY_YOTEI_FLG1, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.CL_CAR_END_FLG, Me.CL_END_STATE, Me.CL_CAR_SHIME_FLG, Me.SY_DAY_BIKOU})
        Me.DataGridView_Car_Y_All.DataSource = Me.BindingSource_C_Yotei
        Me.DataGridView_Car_Y_All.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Car_Y_All.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Car_Y_All.MultiSelect = False
        Me.DataGridView_Car_Y_All.Name = "DataGridView_Car_Y_All"
        Me.DataGridView_Car_Y_All.ReadOnly = True
        Me.DataGridView_Car_Y_All.RowHeadersWidth = 20
        Me.DataGridView_Car_Y_All.RowTemplate.Height = 21
        Me.DataGridView_Car_Y_All.Size = New System.Drawing.Size(494, 255)
        Me.DataGridView_Car_Y_All.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn3
        '
        Me.IDDataGridViewTextBoxColumn3.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn3.Name = "IDDataGridViewTextBoxColumn3"
        Me.IDDataGridViewTextBoxColumn3.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn3.Visible = False
        Me.IDDataGridViewTextBoxColumn3.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn2
        '
        Me.JISYACODEDataGridViewTextBoxColumn2.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn2.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn2.Name = "JISYACODEDataGridViewTextBoxColumn2"
        Me.JISYACODEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn2.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn2.Width = 78
        '
        'HISTORYFLGDataGridViewTextBoxColumn3
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn3.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn3.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn3.Name = "HISTORYFLGDataGridViewTextBoxColumn3"
        Me.HISTORYFLGDataGridViewTextBoxColumn3.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn3.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn3.Width = 84
        '
        'DIVISIONFLGDataGridViewTextBoxColumn3
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn3.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn3.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn3.Name = "DIVISIONFLGDataGridViewTextBoxColumn3"
        Me.DIVISIONFLGDataGridViewTextBoxColumn3.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn3.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn3.Width = 84
        '
        'ENTRYDAYDataGridViewTextBoxColumn4
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn4.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn4.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn4.Name = "ENTRYDAYDataGridViewTextBoxColumn4"
        Me.ENTRYDAYDataGridViewTextBoxColumn4.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn4.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn4.Width = 75
        '
        'CHANGEDAYDataGridViewTextBoxColumn3
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn3.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn3.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn3.Name = "CHANGEDAYDataGridViewTextBoxColumn3"
        Me.CHANGEDAYDataGridViewTextBoxColumn3.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn3.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn3.Width = 85
        '
        'SET_DAY
        '
        Me.SET_DAY.DataPropertyName = "SET_DAY"
        Me.SET_DAY.HeaderText = "日付"
        Me.SET_DAY.Name = "SET_DAY"
        Me.SET_DAY.ReadOnly = True
        Me.SET_DAY.Width = 54
        '
        'SY_DAY_CLASS
        '
        Me.SY_DAY_CLASS.DataPropertyName = "SY_DAY_CLASS"
        Me.SY_DAY_CLASS.HeaderText = "日付区分"
        Me.SY_DAY_CLASS.Name = "SY_DAY_CLASS"
        Me.SY_DAY_CLASS.ReadOnly = True
        Me.SY_DAY_CLASS.Width = 78
        '
        'CA_NITEI_CODE
        '
        Me.CA_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.CA_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.CA_NITEI_CODE.Name = "CA_NITEI_CODE"
        Me.CA_NITEI_CODE.ReadOnly = True
        Me.CA_NITEI_CODE.Visible = False
        Me.CA_NITEI_CODE.Width = 93
        '
        'CA_N_TORIHIKI_CODE
        '
        Me.CA_N_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.CA_N_TORIHIKI_CODE.HeaderText = "N_TORIHIKI_CODE"
        Me.CA_N_TORIHIKI_CODE.Name = "CA_N_TORIHIKI_CODE"
        Me.CA_N_TORIHIKI_CODE.ReadOnly = True
        Me.CA_N_TORIHIKI_CODE.Visible = False
        Me.CA_N_TORIHIKI_CODE.Width = 124
        '
        'CA_N_GENBA_CODE
        '
        Me.CA_N_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.CA_N_GENBA_CODE.HeaderText = "N_GENBA_CODE"
        Me.CA_N_GENBA_CODE.Name = "CA_N_GENBA_CODE"
        Me.CA_N_GENBA_CODE.ReadOnly = True
        Me.CA_N_GENBA_CODE.Visible = False
        Me.CA_N_GENBA_CODE.Width = 116
        '
        'CARCODEDataGridViewTextBoxColumn
        '
        Me.CARCODEDataGridViewTextBoxColumn.DataPropertyName = "CAR_CODE"
        Me.CARCODEDataGridViewTextBoxColumn.HeaderText = "管理番号"
        Me.CARCODEDataGridViewTextBoxColumn.Name = "CARCODEDataGridViewTextBoxColumn"
        Me.CARCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CARCODEDataGridViewTextBoxColumn.Visible = False
        Me.CARCODEDataGridViewTextBoxColumn.Width = 78
        '
        'CAR_TYPE
        '
        Me.CAR_TYPE.DataPropertyName = "CAR_TYPE"
        Me.CAR_TYPE.HeaderText = "車種"
        Me.CAR_TYPE.Name = "CAR_TYPE"
        Me.CAR_TYPE.ReadOnly = True
        Me.CAR_TYPE.Width = 54
        '
        'CAR_NAME
        '
        Me.CAR_NAME.DataPropertyName = "CAR_NAME"
        Me.CAR_NAME.HeaderText = "作業"
        Me.CAR_NAME.Name = "CAR_NAME"
        Me.CAR_NAME.ReadOnly = True
        Me.CAR_NAME.Width = 54
        '
        'CL_SAGYO_NAME2
        '
        Me.CL_SAGYO_NAME2.DataPropertyName = "SAGYO_NAME2"
        Me.CL_SAGYO_NAME2.HeaderText = "作業2"
        Me.CL_SAGYO_NAME2.Name = "CL_SAGYO_NAME2"
        Me.CL_SAGYO_NAME2.ReadOnly = True
        Me.CL_SAGYO_NAME2.Width = 60
        '
        'CAR_NO
        '
        Me.CAR_NO.DataPropertyName = "CAR_NO"
        Me.CAR_NO.HeaderText = "ナンバー"
        Me.CAR_NO.Name = "CAR_NO"
        Me.CAR_NO.ReadOnly = True
        Me.CAR_NO.Width = 69
        '
        'SY_YOTEI_FLG1
        '
        Me.SY_YOTEI_FLG1.DataPropertyName = "SY_YOTEI_FLG1"
        Me.SY_YOTEI_FLG1.HeaderText = "可否"
        Me.SY_YOTEI_FLG1.Name = "SY_YOTEI_FLG1"
        Me.SY_YOTEI_FLG1.ReadOnly = True
        Me.SY_YOTEI_FLG1.Width = 35
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "TORIHIKI_NAME"
        Me.DataGridViewTextBoxColumn13.HeaderText = "会社"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 54
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "GENBA_NAME"
        Me.DataGridViewTextBoxColumn14.HeaderText = "現場"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 54
        '
        'CL_CAR_END_FLG
        '
        Me.CL_CAR_END_FLG.DataPropertyName = "CAR_END_FLG"
        Me.CL_CAR_END_FLG.HeaderText = "現場〆"
        Me.CL_CAR_END_FLG.Name = "CL_CAR_END_FLG"
        Me.CL_CAR_END_FLG.ReadOnly = True
        Me.CL_CAR_END_FLG.Width = 47
        '
        'CL_END_STATE
        '
        Me.CL_END_STATE.DataPropertyName = "END_STATE"
        Me.CL_END_STATE.HeaderText = "終了状況"
        Me.CL_END_STATE.Name = "CL_END_STATE"
        Me.CL_END_STATE.ReadOnly = True
        Me.CL_END_STATE.Width = 78
        '
        'CL_CAR_SHIME_FLG
        '
        Me.CL_CAR_SHIME_FLG.DataPropertyName = "CAR_SHIME_FLG"
        Me.CL_CAR_SHIME_FLG.HeaderText = "請求〆"
        Me.CL_CAR_SHIME_FLG.Name = "CL_CAR_SHIME_FLG"
        Me.CL_CAR_SHIME_FLG.ReadOnly = True
        Me.CL_CAR_SHIME_FLG.Width = 47
        '
        'SY_DAY_BIKOU
        '
        Me.SY_DAY_BIKOU.DataPropertyName = "SY_DAY_BIKOU"
        Me.SY_DAY_BIKOU.HeaderText = "備考"
        Me.SY_DAY_BIKOU.Name = "SY_DAY_BIKOU"
        Me.SY_DAY_BIKOU.ReadOnly = True
        Me.SY_DAY_BIKOU.Visible = False
        Me.SY_DAY_BIKOU.Width = 54
        '
        'BindingSource_C_Yotei
        '
        Me.BindingSource_C_Yotei.DataMember = "VIEW_NITEI_CAR_LIST"
        Me.BindingSource_C_Yotei.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_C_Yotei.Sort = "SET_DAY ASC, SY_DAY_CLASS ASC, CAR_TYPE ASC, CAR_NAME ASC"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        Me.TabPage9.Controls.Add(Me.RichTextBox_DEV)
        Me.TabPage9.Controls.Add(Me.Panel8)
        Me.TabPage9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(494, 255)
        Me.TabPage9.TabIndex = 5
        Me.TabPage9.Text = "デバッグ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'RichTextBox_DEV
        '
        Me.RichTextBox_DEV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox_DEV.Location = New System.Drawing.Point(0, 41)
        Me.RichTextBox_DEV.Name = "RichTextBox_DEV"
        Me.RichTextBox_DEV.Size = New System.Drawing.Size(494, 214)
        Me.RichTextBox_DEV.TabIndex = 2
        Me.RichTextBox_DEV.Text = ""
        '
        'Panel8
        '
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(494, 41)
        Me.Panel8.TabIndex = 1
        '
        'DataGridView_NITEI_VIEW
        '
        Me.DataGridView_NITEI_VIEW.AllowUserToAddRows = False
        Me.DataGridView_NITEI_VIEW.AllowUserToDeleteRows = False
        Me.DataGridView_NITEI_VIEW.AllowUserToOrderColumns = True
        Me.DataGridView_NITEI_VIEW.AutoGenerateColumns = False
        Me.DataGridView_NITEI_VIEW.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_NITEI_VIEW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_NITEI_VIEW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.NV_NITEI_CODE, Me.NV_SET_DAY, Me.NV_DAY_CLASS, Me.NV_TIME_START, Me.NV_TIME_END, Me.NV_TORIHIKI_CODE, Me.NV_GENBA_CODE, Me.NV_HISTORY_FLG, Me.NV_DIVISION_FLG, Me.ENTRYDAYDataGridViewTextBoxColumn1, Me.CHANGEDAYDataGridViewTextBoxColumn1, Me.NV_GENBA_JYUSYO, Me.NV_SYUGOU_JYUSYO, Me.NGTANTOUNAME2DataGridViewTextBoxColumn1, Me.NGTANTOUNAME3DataGridViewTextBoxColumn1, Me.NYOTEININZUCntDataGridViewTextBoxColumn1, Me.NYOTEICARCntDataGridViewTextBoxColumn1, Me.TORIHIKINAMEDataGridViewTextBoxColumn, Me.GENBANAMEDataGridViewTextBoxColumn, Me.NGTANTOUNAME1DataGridViewTextBoxColumn1, Me.NGENBABIKOUDataGridViewTextBoxColumn1, Me.NV_GENBA_END_FLG, Me.N_END_STATE, Me.NV_TORIHIKI_END_FLG, Me.TORIHIKI_SEIKYU_FLG, Me.NV_SYAIN_END_FLG, Me.SEIKYUKOMENTODataGridViewTextBoxColumn, Me.SEIKYU_KINGAKU, Me.SIHARAI_KINGAKU})
        Me.DataGridView_NITEI_VIEW.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_NITEI_VIEW.DataSource = Me.BindingSource_NITEI_MST
        Me.DataGridView_NITEI_VIEW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_NITEI_VIEW.Location = New System.Drawing.Point(0, 53)
        Me.DataGridView_NITEI_VIEW.MultiSelect = False
        Me.DataGridView_NITEI_VIEW.Name = "DataGridView_NITEI_VIEW"
        Me.DataGridView_NITEI_VIEW.ReadOnly = True
        Me.DataGridView_NITEI_VIEW.RowHeadersWidth = 15
        Me.DataGridView_NITEI_VIEW.RowTemplate.Height = 21
        Me.DataGridView_NITEI_VIEW.Size = New System.Drawing.Size(482, 227)
        Me.DataGridView_NITEI_VIEW.TabIndex = 4
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        Me.IDDataGridViewTextBoxColumn1.Width = 22
        '
        'NV_NITEI_CODE
        '
        Me.NV_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NV_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.NV_NITEI_CODE.Name = "NV_NITEI_CODE"
        Me.NV_NITEI_CODE.ReadOnly = True
        Me.NV_NITEI_CODE.Visible = False
        Me.NV_NITEI_CODE.Width = 74
        '
        'NV_SET_DAY
        '
        Me.NV_SET_DAY.DataPropertyName = "N_SET_DAY"
        Me.NV_SET_DAY.HeaderText = "日付"
        Me.NV_SET_DAY.Name = "NV_SET_DAY"
        Me.NV_SET_DAY.ReadOnly = True
        Me.NV_SET_DAY.Width = 54
        '
        'NV_DAY_CLASS
        '
        Me.NV_DAY_CLASS.DataPropertyName = "N_DAY_CLASS"
        Me.NV_DAY_CLASS.HeaderText = "日区分"
        Me.NV_DAY_CLASS.Name = "NV_DAY_CLASS"
        Me.NV_DAY_CLASS.ReadOnly = True
        Me.NV_DAY_CLASS.Width = 66
        '
        'NV_TIME_START
        '
        Me.NV_TIME_START.DataPropertyName = "N_TIME_START"
        Me.NV_TIME_START.HeaderText = "開予定"
        Me.NV_TIME_START.Name = "NV_TIME_START"
        Me.NV_TIME_START.ReadOnly = True
        Me.NV_TIME_START.Width = 66
        '
        'NV_TIME_END
        '
        Me.NV_TIME_END.DataPropertyName = "N_TIME_END"
        Me.NV_TIME_END.HeaderText = "終予定"
        Me.NV_TIME_END.Name = "NV_TIME_END"
        Me.NV_TIME_END.ReadOnly = True
        Me.NV_TIME_END.Width = 66
        '
        'NV_TORIHIKI_CODE
        '
        Me.NV_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NV_TORIHIKI_CODE.HeaderText = "N_TORIHIKI_CODE"
        Me.NV_TORIHIKI_CODE.Name = "NV_TORIHIKI_CODE"
        Me.NV_TORIHIKI_CODE.ReadOnly = True
        Me.NV_TORIHIKI_CODE.Visible = False
        Me.NV_TORIHIKI_CODE.Width = 124
        '
        'NV_GENBA_CODE
        '
        Me.NV_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.NV_GENBA_CODE.HeaderText = "N_GENBA_CODE"
        Me.NV_GENBA_CODE.Name = "NV_GENBA_CODE"
        Me.NV_GENBA_CODE.ReadOnly = True
        Me.NV_GENBA_CODE.Visible = False
        Me.NV_GENBA_CODE.Width = 116
        '
        'NV_HISTORY_FLG
        '
        Me.NV_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NV_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NV_HISTORY_FLG.Name = "NV_HISTORY_FLG"
        Me.NV_HISTORY_FLG.ReadOnly = True
        Me.NV_HISTORY_FLG.Visible = False
        Me.NV_HISTORY_FLG.Width = 103
        '
        'NV_DIVISION_FLG
        '
        Me.NV_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NV_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NV_DIVISION_FLG.Name = "NV_DIVISION_FLG"
        Me.NV_DIVISION_FLG.ReadOnly = True
        Me.NV_DIVISION_FLG.Visible = False
        Me.NV_DIVISION_FLG.Width = 103
        '
        'ENTRYDAYDataGridViewTextBoxColumn1
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn1.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Name = "ENTRYDAYDataGridViewTextBoxColumn1"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Width = 94
        '
        'CHANGEDAYDataGridViewTextBoxColumn1
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn1.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Name = "CHANGEDAYDataGridViewTextBoxColumn1"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Width = 104
        '
        'NV_GENBA_JYUSYO
        '
        Me.NV_GENBA_JYUSYO.DataPropertyName = "N_GENBA_JYUSYO"
        Me.NV_GENBA_JYUSYO.HeaderText = "N_GENBA_JYUSYO"
        Me.NV_GENBA_JYUSYO.Name = "NV_GENBA_JYUSYO"
        Me.NV_GENBA_JYUSYO.ReadOnly = True
        Me.NV_GENBA_JYUSYO.Visible = False
        Me.NV_GENBA_JYUSYO.Width = 129
        '
        'NV_SYUGOU_JYUSYO
        '
        Me.NV_SYUGOU_JYUSYO.DataPropertyName = "N_SYUGOU_JYUSYO"
        Me.NV_SYUGOU_JYUSYO.HeaderText = "N_SYUGOU_JYUSYO"
        Me.NV_SYUGOU_JYUSYO.Name = "NV_SYUGOU_JYUSYO"
        Me.NV_SYUGOU_JYUSYO.ReadOnly = True
        Me.NV_SYUGOU_JYUSYO.Visible = False
        Me.NV_SYUGOU_JYUSYO.Width = 136
        '
        'NGTANTOUNAME2DataGridViewTextBoxColumn1
        '
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1.DataPropertyName = "NG_TANTOU_NAME2"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1.HeaderText = "NG_TANTOU_NAME2"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1.Name = "NGTANTOUNAME2DataGridViewTextBoxColumn1"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1.ReadOnly = True
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1.Visible = False
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn1.Width = 138
        '
        'NGTANTOUNAME3DataGridViewTextBoxColumn1
        '
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1.DataPropertyName = "NG_TANTOU_NAME3"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1.HeaderText = "NG_TANTOU_NAME3"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1.Name = "NGTANTOUNAME3DataGridViewTextBoxColumn1"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1.ReadOnly = True
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1.Visible = False
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn1.Width = 138
        '
        'NYOTEININZUCntDataGridViewTextBoxColumn1
        '
        Me.NYOTEININZUCntDataGridViewTextBoxColumn1.DataPropertyName = "N_YOTEI_NINZU_Cnt"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn1.HeaderText = "人数"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn1.Name = "NYOTEININZUCntDataGridViewTextBoxColumn1"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NYOTEININZUCntDataGridViewTextBoxColumn1.Width = 54
        '
        'NYOTEICARCntDataGridViewTextBoxColumn1
        '
        Me.NYOTEICARCntDataGridViewTextBoxColumn1.DataPropertyName = "N_YOTEI_CAR_Cnt"
        Me.NYOTEICARCntDataGridViewTextBoxColumn1.HeaderText = "車両"
        Me.NYOTEICARCntDataGridViewTextBoxColumn1.Name = "NYOTEICARCntDataGridViewTextBoxColumn1"
        Me.NYOTEICARCntDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NYOTEICARCntDataGridViewTextBoxColumn1.Width = 54
        '
        'TORIHIKINAMEDataGridViewTextBoxColumn
        '
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.HeaderText = "会社"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Name = "TORIHIKINAMEDataGridViewTextBoxColumn"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Width = 54
        '
        'GENBANAMEDataGridViewTextBoxColumn
        '
        Me.GENBANAMEDataGridViewTextBoxColumn.DataPropertyName = "GENBA_NAME"
        Me.GENBANAMEDataGridViewTextBoxColumn.HeaderText = "現場"
        Me.GENBANAMEDataGridViewTextBoxColumn.Name = "GENBANAMEDataGridViewTextBoxColumn"
        Me.GENBANAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBANAMEDataGridViewTextBoxColumn.Width = 54
        '
        'NGTANTOUNAME1DataGridViewTextBoxColumn1
        '
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn1.DataPropertyName = "NG_TANTOU_NAME1"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn1.HeaderText = "主担当"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn1.Name = "NGTANTOUNAME1DataGridViewTextBoxColumn1"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn1.ReadOnly = True
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn1.Width = 66
        '
        'NGENBABIKOUDataGridViewTextBoxColumn1
        '
        Me.NGENBABIKOUDataGridViewTextBoxColumn1.DataPropertyName = "N_GENBA_BIKOU"
        Me.NGENBABIKOUDataGridViewTextBoxColumn1.HeaderText = "N_GENBA_BIKOU"
        Me.NGENBABIKOUDataGridViewTextBoxColumn1.Name = "NGENBABIKOUDataGridViewTextBoxColumn1"
        Me.NGENBABIKOUDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NGENBABIKOUDataGridViewTextBoxColumn1.Visible = False
        Me.NGENBABIKOUDataGridViewTextBoxColumn1.Width = 119
        '
        'NV_GENBA_END_FLG
        '
        Me.NV_GENBA_END_FLG.DataPropertyName = "GENBA_END_FLG"
        Me.NV_GENBA_END_FLG.HeaderText = "現場終了"
        Me.NV_GENBA_END_FLG.Name = "NV_GENBA_END_FLG"
        Me.NV_GENBA_END_FLG.ReadOnly = True
        Me.NV_GENBA_END_FLG.Width = 59
        '
        'N_END_STATE
        '
        Me.N_END_STATE.DataPropertyName = "END_STATE"
        Me.N_END_STATE.HeaderText = "終了状況"
        Me.N_END_STATE.Name = "N_END_STATE"
        Me.N_END_STATE.ReadOnly = True
        Me.N_END_STATE.Width = 78
        '
        'NV_TORIHIKI_END_FLG
        '
        Me.NV_TORIHIKI_END_FLG.DataPropertyName = "TORIHIKI_END_FLG"
        Me.NV_TORIHIKI_END_FLG.HeaderText = "請求〆"
        Me.NV_TORIHIKI_END_FLG.Name = "NV_TORIHIKI_END_FLG"
        Me.NV_TORIHIKI_END_FLG.ReadOnly = True
        Me.NV_TORIHIKI_END_FLG.Width = 47
        '
        'TORIHIKI_SEIKYU_FLG
        '
        Me.TORIHIKI_SEIKYU_FLG.DataPropertyName = "TORIHIKI_SEIKYU_FLG"
        Me.TORIHIKI_SEIKYU_FLG.HeaderText = "請求発送済"
        Me.TORIHIKI_SEIKYU_FLG.Name = "TORIHIKI_SEIKYU_FLG"
        Me.TORIHIKI_SEIKYU_FLG.ReadOnly = True
        Me.TORIHIKI_SEIKYU_FLG.Width = 71
        '
        'NV_SYAIN_END_FLG
        '
        Me.NV_SYAIN_END_FLG.DataPropertyName = "SYAIN_END_FLG"
        Me.NV_SYAIN_END_FLG.HeaderText = "SYAIN_END_FLG"
        Me.NV_SYAIN_END_FLG.Name = "NV_SYAIN_END_FLG"
        Me.NV_SYAIN_END_FLG.ReadOnly = True
        Me.NV_SYAIN_END_FLG.Visible = False
        Me.NV_SYAIN_END_FLG.Width = 96
        '
        'SEIKYUKOMENTODataGridViewTextBoxColumn
        '
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.DataPropertyName = "SEIKYU_KOMENTO"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.HeaderText = "SEIKYU_KOMENTO"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Name = "SEIKYUKOMENTODataGridViewTextBoxColumn"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.ReadOnly = True
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Visible = False
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Width = 127
        '
        'SEIKYU_KINGAKU
        '
        Me.SEIKYU_KINGAKU.DataPropertyName = "SEIKYU_KINGAKU"
        Me.SEIKYU_KINGAKU.HeaderText = "請求金額"
        Me.SEIKYU_KINGAKU.Name = "SEIKYU_KINGAKU"
        Me.SEIKYU_KINGAKU.ReadOnly = True
        Me.SEIKYU_KINGAKU.Width = 78
        '
        'SIHARAI_KINGAKU
        '
        Me.SIHARAI_KINGAKU.DataPropertyName = "SIHARAI_KINGAKU"
        Me.SIHARAI_KINGAKU.HeaderText = "支払金額"
        Me.SIHARAI_KINGAKU.Name = "SIHARAI_KINGAKU"
        Me.SIHARAI_KINGAKU.ReadOnly = True
        Me.SIHARAI_KINGAKU.Width = 78
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox_JITU_KEI)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.TextBox_JITU_KAI)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.TextBox_K_CNT)
        Me.Panel2.Controls.Add(Me.TextBox_JITU_URI)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.TextBox_Sel_Date_Start)
        Me.Panel2.Controls.Add(Me.TextBox_Sel_Date_END)
        Me.Panel2.Controls.Add(Me.Button_Yotei_Copy)
        Me.Panel2.Controls.Add(Me.Button_Data_Add)
        Me.Panel2.Controls.Add(Me.Button_Data_Cng)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(482, 53)
        Me.Panel2.TabIndex = 3
        '
        'TextBox_JITU_KEI
        '
        Me.TextBox_JITU_KEI.BackColor = System.Drawing.Color.White
        Me.TextBox_JITU_KEI.Enabled = False
        Me.TextBox_JITU_KEI.Location = New System.Drawing.Point(392, 28)
        Me.TextBox_JITU_KEI.Name = "TextBox_JITU_KEI"
        Me.TextBox_JITU_KEI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_KEI.TabIndex = 6
        Me.TextBox_JITU_KEI.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(354, 30)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 13)
        Me.Label41.TabIndex = 238
        Me.Label41.Text = "利潤"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_JITU_KAI
        '
        Me.TextBox_JITU_KAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_JITU_KAI.Enabled = False
        Me.TextBox_JITU_KAI.Location = New System.Drawing.Point(392, 3)
        Me.TextBox_JITU_KAI.Name = "TextBox_JITU_KAI"
        Me.TextBox_JITU_KAI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_KAI.TabIndex = 5
        Me.TextBox_JITU_KAI.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(343, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 13)
        Me.Label39.TabIndex = 236
        Me.Label39.Text = "買合計"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(154, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 12)
        Me.Label23.TabIndex = 234
        Me.Label23.Text = "件数"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_CNT
        '
        Me.TextBox_K_CNT.BackColor = System.Drawing.Color.White
        Me.TextBox_K_CNT.Enabled = False
        Me.TextBox_K_CNT.Location = New System.Drawing.Point(185, 2)
        Me.TextBox_K_CNT.Name = "TextBox_K_CNT"
        Me.TextBox_K_CNT.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_K_CNT.TabIndex = 3
        Me.TextBox_K_CNT.TabStop = False
        Me.TextBox_K_CNT.Text = "999"
        '
        'TextBox_JITU_URI
        '
        Me.TextBox_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_JITU_URI.Enabled = False
        Me.TextBox_JITU_URI.Location = New System.Drawing.Point(262, 3)
        Me.TextBox_JITU_URI.Name = "TextBox_JITU_URI"
        Me.TextBox_JITU_URI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_URI.TabIndex = 4
        Me.TextBox_JITU_URI.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(214, 5)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 232
        Me.Label24.Text = "売合計"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(69, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 218
        Me.Label13.Text = "～"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Sel_Date_Start
        '
        Me.TextBox_Sel_Date_Start.BackColor = System.Drawing.Color.White
        Me.TextBox_Sel_Date_Start.Enabled = False
        Me.TextBox_Sel_Date_Start.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_Sel_Date_Start.Name = "TextBox_Sel_Date_Start"
        Me.TextBox_Sel_Date_Start.Size = New System.Drawing.Size(65, 19)
        Me.TextBox_Sel_Date_Start.TabIndex = 1
        Me.TextBox_Sel_Date_Start.TabStop = False
        Me.TextBox_Sel_Date_Start.Text = "2008/10/03"
        '
        'TextBox_Sel_Date_END
        '
        Me.TextBox_Sel_Date_END.BackColor = System.Drawing.Color.White
        Me.TextBox_Sel_Date_END.Enabled = False
        Me.TextBox_Sel_Date_END.Location = New System.Drawing.Point(86, 3)
        Me.TextBox_Sel_Date_END.Name = "TextBox_Sel_Date_END"
        Me.TextBox_Sel_Date_END.Size = New System.Drawing.Size(65, 19)
        Me.TextBox_Sel_Date_END.TabIndex = 2
        Me.TextBox_Sel_Date_END.TabStop = False
        '
        'Button_Yotei_Copy
        '
        Me.Button_Yotei_Copy.Location = New System.Drawing.Point(198, 26)
        Me.Button_Yotei_Copy.Name = "Button_Yotei_Copy"
        Me.Button_Yotei_Copy.Size = New System.Drawing.Size(138, 23)
        Me.Button_Yotei_Copy.TabIndex = 9
        Me.Button_Yotei_Copy.Text = "日程を現場予定から補充"
        Me.Button_Yotei_Copy.UseVisualStyleBackColor = True
        '
        'Button_Data_Add
        '
        Me.Button_Data_Add.BackColor = System.Drawing.Color.White
        Me.Button_Data_Add.Location = New System.Drawing.Point(1, 26)
        Me.Button_Data_Add.Name = "Button_Data_Add"
        Me.Button_Data_Add.Size = New System.Drawing.Size(79, 23)
        Me.Button_Data_Add.TabIndex = 7
        Me.Button_Data_Add.Text = "新規追加"
        Me.Button_Data_Add.UseVisualStyleBackColor = False
        '
        'Button_Data_Cng
        '
        Me.Button_Data_Cng.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Data_Cng.Location = New System.Drawing.Point(86, 26)
        Me.Button_Data_Cng.Name = "Button_Data_Cng"
        Me.Button_Data_Cng.Size = New System.Drawing.Size(79, 23)
        Me.Button_Data_Cng.TabIndex = 8
        Me.Button_Data_Cng.Text = "変更"
        Me.Button_Data_Cng.UseVisualStyleBackColor = False
        '
        'TableAdapter_J_CAR_YOTEI
        '
        Me.TableAdapter_J_CAR_YOTEI.ClearBeforeFill = True
        '
        'TableAdapter_VIEW_NITEI_SYAIN_LIST
        '
        Me.TableAdapter_VIEW_NITEI_SYAIN_LIST.ClearBeforeFill = True
        '
        'TableAdapter_J_BIHIN_MOVE
        '
        Me.TableAdapter_J_BIHIN_MOVE.ClearBeforeFill = True
        '
        'TableAdapter_N_BUAI
        '
        Me.TableAdapter_N_BUAI.ClearBeforeFill = True
        '
        'TableAdapter_N_OTHER
        '
        Me.TableAdapter_N_OTHER.ClearBeforeFill = True
        '
        'TableAdapter_N_SYOHIN
        '
        Me.TableAdapter_N_SYOHIN.ClearBeforeFill = True
        '
        'TableAdapter_NITEI_MST
        '
        Me.TableAdapter_NITEI_MST.ClearBeforeFill = True
        '
        'TableAdapter_VIEW_NITEI_CAR_LIST
        '
        Me.TableAdapter_VIEW_NITEI_CAR_LIST.ClearBeforeFill = True
        '
        'TableAdapter_J_SYAIN_YOTEI
        '
        Me.TableAdapter_J_SYAIN_YOTEI.ClearBeforeFill = True
        '
        'TableAdapter_N_SITAUKE
        '
        Me.TableAdapter_N_SITAUKE.ClearBeforeFill = True
        '
        'TableAdapter_N_SEIKYU
        '
        Me.TableAdapter_N_SEIKYU.ClearBeforeFill = True
        '
        'Form_NITEI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 706)
        Me.Controls.Add(Me.Panel_Head)
        Me.Controls.Add(Me.StatusStrip_Nit)
        Me.Name = "Form_NITEI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "-日程表-"
        Me.Panel_Head.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.GroupBox_Uke.ResumeLayout(False)
        Me.Panel_Yotei.ResumeLayout(False)
        CType(Me.DataGridView_S_Yotei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_N_SYOHIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox_Day_Kubun.ResumeLayout(False)
        Me.GroupBox_Day_Kubun.PerformLayout()
        Me.GroupBox_VIEW_Area.ResumeLayout(False)
        Me.GroupBox_VIEW_Area.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Uke.ResumeLayout(False)
        CType(Me.DataGridView_Sitauke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_N_SITAUKE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.GroupBox_Head.ResumeLayout(False)
        Me.GroupBox_Head.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.SplitContainer_Sub.Panel1.ResumeLayout(False)
        Me.SplitContainer_Sub.Panel2.ResumeLayout(False)
        Me.SplitContainer_Sub.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.SplitContainer_Data1.Panel1.ResumeLayout(False)
        Me.SplitContainer_Data1.Panel2.ResumeLayout(False)
        Me.SplitContainer_Data1.ResumeLayout(False)
        CType(Me.DataGridView_Car, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_NC_Yotei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.SplitContainer_Data2.Panel1.ResumeLayout(False)
        Me.SplitContainer_Data2.Panel2.ResumeLayout(False)
        Me.SplitContainer_Data2.ResumeLayout(False)
        CType(Me.DataGridView_Syain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_NS_Yotei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.SplitContainer_Data3.Panel1.ResumeLayout(False)
        Me.SplitContainer_Data3.Panel2.ResumeLayout(False)
        Me.SplitContainer_Data3.ResumeLayout(False)
        CType(Me.DataGridView_B_Move, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_B_Move, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.SplitContainer_Data4.Panel1.ResumeLayout(False)
        Me.SplitContainer_Data4.Panel2.ResumeLayout(False)
        Me.SplitContainer_Data4.ResumeLayout(False)
        CType(Me.DataGridView_N_Other, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_N_Other, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.DataGridView_N_BUAI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_N_BUAI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView_Seikyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SEIKYU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView_Syain_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_S_Yotei_List, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DataGridView_Car_Y_All, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_C_Yotei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.DataGridView_NITEI_VIEW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
