Partial Class Form_NITEI
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DataGridView_B_Move
        '
        Me.DataGridView_B_Move.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_B_Move.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_B_Move.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn4, Me.JISYACODEDataGridViewTextBoxColumn3, Me.BIHIN_CODE, Me.HISTORYFLGDataGridViewTextBoxColumn4, Me.DIVISIONFLGDataGridViewTextBoxColumn4, Me.ENTRYDAYDataGridViewTextBoxColumn5, Me.CHANGEDAYDataGridViewTextBoxColumn4, Me.BIHINTYPEDataGridViewTextBoxColumn, Me.BIHINNAMEDataGridViewTextBoxColumn, Me.BIHINNODataGridViewTextBoxColumn, Me.SETDAYDataGridViewTextBoxColumn1, Me.DAYCLASSDataGridViewTextBoxColumn, Me.BIKOUDataGridViewTextBoxColumn, Me.USERCODEDataGridViewTextBoxColumn, Me.NTIMESTARTDataGridViewTextBoxColumn2, Me.NTIMEENDDataGridViewTextBoxColumn2, Me.JITUTIMESTARTDataGridViewTextBoxColumn1, Me.JITUTIMEENDDataGridViewTextBoxColumn1, Me.BMONEYKAIDataGridViewTextBoxColumn, Me.BMONEYURIDataGridViewTextBoxColumn, Me.CJITUKAIDataGridViewTextBoxColumn, Me.CJITUURIDataGridViewTextBoxColumn, Me.CJITUAddNAMEDataGridViewTextBoxColumn, Me.CJITUKAIAddDataGridViewTextBoxColumn, Me.CJITUURIAddDataGridViewTextBoxColumn, Me.BIHIN_END_FLG, Me.YBI_END_STATE, Me.BIHIN_SHIME_FLG, Me.RETURN_FLG, Me.RET_PLACE})
        Me.DataGridView_B_Move.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_B_Move.DataSource = Me.BindingSource_B_Move
        Me.DataGridView_B_Move.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_B_Move.Location = New System.Drawing.Point(22, 0)
        Me.DataGridView_B_Move.MultiSelect = False
        Me.DataGridView_B_Move.Name = "DataGridView_B_Move"
        Me.DataGridView_B_Move.ReadOnly = True
        Me.DataGridView_B_Move.RowHeadersWidth = 15
        Me.DataGridView_B_Move.RowTemplate.Height = 21
        Me.DataGridView_B_Move.Size = New System.Drawing.Size(472, 48)
        Me.DataGridView_B_Move.TabIndex = 4
        '
        'IDDataGridViewTextBoxColumn4
        '
        Me.IDDataGridViewTextBoxColumn4.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn4.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn4.Name = "IDDataGridViewTextBoxColumn4"
        Me.IDDataGridViewTextBoxColumn4.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn4.Visible = False
        Me.IDDataGridViewTextBoxColumn4.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn3
        '
        Me.JISYACODEDataGridViewTextBoxColumn3.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn3.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn3.Name = "JISYACODEDataGridViewTextBoxColumn3"
        Me.JISYACODEDataGridViewTextBoxColumn3.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn3.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn3.Width = 78
        '
        'BIHIN_CODE
        '
        Me.BIHIN_CODE.DataPropertyName = "BIHIN_CODE"
        Me.BIHIN_CODE.HeaderText = "コード"
        Me.BIHIN_CODE.Name = "BIHIN_CODE"
        Me.BIHIN_CODE.ReadOnly = True
        Me.BIHIN_CODE.Width = 57
        '
        'HISTORYFLGDataGridViewTextBoxColumn4
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn4.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn4.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn4.Name = "HISTORYFLGDataGridViewTextBoxColumn4"
        Me.HISTORYFLGDataGridViewTextBoxColumn4.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn4.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn4.Width = 103
        '
        'DIVISIONFLGDataGridViewTextBoxColumn4
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn4.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn4.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn4.Name = "DIVISIONFLGDataGridViewTextBoxColumn4"
        Me.DIVISIONFLGDataGridViewTextBoxColumn4.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn4.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn4.Width = 103
        '
        'ENTRYDAYDataGridViewTextBoxColumn5
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn5.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn5.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn5.Name = "ENTRYDAYDataGridViewTextBoxColumn5"
        Me.ENTRYDAYDataGridViewTextBoxColumn5.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn5.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn5.Width = 94
        '
        'CHANGEDAYDataGridViewTextBoxColumn4
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn4.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn4.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn4.Name = "CHANGEDAYDataGridViewTextBoxColumn4"
        Me.CHANGEDAYDataGridViewTextBoxColumn4.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn4.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn4.Width = 104
        '
        'BIHINTYPEDataGridViewTextBoxColumn
        '
        Me.BIHINTYPEDataGridViewTextBoxColumn.DataPropertyName = "BIHIN_TYPE"
        Me.BIHINTYPEDataGridViewTextBoxColumn.HeaderText = "属性"
        Me.BIHINTYPEDataGridViewTextBoxColumn.Name = "BIHINTYPEDataGridViewTextBoxColumn"
        Me.BIHINTYPEDataGridViewTextBoxColumn.ReadOnly = True
        Me.BIHINTYPEDataGridViewTextBoxColumn.Width = 54
        '
        'BIHINNAMEDataGridViewTextBoxColumn
        '
        Me.BIHINNAMEDataGridViewTextBoxColumn.DataPropertyName = "BIHIN_NAME"
        Me.BIHINNAMEDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.BIHINNAMEDataGridViewTextBoxColumn.Name = "BIHINNAMEDataGridViewTextBoxColumn"
        Me.BIHINNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.BIHINNAMEDataGridViewTextBoxColumn.Width = 54
        '
        'BIHINNODataGridViewTextBoxColumn
        '
        Me.BIHINNODataGridViewTextBoxColumn.DataPropertyName = "BIHIN_NO"
        Me.BIHINNODataGridViewTextBoxColumn.HeaderText = "管理No"
        Me.BIHINNODataGridViewTextBoxColumn.Name = "BIHINNODataGridViewTextBoxColumn"
        Me.BIHINNODataGridViewTextBoxColumn.ReadOnly = True
        Me.BIHINNODataGridViewTextBoxColumn.Width = 68
        '
        'SETDAYDataGridViewTextBoxColumn1
        '
        Me.SETDAYDataGridViewTextBoxColumn1.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn1.HeaderText = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn1.Name = "SETDAYDataGridViewTextBoxColumn1"
        Me.SETDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SETDAYDataGridViewTextBoxColumn1.Visible = False
        Me.SETDAYDataGridViewTextBoxColumn1.Width = 78
        '
        'DAYCLASSDataGridViewTextBoxColumn
        '
        Me.DAYCLASSDataGridViewTextBoxColumn.DataPropertyName = "DAY_CLASS"
        Me.DAYCLASSDataGridViewTextBoxColumn.HeaderText = "DAY_CLASS"
        Me.DAYCLASSDataGridViewTextBoxColumn.Name = "DAYCLASSDataGridViewTextBoxColumn"
        Me.DAYCLASSDataGridViewTextBoxColumn.ReadOnly = True
        Me.DAYCLASSDataGridViewTextBoxColumn.Visible = False
        Me.DAYCLASSDataGridViewTextBoxColumn.Width = 93
        '
        'BIKOUDataGridViewTextBoxColumn
        '
        Me.BIKOUDataGridViewTextBoxColumn.DataPropertyName = "BIKOU"
        Me.BIKOUDataGridViewTextBoxColumn.HeaderText = "BIKOU"
        Me.BIKOUDataGridViewTextBoxColumn.Name = "BIKOUDataGridViewTextBoxColumn"
        Me.BIKOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.BIKOUDataGridViewTextBoxColumn.Visible = False
        Me.BIKOUDataGridViewTextBoxColumn.Width = 64
        '
        'USERCODEDataGridViewTextBoxColumn
        '
        Me.USERCODEDataGridViewTextBoxColumn.DataPropertyName = "USER_CODE"
        Me.USERCODEDataGridViewTextBoxColumn.HeaderText = "USER_CODE"
        Me.USERCODEDataGridViewTextBoxColumn.Name = "USERCODEDataGridViewTextBoxColumn"
        Me.USERCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.USERCODEDataGridViewTextBoxColumn.Visible = False
        Me.USERCODEDataGridViewTextBoxColumn.Width = 95
        '
        'NTIMESTARTDataGridViewTextBoxColumn2
        '
        Me.NTIMESTARTDataGridViewTextBoxColumn2.DataPropertyName = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn2.HeaderText = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn2.Name = "NTIMESTARTDataGridViewTextBoxColumn2"
        Me.NTIMESTARTDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NTIMESTARTDataGridViewTextBoxColumn2.Visible = False
        Me.NTIMESTARTDataGridViewTextBoxColumn2.Width = 109
        '
        'NTIMEENDDataGridViewTextBoxColumn2
        '
        Me.NTIMEENDDataGridViewTextBoxColumn2.DataPropertyName = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn2.HeaderText = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn2.Name = "NTIMEENDDataGridViewTextBoxColumn2"
        Me.NTIMEENDDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NTIMEENDDataGridViewTextBoxColumn2.Visible = False
        Me.NTIMEENDDataGridViewTextBoxColumn2.Width = 95
        '
        'JITUTIMESTARTDataGridViewTextBoxColumn1
        '
        Me.JITUTIMESTARTDataGridViewTextBoxColumn1.DataPropertyName = "JITU_TIME_START"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn1.HeaderText = "JITU_TIME_START"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn1.Name = "JITUTIMESTARTDataGridViewTextBoxColumn1"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JITUTIMESTARTDataGridViewTextBoxColumn1.Visible = False
        Me.JITUTIMESTARTDataGridViewTextBoxColumn1.Width = 126
        '
        'JITUTIMEENDDataGridViewTextBoxColumn1
        '
        Me.JITUTIMEENDDataGridViewTextBoxColumn1.DataPropertyName = "JITU_TIME_END"
        Me.JITUTIMEENDDataGridViewTextBoxColumn1.HeaderText = "JITU_TIME_END"
        Me.JITUTIMEENDDataGridViewTextBoxColumn1.Name = "JITUTIMEENDDataGridViewTextBoxColumn1"
        Me.JITUTIMEENDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JITUTIMEENDDataGridViewTextBoxColumn1.Visible = False
        Me.JITUTIMEENDDataGridViewTextBoxColumn1.Width = 112
        '
        'BMONEYKAIDataGridViewTextBoxColumn
        '
        Me.BMONEYKAIDataGridViewTextBoxColumn.DataPropertyName = "B_MONEY_KAI"
        Me.BMONEYKAIDataGridViewTextBoxColumn.HeaderText = "B_MONEY_KAI"
        Me.BMONEYKAIDataGridViewTextBoxColumn.Name = "BMONEYKAIDataGridViewTextBoxColumn"
        Me.BMONEYKAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.BMONEYKAIDataGridViewTextBoxColumn.Visible = False
        Me.BMONEYKAIDataGridViewTextBoxColumn.Width = 103
        '
        'BMONEYURIDataGridViewTextBoxColumn
        '
        Me.BMONEYURIDataGridViewTextBoxColumn.DataPropertyName = "B_MONEY_URI"
        Me.BMONEYURIDataGridViewTextBoxColumn.HeaderText = "B_MONEY_URI"
        Me.BMONEYURIDataGridViewTextBoxColumn.Name = "BMONEYURIDataGridViewTextBoxColumn"
        Me.BMONEYURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.BMONEYURIDataGridViewTextBoxColumn.Visible = False
        Me.BMONEYURIDataGridViewTextBoxColumn.Width = 104
        '
        'CJITUKAIDataGridViewTextBoxColumn
        '
        Me.CJITUKAIDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_KAI"
        Me.CJITUKAIDataGridViewTextBoxColumn.HeaderText = "買"
        Me.CJITUKAIDataGridViewTextBoxColumn.Name = "CJITUKAIDataGridViewTextBoxColumn"
        Me.CJITUKAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUKAIDataGridViewTextBoxColumn.Width = 42
        '
        'CJITUURIDataGridViewTextBoxColumn
        '
        Me.CJITUURIDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_URI"
        Me.CJITUURIDataGridViewTextBoxColumn.HeaderText = "売"
        Me.CJITUURIDataGridViewTextBoxColumn.Name = "CJITUURIDataGridViewTextBoxColumn"
        Me.CJITUURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUURIDataGridViewTextBoxColumn.Width = 42
        '
        'CJITUAddNAMEDataGridViewTextBoxColumn
        '
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.DataPropertyName = "C_JITU__Add_NAME"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.HeaderText = "C_JITU__Add_NAME"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.Name = "CJITUAddNAMEDataGridViewTextBoxColumn"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.Visible = False
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.Width = 131
        '
        'CJITUKAIAddDataGridViewTextBoxColumn
        '
        Me.CJITUKAIAddDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_KAI_Add"
        Me.CJITUKAIAddDataGridViewTextBoxColumn.HeaderText = "C_JITU_KAI_Add"
        Me.CJITUKAIAddDataGridViewTextBoxColumn.Name = "CJITUKAIAddDataGridViewTextBoxColumn"
        Me.CJITUKAIAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUKAIAddDataGridViewTextBoxColumn.Visible = False
        Me.CJITUKAIAddDataGridViewTextBoxColumn.Width = 113
        '
        'CJITUURIAddDataGridViewTextBoxColumn
        '
        Me.CJITUURIAddDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_URI_Add"
        Me.CJITUURIAddDataGridViewTextBoxColumn.HeaderText = "C_JITU_URI_Add"
        Me.CJITUURIAddDataGridViewTextBoxColumn.Name = "CJITUURIAddDataGridViewTextBoxColumn"
        Me.CJITUURIAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUURIAddDataGridViewTextBoxColumn.Visible = False
        Me.CJITUURIAddDataGridViewTextBoxColumn.Width = 114
        '
        'BIHIN_END_FLG
        '
        Me.BIHIN_END_FLG.DataPropertyName = "BIHIN_END_FLG"
        Me.BIHIN_END_FLG.HeaderText = "現場終了"
        Me.BIHIN_END_FLG.Name = "BIHIN_END_FLG"
        Me.BIHIN_END_FLG.ReadOnly = True
        Me.BIHIN_END_FLG.Width = 59
        '
        'YBI_END_STATE
        '
        Me.YBI_END_STATE.DataPropertyName = "END_STATE"
        Me.YBI_END_STATE.HeaderText = "終了状況"
        Me.YBI_END_STATE.Name = "YBI_END_STATE"
        Me.YBI_END_STATE.ReadOnly = True
        Me.YBI_END_STATE.Width = 78
        '
        'BIHIN_SHIME_FLG
        '
        Me.BIHIN_SHIME_FLG.DataPropertyName = "BIHIN_SHIME_FLG"
        Me.BIHIN_SHIME_FLG.HeaderText = "請求〆"
        Me.BIHIN_SHIME_FLG.Name = "BIHIN_SHIME_FLG"
        Me.BIHIN_SHIME_FLG.ReadOnly = True
        Me.BIHIN_SHIME_FLG.Width = 47
        '
        'RETURN_FLG
        '
        Me.RETURN_FLG.DataPropertyName = "RETURN_FLG"
        Me.RETURN_FLG.HeaderText = "返却済"
        Me.RETURN_FLG.Name = "RETURN_FLG"
        Me.RETURN_FLG.ReadOnly = True
        Me.RETURN_FLG.Width = 47
        '
        'RET_PLACE
        '
        Me.RET_PLACE.DataPropertyName = "RET_PLACE"
        Me.RET_PLACE.HeaderText = "返却場所"
        Me.RET_PLACE.Name = "RET_PLACE"
        Me.RET_PLACE.ReadOnly = True
        Me.RET_PLACE.Width = 78
        '
        'BindingSource_B_Move
        '
        Me.BindingSource_B_Move.DataMember = "J_BIHIN_MOVE"
        Me.BindingSource_B_Move.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_B_Move.Filter = "HISTORY_FLG='0' And DIVISION_FLG='0'"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(22, 48)
        Me.Panel5.TabIndex = 199
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(1, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 30)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "備品"
        '
        'SplitContainer_Data4
        '
        Me.SplitContainer_Data4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Data4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_Data4.Name = "SplitContainer_Data4"
        Me.SplitContainer_Data4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Data4.Panel1
        '
        Me.SplitContainer_Data4.Panel1.Controls.Add(Me.DataGridView_N_Other)
        Me.SplitContainer_Data4.Panel1.Controls.Add(Me.Panel6)
        Me.SplitContainer_Data4.Panel1MinSize = 0
        '
        'SplitContainer_Data4.Panel2
        '
        Me.SplitContainer_Data4.Panel2.Controls.Add(Me.DataGridView_N_BUAI)
        Me.SplitContainer_Data4.Panel2.Controls.Add(Me.Panel7)
        Me.SplitContainer_Data4.Panel2MinSize = 0
        Me.SplitContainer_Data4.Size = New System.Drawing.Size(494, 79)
        Me.SplitContainer_Data4.SplitterDistance = 40
        Me.SplitContainer_Data4.SplitterWidth = 2
        Me.SplitContainer_Data4.TabIndex = 4
        Me.SplitContainer_Data4.TabStop = False
        '
        'DataGridView_N_Other
        '
        Me.DataGridView_N_Other.AllowDrop = True
        Me.DataGridView_N_Other.AllowUserToAddRows = False
        Me.DataGridView_N_Other.AllowUserToDeleteRows = False
        Me.DataGridView_N_Other.AllowUserToOrderColumns = True
        Me.DataGridView_N_Other.AutoGenerateColumns = False
        Me.DataGridView_N_Other.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_N_Other.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_N_Other.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn5, Me.JISYACODEDataGridViewTextBoxColumn4, Me.NOTHER_SERIAL, Me.HISTORYFLGDataGridViewTextBoxColumn5, Me.DIVISIONFLGDataGridViewTextBoxColumn5, Me.ENTRYDAYDataGridViewTextBoxColumn6, Me.CHANGEDAYDataGridViewTextBoxColumn5, Me.NOTHERNAME1DataGridViewTextBoxColumn, Me.NOTHERNAME2DataGridViewTextBoxColumn, Me.NOTHERTANKADataGridViewTextBoxColumn, Me.NOTHERKOSUDataGridViewTextBoxColumn, Me.NOTHERGOUKEIDataGridViewTextBoxColumn, Me.NOTHERBIKOUDataGridViewTextBoxColumn, Me.NOT_GENBA_END_FLG, Me.YOTH_SHIME_FLG})
        Me.DataGridView_N_Other.DataSource = Me.BindingSource_N_Other
        Me.DataGridView_N_Other.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_N_Other.Location = New System.Drawing.Point(22, 0)
        Me.DataGridView_N_Other.MultiSelect = False
        Me.DataGridView_N_Other.Name = "DataGridView_N_Other"
        Me.DataGridView_N_Other.ReadOnly = True
        Me.DataGridView_N_Other.RowHeadersWidth = 15
        Me.DataGridView_N_Other.RowTemplate.Height = 21
        Me.DataGridView_N_Other.Size = New System.Drawing.Size(472, 40)
        Me.DataGridView_N_Other.TabIndex = 5
        '
        'IDDataGridViewTextBoxColumn5
        '
        Me.IDDataGridViewTextBoxColumn5.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn5.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn5.Name = "IDDataGridViewTextBoxColumn5"
        Me.IDDataGridViewTextBoxColumn5.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn5.Visible = False
        Me.IDDataGridViewTextBoxColumn5.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn4
        '
        Me.JISYACODEDataGridViewTextBoxColumn4.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn4.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn4.Name = "JISYACODEDataGridViewTextBoxColumn4"
        Me.JISYACODEDataGridViewTextBoxColumn4.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn4.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn4.Width = 78
        '
        'NOTHER_SERIAL
        '
        Me.NOTHER_SERIAL.DataPropertyName = "NOTHER_SERIAL"
        Me.NOTHER_SERIAL.HeaderText = "コード"
        Me.NOTHER_SERIAL.Name = "NOTHER_SERIAL"
        Me.NOTHER_SERIAL.ReadOnly = True
        Me.NOTHER_SERIAL.Width = 57
        '
        'HISTORYFLGDataGridViewTextBoxColumn5
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn5.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn5.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn5.Name = "HISTORYFLGDataGridViewTextBoxColumn5"
        Me.HISTORYFLGDataGridViewTextBoxColumn5.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn5.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn5.Width = 103
        '
        'DIVISIONFLGDataGridViewTextBoxColumn5
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn5.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn5.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn5.Name = "DIVISIONFLGDataGridViewTextBoxColumn5"
        Me.DIVISIONFLGDataGridViewTextBoxColumn5.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn5.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn5.Width = 103
        '
        'ENTRYDAYDataGridViewTextBoxColumn6
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn6.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn6.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn6.Name = "ENTRYDAYDataGridViewTextBoxColumn6"
        Me.ENTRYDAYDataGridViewTextBoxColumn6.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn6.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn6.Width = 94
        '
        'CHANGEDAYDataGridViewTextBoxColumn5
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn5.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn5.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn5.Name = "CHANGEDAYDataGridViewTextBoxColumn5"
        Me.CHANGEDAYDataGridViewTextBoxColumn5.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn5.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn5.Width = 104
        '
        'NOTHERNAME1DataGridViewTextBoxColumn
        '
        Me.NOTHERNAME1DataGridViewTextBoxColumn.DataPropertyName = "NOTHER_NAME1"
        Me.NOTHERNAME1DataGridViewTextBoxColumn.HeaderText = "名称1"
        Me.NOTHERNAME1DataGridViewTextBoxColumn.Name = "NOTHERNAME1DataGridViewTextBoxColumn"
        Me.NOTHERNAME1DataGridViewTextBoxColumn.ReadOnly = True
        Me.NOTHERNAME1DataGridViewTextBoxColumn.Width = 60
        '
        'NOTHERNAME2DataGridViewTextBoxColumn
        '
        Me.NOTHERNAME2DataGridViewTextBoxColumn.DataPropertyName = "NOTHER_NAME2"
        Me.NOTHERNAME2DataGridViewTextBoxColumn.HeaderText = "名称2"
        Me.NOTHERNAME2DataGridViewTextBoxColumn.Name = "NOTHERNAME2DataGridViewTextBoxColumn"
        Me.NOTHERNAME2DataGridViewTextBoxColumn.ReadOnly = True
        Me.NOTHERNAME2DataGridViewTextBoxColumn.Width = 60
        '
        'NOTHERTANKADataGridViewTextBoxColumn
        '
        Me.NOTHERTANKADataGridViewTextBoxColumn.DataPropertyName = "NOTHER_TANKA"
        Me.NOTHERTANKADataGridViewTextBoxColumn.HeaderText = "単価"
        Me.NOTHERTANKADataGridViewTextBoxColumn.Name = "NOTHERTANKADataGridViewTextBoxColumn"
        Me.NOTHERTANKADataGridViewTextBoxColumn.ReadOnly = True
        Me.NOTHERTANKADataGridViewTextBoxColumn.Width = 54
        '
        'NOTHERKOSUDataGridViewTextBoxColumn
        '
        Me.NOTHERKOSUDataGridViewTextBoxColumn.DataPropertyName = "NOTHER_KOSU"
        Me.NOTHERKOSUDataGridViewTextBoxColumn.HeaderText = "数量"
        Me.NOTHERKOSUDataGridViewTextBoxColumn.Name = "NOTHERKOSUDataGridViewTextBoxColumn"
        Me.NOTHERKOSUDataGridViewTextBoxColumn.ReadOnly = True
        Me.NOTHERKOSUDataGridViewTextBoxColumn.Width = 54
        '
        'NOTHERGOUKEIDataGridViewTextBoxColumn
        '
        Me.NOTHERGOUKEIDataGridViewTextBoxColumn.DataPropertyName = "NOTHER_GOUKEI"
        Me.NOTHERGOUKEIDataGridViewTextBoxColumn.HeaderText = "計"
        Me.NOTHERGOUKEIDataGridViewTextBoxColumn.Name = "NOTHERGOUKEIDataGridViewTextBoxColumn"
        Me.NOTHERGOUKEIDataGridViewTextBoxColumn.ReadOnly = True
        Me.NOTHERGOUKEIDataGridViewTextBoxColumn.Width = 42
        '
        'NOTHERBIKOUDataGridViewTextBoxColumn
        '
        Me.NOTHERBIKOUDataGridViewTextBoxColumn.DataPropertyName = "NOTHER_BIKOU"
        Me.NOTHERBIKOUDataGridViewTextBoxColumn.HeaderText = "コメント"
        Me.NOTHERBIKOUDataGridViewTextBoxColumn.Name = "NOTHERBIKOUDataGridViewTextBoxColumn"
        Me.NOTHERBIKOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.NOTHERBIKOUDataGridViewTextBoxColumn.Width = 63
        '
        'NOT_GENBA_END_FLG
        '
        Me.NOT_GENBA_END_FLG.DataPropertyName = "GENBA_END_FLG"
        Me.NOT_GENBA_END_FLG.HeaderText = "現場終了"
        Me.NOT_GENBA_END_FLG.Name = "NOT_GENBA_END_FLG"
        Me.NOT_GENBA_END_FLG.ReadOnly = True
        Me.NOT_GENBA_END_FLG.Width = 59
        '
        'YOTH_SHIME_FLG
        '
        Me.YOTH_SHIME_FLG.DataPropertyName = "SHIME_FLG"
        Me.YOTH_SHIME_FLG.HeaderText = "請求〆"
        Me.YOTH_SHIME_FLG.Name = "YOTH_SHIME_FLG"
        Me.YOTH_SHIME_FLG.ReadOnly = True
        Me.YOTH_SHIME_FLG.Width = 47
        '
        'BindingSource_N_Other
        '
        Me.BindingSource_N_Other.DataMember = "N_OTHER"
        Me.BindingSource_N_Other.DataSource = Me.PriviVexDataSet1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(22, 40)
        Me.Panel6.TabIndex = 201
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(1, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 45)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "その他"
        '
        'DataGridView_N_BUAI
        '
        Me.DataGridView_N_BUAI.AllowUserToAddRows = False
        Me.DataGridView_N_BUAI.AllowUserToOrderColumns = True
        Me.DataGridView_N_BUAI.AutoGenerateColumns = False
        Me.DataGridView_N_BUAI.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_N_BUAI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_N_BUAI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.BUAI_SERIAL, Me.NB_HISTORY_FLG, Me.NB_DIVISION_FLG, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.BUAI_NAME1, Me.BUAI_NAME2, Me.BUAI_TANKA, Me.BUAI_KOSU, Me.BUAI_GOUKEI, Me.YDEKI_GENBA_END_FLG, Me.YDEKI_SHIME_FLG})
        Me.DataGridView_N_BUAI.DataSource = Me.BindingSource_N_BUAI
        Me.DataGridView_N_BUAI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_N_BUAI.Location = New System.Drawing.Point(22, 0)
        Me.DataGridView_N_BUAI.MultiSelect = False
        Me.DataGridView_N_BUAI.Name = "DataGridView_N_BUAI"
        Me.DataGridView_N_BUAI.ReadOnly = True
        Me.DataGridView_N_BUAI.RowHeadersWidth = 15
        Me.DataGridView_N_BUAI.RowTemplate.Height = 21
        Me.DataGridView_N_BUAI.Size = New System.Drawing.Size(472, 37)
        Me.DataGridView_N_BUAI.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 22
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn3.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 78
        '
        'BUAI_SERIAL
        '
        Me.BUAI_SERIAL.DataPropertyName = "BUAI_SERIAL"
        Me.BUAI_SERIAL.HeaderText = "コード"
        Me.BUAI_SERIAL.Name = "BUAI_SERIAL"
        Me.BUAI_SERIAL.ReadOnly = True
        Me.BUAI_SERIAL.Width = 57
        '
        'NB_HISTORY_FLG
        '
        Me.NB_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NB_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NB_HISTORY_FLG.Name = "NB_HISTORY_FLG"
        Me.NB_HISTORY_FLG.ReadOnly = True
        Me.NB_HISTORY_FLG.Visible = False
        Me.NB_HISTORY_FLG.Width = 103
        '
        'NB_DIVISION_FLG
        '
        Me.NB_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NB_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NB_DIVISION_FLG.Name = "NB_DIVISION_FLG"
        Me.NB_DIVISION_FLG.ReadOnly = True
        Me.NB_DIVISION_FLG.Visible = False
        Me.NB_DIVISION_FLG.Width = 103
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 94
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn5.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 104
        '
        'BUAI_NAME1
        '
        Me.BUAI_NAME1.DataPropertyName = "BUAI_NAME1"
        Me.BUAI_NAME1.HeaderText = "名称1"
        Me.BUAI_NAME1.Name = "BUAI_NAME1"
        Me.BUAI_NAME1.ReadOnly = True
        Me.BUAI_NAME1.Width = 60
        '
        'BUAI_NAME2
        '
        Me.BUAI_NAME2.DataPropertyName = "BUAI_NAME2"
        Me.BUAI_NAME2.HeaderText = "名称2"
        Me.BUAI_NAME2.Name = "BUAI_NAME2"
        Me.BUAI_NAME2.ReadOnly = True
        Me.BUAI_NAME2.Width = 60
        '
        'BUAI_TANKA
        '
        Me.BUAI_TANKA.DataPropertyName = "BUAI_TANKA"
        Me.BUAI_TANKA.HeaderText = "単価"
        Me.BUAI_TANKA.Name = "BUAI_TANKA"
        Me.BUAI_TANKA.ReadOnly = True
        Me.BUAI_TANKA.Width = 54
        '
        'BUAI_KOSU
        '
        Me.BUAI_KOSU.DataPropertyName = "BUAI_KOSU"
        Me.BUAI_KOSU.HeaderText = "数量"
        Me.BUAI_KOSU.Name = "BUAI_KOSU"
        Me.BUAI_KOSU.ReadOnly = True
        Me.BUAI_KOSU.Width = 54
        '
        'BUAI_GOUKEI
        '
        Me.BUAI_GOUKEI.DataPropertyName = "BUAI_GOUKEI"
        Me.BUAI_GOUKEI.HeaderText = "合計金額"
        Me.BUAI_GOUKEI.Name = "BUAI_GOUKEI"
        Me.BUAI_GOUKEI.ReadOnly = True
        Me.BUAI_GOUKEI.Width = 78
        '
        'YDEKI_GENBA_END_FLG
        '
        Me.YDEKI_GENBA_END_FLG.DataPropertyName = "GENBA_END_FLG"
        Me.YDEKI_GENBA_END_FLG.HeaderText = "現場終了"
        Me.YDEKI_GENBA_END_FLG.Name = "YDEKI_GENBA_END_FLG"
        Me.YDEKI_GENBA_END_FLG.ReadOnly = True
        Me.YDEKI_GENBA_END_FLG.Width = 59
        '
        'YDEKI_SHIME_FLG
        '
        Me.YDEKI_SHIME_FLG.DataPropertyName = "SHIME_FLG"
        Me.YDEKI_SHIME_FLG.HeaderText = "請求〆"
        Me.YDEKI_SHIME_FLG.Name = "YDEKI_SHIME_FLG"
        Me.YDEKI_SHIME_FLG.ReadOnly = True
        Me.YDEKI_SHIME_FLG.Width = 47
        '
        'BindingSource_N_BUAI
        '
        Me.BindingSource_N_BUAI.DataMember = "N_BUAI"
        Me.BindingSource_N_BUAI.DataSource = Me.PriviVexDataSet1
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(22, 37)
        Me.Panel7.TabIndex = 200
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(1, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 38)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "出来高"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CheckBox_Sub_Sitauke)
        Me.Panel1.Controls.Add(Me.CheckBox_Sub_Syain)
        Me.Panel1.Controls.Add(Me.CheckBox_Sub_Buai)
        Me.Panel1.Controls.Add(Me.CheckBox_Sub_Car)
        Me.Panel1.Controls.Add(Me.CheckBox_Sub_Other)
        Me.Panel1.Controls.Add(Me.CheckBox_Sub_Bihin)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(494, 24)
        Me.Panel1.TabIndex = 1
        '
        'CheckBox_Sub_Sitauke
        '
        Me.CheckBox_Sub_Sitauke.AutoSize = True
        Me.CheckBox_Sub_Sitauke.Checked = True
        Me.CheckBox_Sub_Sitauke.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Sub_Sitauke.Location = New System.Drawing.Point(145, 3)
        Me.CheckBox_Sub_Sitauke.Name = "CheckBox_Sub_Sitauke"
        Me.CheckBox_Sub_Sitauke.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Sub_Sitauke.TabIndex = 3
        Me.CheckBox_Sub_Sitauke.Text = "下請"
        Me.CheckBox_Sub_Sitauke.UseVisualStyleBackColor = True
        '
        'CheckBox_Sub_Syain
        '
        Me.CheckBox_Sub_Syain.AutoSize = True
        Me.CheckBox_Sub_Syain.Checked = True
        Me.CheckBox_Sub_Syain.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Sub_Syain.Location = New System.Drawing.Point(82, 3)
        Me.CheckBox_Sub_Syain.Name = "CheckBox_Sub_Syain"
        Me.CheckBox_Sub_Syain.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Sub_Syain.TabIndex = 2
        Me.CheckBox_Sub_Syain.Text = "社員"
        Me.CheckBox_Sub_Syain.UseVisualStyleBackColor = True
        '
        'CheckBox_Sub_Buai
        '
        Me.CheckBox_Sub_Buai.AutoSize = True
        Me.CheckBox_Sub_Buai.Checked = True
        Me.CheckBox_Sub_Buai.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Sub_Buai.Location = New System.Drawing.Point(368, 3)
        Me.CheckBox_Sub_Buai.Name = "CheckBox_Sub_Buai"
        Me.CheckBox_Sub_Buai.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_Sub_Buai.TabIndex = 6
        Me.CheckBox_Sub_Buai.Text = "出来高"
        Me.CheckBox_Sub_Buai.UseVisualStyleBackColor = True
        '
        'CheckBox_Sub_Car
        '
        Me.CheckBox_Sub_Car.AutoSize = True
        Me.CheckBox_Sub_Car.Checked = True
        Me.CheckBox_Sub_Car.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Sub_Car.Location = New System.Drawing.Point(13, 3)
        Me.CheckBox_Sub_Car.Name = "CheckBox_Sub_Car"
        Me.CheckBox_Sub_Car.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Sub_Car.TabIndex = 1
        Me.CheckBox_Sub_Car.Text = "車両"
        Me.CheckBox_Sub_Car.UseVisualStyleBackColor = True
        '
        'CheckBox_Sub_Other
        '
        Me.CheckBox_Sub_Other.AutoSize = True
        Me.CheckBox_Sub_Other.Checked = True
        Me.CheckBox_Sub_Other.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Sub_Other.Location = New System.Drawing.Point(289, 3)
        Me.CheckBox_Sub_Other.Name = "CheckBox_Sub_Other"
        Me.CheckBox_Sub_Other.Size = New System.Drawing.Size(55, 16)
        Me.CheckBox_Sub_Other.TabIndex = 5
        Me.CheckBox_Sub_Other.Text = "その他"
        Me.CheckBox_Sub_Other.UseVisualStyleBackColor = True
        '
        'CheckBox_Sub_Bihin
        '
        Me.CheckBox_Sub_Bihin.AutoSize = True
        Me.CheckBox_Sub_Bihin.Checked = True
        Me.CheckBox_Sub_Bihin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Sub_Bihin.Location = New System.Drawing.Point(217, 3)
        Me.CheckBox_Sub_Bihin.Name = "CheckBox_Sub_Bihin"
        Me.CheckBox_Sub_Bihin.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Sub_Bihin.TabIndex = 4
        Me.CheckBox_Sub_Bihin.Text = "備品"
        Me.CheckBox_Sub_Bihin.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView_Seikyu)
        Me.TabPage2.Controls.Add(Me.Panel10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(494, 255)
        Me.TabPage2.TabIndex = 8
        Me.TabPage2.Text = "請求情報"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView_Seikyu
        '
        Me.DataGridView_Seikyu.AllowUserToAddRows = False
        Me.DataGridView_Seikyu.AllowUserToDeleteRows = False
        Me.DataGridView_Seikyu.AutoGenerateColumns = False
        Me.DataGridView_Seikyu.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Seikyu.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Seikyu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Seikyu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SE_TORIHIKI_NAME, Me.SE_GENBA_NAME, Me.SE_SET_DAY, Me.SE_DAY_CLASS, Me.SE_TIME_START, Me.SE_TIME_END, Me.SE_BUNRUI, Me.SE_HIN_NAME, Me.SE_SAGYO, Me.SAGYO2, Me.SE_TANKA, Me.SE_KOSU, Me.SE_GOUKEI, Me.SE_ENTRY_DAY, Me.SE_ID, Me.SE_MAIN_KEY, Me.SE_RENBAN, Me.SE_NITEI_CODE, Me.SE_TORIHIKI_CODE, Me.SE_GENBA_CODE, Me.SE_MOTO_CODE})
        Me.DataGridView_Seikyu.DataSource = Me.BindingSource_SEIKYU
        Me.DataGridView_Seikyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Seikyu.Location = New System.Drawing.Point(0, 95)
        Me.DataGridView_Seikyu.Name = "DataGridView_Seikyu"
        Me.DataGridView_Seikyu.ReadOnly = True
        Me.DataGridView_Seikyu.RowHeadersVisible = False
        Me.DataGridView_Seikyu.RowHeadersWidth = 15
        Me.DataGridView_Seikyu.RowTemplate.Height = 21
        Me.DataGridView_Seikyu.Size = New System.Drawing.Size(494, 160)
        Me.DataGridView_Seikyu.TabIndex = 2
        '
        'SE_TORIHIKI_NAME
        '
        Me.SE_TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.SE_TORIHIKI_NAME.HeaderText = "会社"
        Me.SE_TORIHIKI_NAME.Name = "SE_TORIHIKI_NAME"
        Me.SE_TORIHIKI_NAME.ReadOnly = True
        Me.SE_TORIHIKI_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SE_TORIHIKI_NAME.Visible = False
        Me.SE_TORIHIKI_NAME.Width = 35
        '
        'SE_GENBA_NAME
        '
        Me.SE_GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.SE_GENBA_NAME.HeaderText = "現場"
        Me.SE_GENBA_NAME.Name = "SE_GENBA_NAME"
        Me.SE_GENBA_NAME.ReadOnly = True
        Me.SE_GENBA_NAME.Width = 54
        '
        'SE_SET_DAY
        '
        Me.SE_SET_DAY.DataPropertyName = "SET_DAY"
        Me.SE_SET_DAY.HeaderText = "日付"
        Me.SE_SET_DAY.Name = "SE_SET_DAY"
        Me.SE_SET_DAY.ReadOnly = True
        Me.SE_SET_DAY.Width = 54
        '
        'SE_DAY_CLASS
        '
        Me.SE_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.SE_DAY_CLASS.HeaderText = "日区分"
        Me.SE_DAY_CLASS.Name = "SE_DAY_CLASS"
        Me.SE_DAY_CLASS.ReadOnly = True
        Me.SE_DAY_CLASS.Width = 66
        '
        'SE_TIME_START
        '
        Me.SE_TIME_START.DataPropertyName = "TIME_START"
        Me.SE_TIME_START.HeaderText = "開始"
        Me.SE_TIME_START.Name = "SE_TIME_START"
        Me.SE_TIME_START.ReadOnly = True
        Me.SE_TIME_START.Width = 54
        '
        'SE_TIME_END
        '
        Me.SE_TIME_END.DataPropertyName = "TIME_END"
        Me.SE_TIME_END.HeaderText = "終了"
        Me.SE_TIME_END.Name = "SE_TIME_END"
        Me.SE_TIME_END.ReadOnly = True
        Me.SE_TIME_END.Width = 54
        '
        'SE_BUNRUI
        '
        Me.SE_BUNRUI.DataPropertyName = "BUNRUI"
        Me.SE_BUNRUI.HeaderText = "分類"
        Me.SE_BUNRUI.Name = "SE_BUNRUI"
        Me.SE_BUNRUI.ReadOnly = True
        Me.SE_BUNRUI.Width = 54
        '
        'SE_HIN_NAME
        '
        Me.SE_HIN_NAME.DataPropertyName = "HIN_NAME"
        Me.SE_HIN_NAME.HeaderText = "品名"
        Me.SE_HIN_NAME.Name = "SE_HIN_NAME"
        Me.SE_HIN_NAME.ReadOnly = True
        Me.SE_HIN_NAME.Width = 54
        '
        'SE_SAGYO
        '
        Me.SE_SAGYO.DataPropertyName = "SAGYO"
        Me.SE_SAGYO.HeaderText = "作業"
        Me.SE_SAGYO.Name = "SE_SAGYO"
        Me.SE_SAGYO.ReadOnly = True
        Me.SE_SAGYO.Width = 54
        '
        'SAGYO2
        '
        Me.SAGYO2.DataPropertyName = "SAGYO2"
        Me.SAGYO2.HeaderText = "作業2"
        Me.SAGYO2.Name = "SAGYO2"
        Me.SAGYO2.ReadOnly = True
        Me.SAGYO2.Width = 60
        '
        'SE_TANKA
        '
        Me.SE_TANKA.DataPropertyName = "TANKA"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SE_TANKA.DefaultCellStyle = DataGridViewCellStyle1
        Me.SE_TANKA.HeaderText = "単価"
        Me.SE_TANKA.Name = "SE_TANKA"
        Me.SE_TANKA.ReadOnly = True
        Me.SE_TANKA.Width = 54
        '
        'SE_KOSU
        '
        Me.SE_KOSU.DataPropertyName = "KOSU"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SE_KOSU.DefaultCellStyle = DataGridViewCellStyle2
        Me.SE_KOSU.HeaderText = "個数"
        Me.SE_KOSU.Name = "SE_KOSU"
        Me.SE_KOSU.ReadOnly = True
        Me.SE_KOSU.Width = 54
        '
        'SE_GOUKEI
        '
        Me.SE_GOUKEI.DataPropertyName = "GOUKEI"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SE_GOUKEI.DefaultCellStyle = DataGridViewCellStyle3
        Me.SE_GOUKEI.HeaderText = "合計"
        Me.SE_GOUKEI.Name = "SE_GOUKEI"
        Me.SE_GOUKEI.ReadOnly = True
        Me.SE_GOUKEI.Width = 54
        '
        'SE_ENTRY_DAY
        '
        Me.SE_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.SE_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.SE_ENTRY_DAY.Name = "SE_ENTRY_DAY"
        Me.SE_ENTRY_DAY.ReadOnly = True
        Me.SE_ENTRY_DAY.Visible = False
        Me.SE_ENTRY_DAY.Width = 94
        '
        'SE_ID
        '
        Me.SE_ID.DataPropertyName = "ID"
        Me.SE_ID.HeaderText = "ID"
        Me.SE_ID.Name = "SE_ID"
        Me.SE_ID.ReadOnly = True
        Me.SE_ID.Visible = False
        Me.SE_ID.Width = 41
        '
        'SE_MAIN_KEY
        '
        Me.SE_MAIN_KEY.DataPropertyName = "MAIN_KEY"
        Me.SE_MAIN_KEY.HeaderText = "MAIN_KEY"
        Me.SE_MAIN_KEY.Name = "SE_MAIN_KEY"
        Me.SE_MAIN_KEY.ReadOnly = True
        Me.SE_MAIN_KEY.Visible = False
        Me.SE_MAIN_KEY.Width = 83
        '
        'SE_RENBAN
        '
        Me.SE_RENBAN.DataPropertyName = "RENBAN"
        Me.SE_RENBAN.HeaderText = "RENBAN"
        Me.SE_RENBAN.Name = "SE_RENBAN"
        Me.SE_RENBAN.ReadOnly = True
        Me.SE_RENBAN.Width = 77
        '
        'SE_NITEI_CODE
        '
        Me.SE_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.SE_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.SE_NITEI_CODE.Name = "SE_NITEI_CODE"
        Me.SE_NITEI_CODE.ReadOnly = True
        Me.SE_NITEI_CODE.Width = 93
        '
        'SE_TORIHIKI_CODE
        '
        Me.SE_TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.SE_TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.SE_TORIHIKI_CODE.Name = "SE_TORIHIKI_CODE"
        Me.SE_TORIHIKI_CODE.ReadOnly = True
        Me.SE_TORIHIKI_CODE.Width = 112
        '
        'SE_GENBA_CODE
        '
        Me.SE_GENBA_CODE.DataPropertyName = "GENBA_CODE"
        Me.SE_GENBA_CODE.HeaderText = "GENBA_CODE"
        Me.SE_GENBA_CODE.Name = "SE_GENBA_CODE"
        Me.SE_GENBA_CODE.ReadOnly = True
        Me.SE_GENBA_CODE.Width = 104
        '
        'SE_MOTO_CODE
        '
        Me.SE_MOTO_CODE.DataPropertyName = "MOTO_CODE"
        Me.SE_MOTO_CODE.HeaderText = "MOTO_CODE"
        Me.SE_MOTO_CODE.Name = "SE_MOTO_CODE"
        Me.SE_MOTO_CODE.ReadOnly = True
        Me.SE_MOTO_CODE.Width = 97
        '
        'BindingSource_SEIKYU
        '
        Me.BindingSource_SEIKYU.DataMember = "N_SEIKYU"
        Me.BindingSource_SEIKYU.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SEIKYU.Sort = "MAIN_KEY ASC, RENBAN ASC"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel10.Controls.Add(Me.RichTextBox_Seikyu_Komento)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(494, 95)
        Me.Panel10.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(201, 12)
        Me.Label7.TabIndex = 151
        Me.Label7.Text = "終了情報（請求書に記載する追加情報）"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RichTextBox_Seikyu_Komento
        '
        Me.RichTextBox_Seikyu_Komento.BackColor = System.Drawing.Color.White
        Me.RichTextBox_Seikyu_Komento.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RichTextBox_Seikyu_Komento.Location = New System.Drawing.Point(0, 20)
        Me.RichTextBox_Seikyu_Komento.Name = "RichTextBox_Seikyu_Komento"
        Me.RichTextBox_Seikyu_Komento.Size = New System.Drawing.Size(494, 75)
        Me.RichTextBox_Seikyu_Komento.TabIndex = 1
        Me.RichTextBox_Seikyu_Komento.Text = ""
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView_Syain_List)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(494, 255)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "社員"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView_Syain_List
        '
        Me.DataGridView_Syain_List.AllowUserToAddRows = False
        Me.DataGridView_Syain_List.AutoGenerateColumns = False
        Me.DataGridView_Syain_List.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Syain_List.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Syain_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SETDAYDataGridViewTextBoxColumn, Me.SYDAYCLASSDataGridViewTextBoxColumn, Me.SYAINCODEDataGridViewTextBoxColumn, Me.SYAINNAMEDataGridViewTextBoxColumn1, Me.SYAINFURIDataGridViewTextBoxColumn, Me.NSY_YOTEI_FLG1, Me.TORIHIKI_NAME, Me.GENBA_NAME, Me.NTIMESTARTDataGridViewTextBoxColumn1, Me.NTIMEENDDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.SL_SA_SAGYO_NAME2, Me.NITEI_CODE, Me.NTORIHIKICODEDataGridViewTextBoxColumn1, Me.NGENBACODEDataGridViewTextBoxColumn1, Me.ENTRYDAYDataGridViewTextBoxColumn3, Me.SYDAYBIKOUDataGridViewTextBoxColumn, Me.L_SYAIN_END_FLG, Me.SL_END_STATE, Me.JITUTIMESTARTDataGridViewTextBoxColumn, Me.JITUTIMEENDDataGridViewTextBoxColumn, Me.CHIKOKUTIMEDataGridViewTextBoxColumn, Me.ZANGYOTIMEDataGridViewTextBoxColumn, Me.L_SYAIN_SHIME_FLG, Me.SYOTEICODEDataGridViewTextBoxColumn, Me.HISTORYFLGDataGridViewTextBoxColumn2, Me.DIVISIONFLGDataGridViewTextBoxColumn2})
        Me.DataGridView_Syain_List.DataSource = Me.BindingSource_S_Yotei_List
        Me.DataGridView_Syain_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Syain_List.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Syain_List.MultiSelect = False
        Me.DataGridView_Syain_List.Name = "DataGridView_Syain_List"
        Me.DataGridView_Syain_List.ReadOnly = True
        Me.DataGridView_Syain_List.RowHeadersWidth = 20
        Me.DataGridView_Syain_List.RowTemplate.Height = 21
        Me.DataGridView_Syain_List.Size = New System.Drawing.Size(494, 255)
        Me.DataGridView_Syain_List.TabIndex = 1
        '
        'SETDAYDataGridViewTextBoxColumn
        '
        Me.SETDAYDataGridViewTextBoxColumn.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn.HeaderText = "日付"
        Me.SETDAYDataGridViewTextBoxColumn.Name = "SETDAYDataGridViewTextBoxColumn"
        Me.SETDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.SETDAYDataGridViewTextBoxColumn.Width = 54
        '
        'SYDAYCLASSDataGridViewTextBoxColumn
        '
        Me.SYDAYCLASSDataGridViewTextBoxColumn.DataPropertyName = "SY_DAY_CLASS"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.HeaderText = "日区分"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.Name = "SYDAYCLASSDataGridViewTextBoxColumn"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYDAYCLASSDataGridViewTextBoxColumn.Width = 66
        '
        'SYAINCODEDataGridViewTextBoxColumn
        '
        Me.SYAINCODEDataGridViewTextBoxColumn.DataPropertyName = "SYAIN_CODE"
        Me.SYAINCODEDataGridViewTextBoxColumn.HeaderText = "社員コード"
        Me.SYAINCODEDataGridViewTextBoxColumn.Name = "SYAINCODEDataGridViewTextBoxColumn"
        Me.SYAINCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYAINCODEDataGridViewTextBoxColumn.Visible = False
        Me.SYAINCODEDataGridViewTextBoxColumn.Width = 81
        '
        'SYAINNAMEDataGridViewTextBoxColumn1
        '
        Me.SYAINNAMEDataGridViewTextBoxColumn1.DataPropertyName = "SYAIN_NAME"
        Me.SYAINNAMEDataGridViewTextBoxColumn1.HeaderText = "名前"
        Me.SYAINNAMEDataGridViewTextBoxColumn1.Name = "SYAINNAMEDataGridViewTextBoxColumn1"
        Me.SYAINNAMEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYAINNAMEDataGridViewTextBoxColumn1.Width = 54
        '
        'SYAINFURIDataGridViewTextBoxColumn
        '
        Me.SYAINFURIDataGridViewTextBoxColumn.DataPropertyName = "SYAIN_FURI"
        Me.SYAINFURIDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.SYAINFURIDataGridViewTextBoxColumn.Name = "SYAINFURIDataGridViewTextBoxColumn"
        Me.SYAINFURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYAINFURIDataGridViewTextBoxColumn.Visible = False
        Me.SYAINFURIDataGridViewTextBoxColumn.Width = 65
        '
        'NSY_YOTEI_FLG1
        '
        Me.NSY_YOTEI_FLG1.DataPropertyName = "SY_YOTEI_FLG1"
        Me.NSY_YOTEI_FLG1.HeaderText = "可否"
        Me.NSY_YOTEI_FLG1.Name = "NSY_YOTEI_FLG1"
        Me.NSY_YOTEI_FLG1.ReadOnly = True
        Me.NSY_YOTEI_FLG1.Width = 35
        '
        'TORIHIKI_NAME
        '
        Me.TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKI_NAME.HeaderText = "会社"
        Me.TORIHIKI_NAME.Name = "TORIHIKI_NAME"
        Me.TORIHIKI_NAME.ReadOnly = True
        Me.TORIHIKI_NAME.Width = 54
        '
        'GENBA_NAME
        '
        Me.GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.GENBA_NAME.HeaderText = "現場"
        Me.GENBA_NAME.Name = "GENBA_NAME"
        Me.GENBA_NAME.ReadOnly = True
        Me.GENBA_NAME.Width = 54
        '
        'NTIMESTARTDataGridViewTextBoxColumn1
        '
        Me.NTIMESTARTDataGridViewTextBoxColumn1.DataPropertyName = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn1.HeaderText = "開始予定"
        Me.NTIMESTARTDataGridViewTextBoxColumn1.Name = "NTIMESTARTDataGridViewTextBoxColumn1"
        Me.NTIMESTARTDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NTIMESTARTDataGridViewTextBoxColumn1.Width = 78
        '
        'NTIMEENDDataGridViewTextBoxColumn1
        '
        Me.NTIMEENDDataGridViewTextBoxColumn1.DataPropertyName = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn1.HeaderText = "終了予定"
        Me.NTIMEENDDataGridViewTextBoxColumn1.Name = "NTIMEENDDataGridViewTextBoxColumn1"
        Me.NTIMEENDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NTIMEENDDataGridViewTextBoxColumn1.Width = 78
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SA_SYOHIN_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "商品"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 54
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SA_SAGYO_NAME"
        Me.DataGridViewTextBoxColumn6.HeaderText = "作業"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 54
        '
        'SL_SA_SAGYO_NAME2
        '
        Me.SL_SA_SAGYO_NAME2.DataPropertyName = "SA_SAGYO_NAME2"
        Me.SL_SA_SAGYO_NAME2.HeaderText = "作業2"
        Me.SL_SA_SAGYO_NAME2.Name = "SL_SA_SAGYO_NAME2"
        Me.SL_SA_SAGYO_NAME2.ReadOnly = True
        Me.SL_SA_SAGYO_NAME2.Width = 60
        '
        'NITEI_CODE
        '
        Me.NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NITEI_CODE.HeaderText = "日程コード"
        Me.NITEI_CODE.Name = "NITEI_CODE"

    End Sub

End Class
