Partial Class Form_Genba_Mst
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Tab_Tan_Bihin
        '
        Me.Tab_Tan_Bihin.Size = New System.Drawing.Size(666, 3)
        Me.Tab_Tan_Bihin.TabIndex = 3
        Me.Tab_Tan_Bihin.Text = "備品"
        Me.Tab_Tan_Bihin.UseVisualStyleBackColor = True
        '
        'Tab_Tan_Skill
        '
        Me.Tab_Tan_Skill.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_Skill.Name = "Tab_Tan_Skill"
        Me.Tab_Tan_Skill.Size = New System.Drawing.Size(666, 3)
        Me.Tab_Tan_Skill.TabIndex = 4
        Me.Tab_Tan_Skill.Text = "スキル"
        Me.Tab_Tan_Skill.UseVisualStyleBackColor = True
        '
        'Tab_Tan_BU
        '
        Me.Tab_Tan_BU.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_BU.Name = "Tab_Tan_BU"
        Me.Tab_Tan_BU.Size = New System.Drawing.Size(666, 3)
        Me.Tab_Tan_BU.TabIndex = 5
        Me.Tab_Tan_BU.Text = "出来高"
        Me.Tab_Tan_BU.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.DataGridView_NITEI_VIEW)
        Me.TabPage16.Controls.Add(Me.Panel1)
        Me.TabPage16.Controls.Add(Me.Panel3)
        Me.TabPage16.Location = New System.Drawing.Point(4, 21)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(674, 333)
        Me.TabPage16.TabIndex = 4
        Me.TabPage16.Text = "日程一覧"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'DataGridView_NITEI_VIEW
        '
        Me.DataGridView_NITEI_VIEW.AllowUserToAddRows = False
        Me.DataGridView_NITEI_VIEW.AllowUserToDeleteRows = False
        Me.DataGridView_NITEI_VIEW.AllowUserToOrderColumns = True
        Me.DataGridView_NITEI_VIEW.AutoGenerateColumns = False
        Me.DataGridView_NITEI_VIEW.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_NITEI_VIEW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_NITEI_VIEW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.NV_SET_DAY, Me.NV_DAY_CLASS, Me.NV_TIME_START, Me.NV_TIME_END, Me.NV_GENBA_JYUSYO, Me.NV_SYUGOU_JYUSYO, Me.NGTANTOUNAME2DataGridViewTextBoxColumn1, Me.NGTANTOUNAME3DataGridViewTextBoxColumn1, Me.NYOTEININZUCntDataGridViewTextBoxColumn1, Me.NYOTEICARCntDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.NGTANTOUNAME1DataGridViewTextBoxColumn1, Me.NGENBABIKOUDataGridViewTextBoxColumn1, Me.NV_GENBA_END_FLG, Me.N_END_STATE, Me.NV_TORIHIKI_END_FLG, Me.TORIHIKI_SEIKYU_FLG, Me.NV_SYAIN_END_FLG, Me.SEIKYUKOMENTODataGridViewTextBoxColumn, Me.SEIKYU_KINGAKU, Me.SIHARAI_KINGAKU, Me.NV_NITEI_CODE, Me.NV_TORIHIKI_CODE, Me.NV_GENBA_CODE, Me.NV_HISTORY_FLG, Me.NV_DIVISION_FLG, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DataGridView_NITEI_VIEW.DataSource = Me.BindingSource_NITEI_MST
        Me.DataGridView_NITEI_VIEW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_NITEI_VIEW.Location = New System.Drawing.Point(0, 155)
        Me.DataGridView_NITEI_VIEW.MultiSelect = False
        Me.DataGridView_NITEI_VIEW.Name = "DataGridView_NITEI_VIEW"
        Me.DataGridView_NITEI_VIEW.ReadOnly = True
        Me.DataGridView_NITEI_VIEW.RowHeadersWidth = 15
        Me.DataGridView_NITEI_VIEW.RowTemplate.Height = 21
        Me.DataGridView_NITEI_VIEW.Size = New System.Drawing.Size(674, 151)
        Me.DataGridView_NITEI_VIEW.TabIndex = 2
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 22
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
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "TORIHIKI_NAME"
        Me.DataGridViewTextBoxColumn7.HeaderText = "会社"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 54
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "GENBA_NAME"
        Me.DataGridViewTextBoxColumn8.HeaderText = "現場"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 54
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
        'NV_NITEI_CODE
        '
        Me.NV_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NV_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.NV_NITEI_CODE.Name = "NV_NITEI_CODE"
        Me.NV_NITEI_CODE.ReadOnly = True
        Me.NV_NITEI_CODE.Visible = False
        Me.NV_NITEI_CODE.Width = 93
        '
        'NV_TORIHIKI_CODE
        '
        Me.NV_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NV_TORIHIKI_CODE.HeaderText = "N_TORIHIKI_CODE"
        Me.NV_TORIHIKI_CODE.Name = "NV_TORIHIKI_CODE"
        Me.NV_TORIHIKI_CODE.ReadOnly = True
        Me.NV_TORIHIKI_CODE.Width = 124
        '
        'NV_GENBA_CODE
        '
        Me.NV_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.NV_GENBA_CODE.HeaderText = "N_GENBA_CODE"
        Me.NV_GENBA_CODE.Name = "NV_GENBA_CODE"
        Me.NV_GENBA_CODE.ReadOnly = True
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
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 94
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn6.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 104
        '
        'BindingSource_NITEI_MST
        '
        Me.BindingSource_NITEI_MST.DataMember = "NITEI_MST"
        Me.BindingSource_NITEI_MST.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_NITEI_MST.Sort = "N_SET_DAY ASC, N_TIME_START ASC, ID ASC"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_KEI)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_KAI)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TextBox_K_CNT)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.TextBox_YO_Start)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_URI)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.TextBox_YO_End)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 306)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(674, 27)
        Me.Panel1.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 231
        Me.Label35.Text = "期間"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_JITU_KEI
        '
        Me.TextBox_JITU_KEI.BackColor = System.Drawing.Color.White
        Me.TextBox_JITU_KEI.Enabled = False
        Me.TextBox_JITU_KEI.Location = New System.Drawing.Point(588, 3)
        Me.TextBox_JITU_KEI.Name = "TextBox_JITU_KEI"
        Me.TextBox_JITU_KEI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_KEI.TabIndex = 229
        Me.TextBox_JITU_KEI.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(550, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 13)
        Me.Label41.TabIndex = 230
        Me.Label41.Text = "利潤"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_JITU_KAI
        '
        Me.TextBox_JITU_KAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_JITU_KAI.Enabled = False
        Me.TextBox_JITU_KAI.Location = New System.Drawing.Point(466, 3)
        Me.TextBox_JITU_KAI.Name = "TextBox_JITU_KAI"
        Me.TextBox_JITU_KAI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_KAI.TabIndex = 227
        Me.TextBox_JITU_KAI.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(417, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 13)
        Me.Label39.TabIndex = 228
        Me.Label39.Text = "買合計"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(213, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 226
        Me.Label18.Text = "件数"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_CNT
        '
        Me.TextBox_K_CNT.BackColor = System.Drawing.Color.White
        Me.TextBox_K_CNT.Enabled = False
        Me.TextBox_K_CNT.Location = New System.Drawing.Point(244, 2)
        Me.TextBox_K_CNT.Name = "TextBox_K_CNT"
        Me.TextBox_K_CNT.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_K_CNT.TabIndex = 225
        Me.TextBox_K_CNT.TabStop = False
        Me.TextBox_K_CNT.Text = "999"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(105, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 222
        Me.Label38.Text = "～"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_YO_Start
        '
        Me.TextBox_YO_Start.BackColor = System.Drawing.Color.White
        Me.TextBox_YO_Start.Enabled = False
        Me.TextBox_YO_Start.Location = New System.Drawing.Point(40, 2)
        Me.TextBox_YO_Start.Name = "TextBox_YO_Start"
        Me.TextBox_YO_Start.Size = New System.Drawing.Size(65, 19)
        Me.TextBox_YO_Start.TabIndex = 0
        Me.TextBox_YO_Start.TabStop = False
        Me.TextBox_YO_Start.Text = "2008/10/21"
        '
        'TextBox_JITU_URI
        '
        Me.TextBox_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_JITU_URI.Enabled = False
        Me.TextBox_JITU_URI.Location = New System.Drawing.Point(332, 3)
        Me.TextBox_JITU_URI.Name = "TextBox_JITU_URI"
        Me.TextBox_JITU_URI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_URI.TabIndex = 218
        Me.TextBox_JITU_URI.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(284, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 13)
        Me.Label20.TabIndex = 219
        Me.Label20.Text = "売合計"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_YO_End
        '
        Me.TextBox_YO_End.BackColor = System.Drawing.Color.White
        Me.TextBox_YO_End.Enabled = False
        Me.TextBox_YO_End.Location = New System.Drawing.Point(122, 2)
        Me.TextBox_YO_End.Name = "TextBox_YO_End"
        Me.TextBox_YO_End.Size = New System.Drawing.Size(66, 19)
        Me.TextBox_YO_End.TabIndex = 220
        Me.TextBox_YO_End.TabStop = False
        Me.TextBox_YO_End.Text = "2008/10/28"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.GroupBox7)
        Me.Panel3.Controls.Add(Me.GroupBox6)
        Me.Panel3.Controls.Add(Me.Button_Y_Day_Set)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(674, 155)
        Me.Panel3.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Sime)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Genba)
        Me.GroupBox7.Controls.Add(Me.ComboBox_Y_Day_Kubun)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Location = New System.Drawing.Point(379, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(197, 92)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "絞込"
        '
        'CheckBox_Y_Sime
        '
        Me.CheckBox_Y_Sime.AutoSize = True
        Me.CheckBox_Y_Sime.Location = New System.Drawing.Point(100, 44)
        Me.CheckBox_Y_Sime.Name = "CheckBox_Y_Sime"
        Me.CheckBox_Y_Sime.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Y_Sime.TabIndex = 3
        Me.CheckBox_Y_Sime.Text = "〆未終了"
        Me.CheckBox_Y_Sime.UseVisualStyleBackColor = True
        '
        'CheckBox_Y_Genba
        '
        Me.CheckBox_Y_Genba.AutoSize = True
        Me.CheckBox_Y_Genba.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox_Y_Genba.Name = "CheckBox_Y_Genba"
        Me.CheckBox_Y_Genba.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_Y_Genba.TabIndex = 2
        Me.CheckBox_Y_Genba.Text = "現場未終了"
        Me.CheckBox_Y_Genba.UseVisualStyleBackColor = True
        '
        'ComboBox_Y_Day_Kubun
        '
        Me.ComboBox_Y_Day_Kubun.FormattingEnabled = True
        Me.ComboBox_Y_Day_Kubun.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Y_Day_Kubun.Location = New System.Drawing.Point(55, 18)
        Me.ComboBox_Y_Day_Kubun.Name = "ComboBox_Y_Day_Kubun"
        Me.ComboBox_Y_Day_Kubun.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_Y_Day_Kubun.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(8, 22)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 12)
        Me.Label55.TabIndex = 227
        Me.Label55.Text = "日区分"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA3)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_N3)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_S3)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA2)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_G3)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_N2)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA1)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_S2)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_Tuki)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_G2)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_KIKAN)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_N1)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker_K_ED)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_S1)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_G1)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker_K_ST)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Y_Simebi)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Y_Month)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(365, 146)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "期間設定"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(286, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 12)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "入金日"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(199, 21)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 12)
        Me.Label57.TabIndex = 239
        Me.Label57.Text = "～"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(212, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "請求日"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(140, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 12)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "業務〆"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_SEL_SYA3
        '
        Me.RadioButton_SEL_SYA3.AutoSize = True
        Me.RadioButton_SEL_SYA3.Location = New System.Drawing.Point(80, 100)
        Me.RadioButton_SEL_SYA3.Name = "RadioButton_SEL_SYA3"
        Me.RadioButton_SEL_SYA3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA3.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA3.TabIndex = 3
        Me.RadioButton_SEL_SYA3.Text = "社〆3"
        Me.RadioButton_SEL_SYA3.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_N3
        '
        Me.ComboBox_Sime_N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Nyukin_3", True))
        Me.ComboBox_Sime_N3.FormattingEnabled = True
        Me.ComboBox_Sime_N3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_N3.Location = New System.Drawing.Point(288, 99)
        Me.ComboBox_Sime_N3.MaxLength = 4
        Me.ComboBox_Sime_N3.Name = "ComboBox_Sime_N3"
        Me.ComboBox_Sime_N3.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_N3.TabIndex = 16
        '
        'ComboBox_Sime_S3
        '
        Me.ComboBox_Sime_S3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Seikyu_3", True))
        Me.ComboBox_Sime_S3.FormattingEnabled = True
        Me.ComboBox_Sime_S3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_S3.Location = New System.Drawing.Point(214, 99)
        Me.ComboBox_Sime_S3.MaxLength = 4
        Me.ComboBox_Sime_S3.Name = "ComboBox_Sime_S3"
        Me.ComboBox_Sime_S3.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_S3.TabIndex = 15
        '
        'RadioButton_SEL_SYA2
        '
        Me.RadioButton_SEL_SYA2.AutoSize = True
        Me.RadioButton_SEL_SYA2.Location = New System.Drawing.Point(80, 78)
        Me.RadioButton_SEL_SYA2.Name = "RadioButton_SEL_SYA2"
        Me.RadioButton_SEL_SYA2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA2.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA2.TabIndex = 3
        Me.RadioButton_SEL_SYA2.Text = "社〆2"
        Me.RadioButton_SEL_SYA2.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_G3
        '
        Me.ComboBox_Sime_G3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Gyoumu_3", True))
        Me.ComboBox_Sime_G3.FormattingEnabled = True
        Me.ComboBox_Sime_G3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_G3.Location = New System.Drawing.Point(140, 99)
        Me.ComboBox_Sime_G3.MaxLength = 4
        Me.ComboBox_Sime_G3.Name = "ComboBox_Sime_G3"
        Me.ComboBox_Sime_G3.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_G3.TabIndex = 14
        '
        'ComboBox_Sime_N2
        '
        Me.ComboBox_Sime_N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Nyukin_2", True))
        Me.ComboBox_Sime_N2.FormattingEnabled = True
        Me.ComboBox_Sime_N2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_N2.Location = New System.Drawing.Point(288, 77)
        Me.ComboBox_Sime_N2.MaxLength = 4
        Me.ComboBox_Sime_N2.Name = "ComboBox_Sime_N2"
        Me.ComboBox_Sime_N2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_N2.TabIndex = 13
        '
        'RadioButton_SEL_SYA1
        '
        Me.RadioButton_SEL_SYA1.AutoSize = True
        Me.RadioButton_SEL_SYA1.Location = New System.Drawing.Point(80, 55)
        Me.RadioButton_SEL_SYA1.Name = "RadioButton_SEL_SYA1"
        Me.RadioButton_SEL_SYA1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA1.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA1.TabIndex = 2
        Me.RadioButton_SEL_SYA1.Text = "社〆1"
        Me.RadioButton_SEL_SYA1.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_S2
        '
        Me.ComboBox_Sime_S2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Seikyu_2", True))
        Me.ComboBox_Sime_S2.FormattingEnabled = True
        Me.ComboBox_Sime_S2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_S2.Location = New System.Drawing.Point(214, 77)
        Me.ComboBox_Sime_S2.MaxLength = 4
        Me.ComboBox_Sime_S2.Name = "ComboBox_Sime_S2"
        Me.ComboBox_Sime_S2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_S2.TabIndex = 12
        '
        'RadioButton_SEL_Tuki
        '
        Me.RadioButton_SEL_Tuki.AutoSize = True
        Me.RadioButton_SEL_Tuki.Checked = True
        Me.RadioButton_SEL_Tuki.Location = New System.Drawing.Point(86, 122)
        Me.RadioButton_SEL_Tuki.Name = "RadioButton_SEL_Tuki"
        Me.RadioButton_SEL_Tuki.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_Tuki.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_SEL_Tuki.TabIndex = 4
        Me.RadioButton_SEL_Tuki.TabStop = True
        Me.RadioButton_SEL_Tuki.Text = "月〆"
        Me.RadioButton_SEL_Tuki.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_G2
        '
        Me.ComboBox_Sime_G2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Gyoumu_2", True))
        Me.ComboBox_Sime_G2.FormattingEnabled = True
        Me.ComboBox_Sime_G2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_G2.Location = New System.Drawing.Point(140, 77)
        Me.ComboBox_Sime_G2.MaxLength = 4
        Me.ComboBox_Sime_G2.Name = "ComboBox_Sime_G2"
        Me.ComboBox_Sime_G2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_G2.TabIndex = 11
        '
        'RadioButton_SEL_KIKAN
        '
        Me.RadioButton_SEL_KIKAN.AutoSize = True
        Me.RadioButton_SEL_KIKAN.Location = New System.Drawing.Point(17, 20)
        Me.RadioButton_SEL_KIKAN.Name = "RadioButton_SEL_KIKAN"
        Me.RadioButton_SEL_KIKAN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_KIKAN.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_SEL_KIKAN.TabIndex = 1
        Me.RadioButton_SEL_KIKAN.Text = "期間"
        Me.RadioButton_SEL_KIKAN.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_N1
        '
        Me.ComboBox_Sime_N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Nyukin_1", True))
        Me.ComboBox_Sime_N1.FormattingEnabled = True
        Me.ComboBox_Sime_N1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_N1.Location = New System.Drawing.Point(288, 55)
        Me.ComboBox_Sime_N1.MaxLength = 4
        Me.ComboBox_Sime_N1.Name = "ComboBox_Sime_N1"
        Me.ComboBox_Sime_N1.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_N1.TabIndex = 10
        '
        'DateTimePicker_K_ED
        '
        Me.DateTimePicker_K_ED.Location = New System.Drawing.Point(217, 18)
        Me.DateTimePicker_K_ED.Name = "DateTimePicker_K_ED"
        Me.DateTimePicker_K_ED.Size = New System.Drawing.Size(121, 19)
        Me.DateTimePicker_K_ED.TabIndex = 6
        '
        'ComboBox_Sime_S1
        '
        Me.ComboBox_Sime_S1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Seikyu_1", True))
        Me.ComboBox_Sime_S1.FormattingEnabled = True
        Me.ComboBox_Sime_S1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_S1.Location = New System.Drawing.Point(214, 55)
        Me.ComboBox_Sime_S1.MaxLength = 4
        Me.ComboBox_Sime_S1.Name = "ComboBox_Sime_S1"
        Me.ComboBox_Sime_S1.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_S1.TabIndex = 9
        '
        'ComboBox_Sime_G1
        '
        Me.ComboBox_Sime_G1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Gyoumu_1", True))
        Me.ComboBox_Sime_G1.FormattingEnabled = True
        Me.ComboBox_Sime_G1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Sime_G1.Location = New System.Drawing.Point(140, 55)
        Me.ComboBox_Sime_G1.MaxLength = 4
        Me.ComboBox_Sime_G1.Name = "ComboBox_Sime_G1"
        Me.ComboBox_Sime_G1.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_G1.TabIndex = 8
        '
        'DateTimePicker_K_ST
        '
        Me.DateTimePicker_K_ST.Location = New System.Drawing.Point(75, 18)
        Me.DateTimePicker_K_ST.Name = "DateTimePicker_K_ST"
        Me.DateTimePicker_K_ST.Size = New System.Drawing.Size(121, 19)
        Me.DateTimePicker_K_ST.TabIndex = 5
        '
        'ComboBox_Y_Simebi
        '
        Me.ComboBox_Y_Simebi.FormattingEnabled = True
        Me.ComboBox_Y_Simebi.Location = New System.Drawing.Point(140, 121)
        Me.ComboBox_Y_Simebi.Name = "ComboBox_Y_Simebi"
        Me.ComboBox_Y_Simebi.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_Y_Simebi.TabIndex = 119
        Me.ComboBox_Y_Simebi.Text = "末日"
        '
        'ComboBox_Y_Month
        '
        Me.ComboBox_Y_Month.FormattingEnabled = True
        Me.ComboBox_Y_Month.Location = New System.Drawing.Point(6, 55)
        Me.ComboBox_Y_Month.Name = "ComboBox_Y_Month"
        Me.ComboBox_Y_Month.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox_Y_Month.TabIndex = 7
        Me.ComboBox_Y_Month.Text = "2008/10"
        '
        'Button_Y_Day_Set
        '
        Me.Button_Y_Day_Set.Location = New System.Drawing.Point(379, 99)
        Me.Button_Y_Day_Set.Name = "Button_Y_Day_Set"
        Me.Button_Y_Day_Set.Size = New System.Drawing.Size(75, 23)
        Me.Button_Y_Day_Set.TabIndex = 3
        Me.Button_Y_Day_Set.Text = "設定"
        Me.Button_Y_Day_Set.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(674, 333)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "DEBAG"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RichTextBox2)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(674, 333)
        Me.Panel2.TabIndex = 0
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 28)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(674, 305)
        Me.RichTextBox2.TabIndex = 2
        Me.RichTextBox2.Text = ""
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Button_DEB_GO)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(674, 28)
        Me.Panel5.TabIndex = 1
        '
        'Button_DEB_GO
        '
        Me.Button_DEB_GO.Location = New System.Drawing.Point(1, 1)
        Me.Button_DEB_GO.Name = "Button_DEB_GO"
        Me.Button_DEB_GO.Size = New System.Drawing.Size(75, 23)
        Me.Button_DEB_GO.TabIndex = 1
        Me.Button_DEB_GO.Text = "GO"
        Me.Button_DEB_GO.UseVisualStyleBackColor = True
        '
        'DataGridView_GENBA
        '
        Me.DataGridView_GENBA.AllowUserToAddRows = False
        Me.DataGridView_GENBA.AllowUserToDeleteRows = False
        Me.DataGridView_GENBA.AutoGenerateColumns = False
        Me.DataGridView_GENBA.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_GENBA.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_GENBA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_GENBA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GENBANAMEDataGridViewTextBoxColumn, Me.GENBAFURIDataGridViewTextBoxColumn, Me.G_GENBA_STATUS, Me.GENBAKADOKUBUNDataGridViewTextBoxColumn, Me.GTIMESTARTDataGridViewTextBoxColumn, Me.GTIMEENDDataGridViewTextBoxColumn, Me.GENBAJYUSYODataGridViewTextBoxColumn, Me.SYUGOUJYUSYODataGridViewTextBoxColumn, Me.TANTOUNAME1DataGridViewTextBoxColumn, Me.TANTOUNAME2DataGridViewTextBoxColumn, Me.TANTOUNAME3DataGridViewTextBoxColumn, Me.GENBABIKOUDataGridViewTextBoxColumn, Me.G_ENTRY_DAY, Me.JIMUSYOTELDataGridViewTextBoxColumn, Me.JIMUSYOFAXDataGridViewTextBoxColumn, Me.TORIHIKICODEDataGridViewTextBoxColumn, Me.G_GENBA_CODE, Me.G_HISTORY_FLG, Me.G_DIVISION_FLG, Me.G_CHANGE_DAY, Me.TORIHIKI_CODE, Me.GENBA_CODE})
        Me.DataGridView_GENBA.DataSource = Me.BindingSource_Genba
        Me.DataGridView_GENBA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_GENBA.Location = New System.Drawing.Point(0, 77)
        Me.DataGridView_GENBA.Name = "DataGridView_GENBA"
        Me.DataGridView_GENBA.ReadOnly = True
        Me.DataGridView_GENBA.RowHeadersVisible = False
        Me.DataGridView_GENBA.RowHeadersWidth = 15
        Me.DataGridView_GENBA.RowTemplate.Height = 21
        Me.DataGridView_GENBA.Size = New System.Drawing.Size(186, 444)
        Me.DataGridView_GENBA.TabIndex = 5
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
        'TORIHIKI_CODE
        '
        Me.TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.Name = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.ReadOnly = True
        Me.TORIHIKI_CODE.Visible = False
        Me.TORIHIKI_CODE.Width = 112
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
        'Panel_Sel
        '
        Me.Panel_Sel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Sel.Controls.Add(Me.CheckBox_List_All)
        Me.Panel_Sel.Controls.Add(Me.CheckBox_Tori_Sel)
        Me.Panel_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Sel.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Sel.Name = "Panel_Sel"
        Me.Panel_Sel.Size = New System.Drawing.Size(186, 36)
        Me.Panel_Sel.TabIndex = 3
        '
        'CheckBox_List_All
        '
        Me.CheckBox_List_All.AutoSize = True
        Me.CheckBox_List_All.Location = New System.Drawing.Point(6, 18)
        Me.CheckBox_List_All.Name = "CheckBox_List_All"
        Me.CheckBox_List_All.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_List_All.TabIndex = 2
        Me.CheckBox_List_All.Text = "削除データ表示"
        Me.CheckBox_List_All.UseVisualStyleBackColor = True
        '
        'CheckBox_Tori_Sel
        '
        Me.CheckBox_Tori_Sel.AutoSize = True
        Me.CheckBox_Tori_Sel.Location = New System.Drawing.Point(6, 3)
        Me.CheckBox_Tori_Sel.Name = "CheckBox_Tori_Sel"
        Me.CheckBox_Tori_Sel.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_Tori_Sel.TabIndex = 1
        Me.CheckBox_Tori_Sel.Text = "会社別"
        Me.CheckBox_Tori_Sel.UseVisualStyleBackColor = True
        '
        'TextBox_Genba_Code
        '
        Me.TextBox_Genba_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Genba_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_CODE", True))
        Me.TextBox_Genba_Code.Enabled = False
        Me.TextBox_Genba_Code.Location = New System.Drawing.Point(816, 3)
        Me.TextBox_Genba_Code.Name = "TextBox_Genba_Code"
        Me.TextBox_Genba_Code.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_Genba_Code.TabIndex = 93
        Me.TextBox_Genba_Code.Text = "G080001"
        '
        'TextBox_Torihiki_Code
        '
        Me.TextBox_Torihiki_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "TORIHIKI_CODE", True))
        Me.TextBox_Torihiki_Code.Enabled = False
        Me.TextBox_Torihiki_Code.Location = New System.Drawing.Point(758, 3)
        Me.TextBox_Torihiki_Code.Name = "TextBox_Torihiki_Code"
        Me.TextBox_Torihiki_Code.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_Torihiki_Code.TabIndex = 91
        Me.TextBox_Torihiki_Code.TabStop = False
        Me.TextBox_Torihiki_Code.Text = "T080001"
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
    End Sub

End Class
