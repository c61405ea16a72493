Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'SE_GENBA_CODE
        '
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
        'SE_Sort1
        '
        Me.SE_Sort1.DataPropertyName = "Sort1"
        Me.SE_Sort1.HeaderText = "Sort1"
        Me.SE_Sort1.Name = "SE_Sort1"
        Me.SE_Sort1.ReadOnly = True
        Me.SE_Sort1.Visible = False
        Me.SE_Sort1.Width = 57
        '
        'SE_Sort2
        '
        Me.SE_Sort2.DataPropertyName = "Sort2"
        Me.SE_Sort2.HeaderText = "Sort2"
        Me.SE_Sort2.Name = "SE_Sort2"
        Me.SE_Sort2.ReadOnly = True
        Me.SE_Sort2.Visible = False
        Me.SE_Sort2.Width = 57
        '
        'BindingSource_SEIKYU
        '
        Me.BindingSource_SEIKYU.DataMember = "N_SEIKYU"
        Me.BindingSource_SEIKYU.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SEIKYU.Sort = "SORT1 ASC, SORT2 ASC, ID ASC"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.TextBox_Goukei)
        Me.Panel3.Controls.Add(Me.TextBox_Zei)
        Me.Panel3.Controls.Add(Me.TextBox_Kei)
        Me.Panel3.Controls.Add(Me.Label88)
        Me.Panel3.Controls.Add(Me.Label89)
        Me.Panel3.Controls.Add(Me.Label90)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 239)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(970, 30)
        Me.Panel3.TabIndex = 2
        '
        'TextBox_Goukei
        '
        Me.TextBox_Goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Goukei.Location = New System.Drawing.Point(789, 4)
        Me.TextBox_Goukei.Name = "TextBox_Goukei"
        Me.TextBox_Goukei.ReadOnly = True
        Me.TextBox_Goukei.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Goukei.TabIndex = 3
        Me.TextBox_Goukei.TabStop = False
        Me.TextBox_Goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Zei
        '
        Me.TextBox_Zei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Zei.Location = New System.Drawing.Point(211, 4)
        Me.TextBox_Zei.Name = "TextBox_Zei"
        Me.TextBox_Zei.ReadOnly = True
        Me.TextBox_Zei.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Zei.TabIndex = 2
        Me.TextBox_Zei.TabStop = False
        Me.TextBox_Zei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Kei
        '
        Me.TextBox_Kei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Kei.Location = New System.Drawing.Point(47, 4)
        Me.TextBox_Kei.Name = "TextBox_Kei"
        Me.TextBox_Kei.ReadOnly = True
        Me.TextBox_Kei.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Kei.TabIndex = 1
        Me.TextBox_Kei.TabStop = False
        Me.TextBox_Kei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(747, 7)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(132, 16)
        Me.Label88.TabIndex = 228
        Me.Label88.Text = "合計               "
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(152, 7)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(149, 16)
        Me.Label89.TabIndex = 227
        Me.Label89.Text = "消費税               "
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(5, 7)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(132, 16)
        Me.Label90.TabIndex = 226
        Me.Label90.Text = "小計               "
        '
        '支払データ
        '
        Me.支払データ.Controls.Add(Me.DataGridView_Meisai)
        Me.支払データ.Controls.Add(Me.Panel7)
        Me.支払データ.Location = New System.Drawing.Point(4, 21)
        Me.支払データ.Name = "支払データ"
        Me.支払データ.Size = New System.Drawing.Size(970, 269)
        Me.支払データ.TabIndex = 11
        Me.支払データ.Text = "支払データ"
        Me.支払データ.UseVisualStyleBackColor = True
        '
        'DataGridView_Meisai
        '
        Me.DataGridView_Meisai.AllowUserToAddRows = False
        Me.DataGridView_Meisai.AllowUserToDeleteRows = False
        Me.DataGridView_Meisai.AllowUserToOrderColumns = True
        Me.DataGridView_Meisai.AutoGenerateColumns = False
        Me.DataGridView_Meisai.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Meisai.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Meisai.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Meisai.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ME_ID, Me.ME_MAIN_KEY, Me.ME_RENBAN, Me.ME_MOTO_CODE, Me.ME_SYAIN_NAME, Me.ME_ENTRY_DAY, Me.ME_SET_DAY, Me.ME_DAY_CLASS, Me.ME_TIME_START, Me.ME_TIME_END, Me.ME_BUNRUI, Me.ME_HIN_NAME, Me.ME_SAGYO, Me.ME_SAGYO2, Me.ME_MONEY_KAI, Me.ME_KOSU, Me.ME_ZANGYO_TIME, Me.ME_JITU_KAI_Zan, Me.ME_CHIKOKU_TIME, Me.ME_JITU_KAI_Cikoku, Me.ME_JITU__Add_NAME, Me.ME_JITU_KAI_Add, Me.ME_GOUKEI, Me.ME_NITEI_CODE, Me.ME_TORIHIKI_CODE, Me.ME_GENBA_CODE, Me.ME_TORIHIKI_NAME, Me.ME_GENBA_NAME, Me.ME_Sort1, Me.ME_Sort2})
        Me.DataGridView_Meisai.DataSource = Me.BindingSource_MEISAI
        Me.DataGridView_Meisai.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Meisai.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Meisai.Name = "DataGridView_Meisai"
        Me.DataGridView_Meisai.ReadOnly = True
        Me.DataGridView_Meisai.RowHeadersVisible = False
        Me.DataGridView_Meisai.RowHeadersWidth = 15
        Me.DataGridView_Meisai.RowTemplate.Height = 21
        Me.DataGridView_Meisai.Size = New System.Drawing.Size(970, 240)
        Me.DataGridView_Meisai.TabIndex = 1
        '
        'ME_ID
        '
        Me.ME_ID.DataPropertyName = "ID"
        Me.ME_ID.HeaderText = "ID"
        Me.ME_ID.Name = "ME_ID"
        Me.ME_ID.ReadOnly = True
        Me.ME_ID.Visible = False
        Me.ME_ID.Width = 22
        '
        'ME_MAIN_KEY
        '
        Me.ME_MAIN_KEY.DataPropertyName = "MAIN_KEY"
        Me.ME_MAIN_KEY.HeaderText = "MAIN_KEY"
        Me.ME_MAIN_KEY.Name = "ME_MAIN_KEY"
        Me.ME_MAIN_KEY.ReadOnly = True
        Me.ME_MAIN_KEY.Visible = False
        Me.ME_MAIN_KEY.Width = 64
        '
        'ME_RENBAN
        '
        Me.ME_RENBAN.DataPropertyName = "RENBAN"
        Me.ME_RENBAN.HeaderText = "RENBAN"
        Me.ME_RENBAN.Name = "ME_RENBAN"
        Me.ME_RENBAN.ReadOnly = True
        Me.ME_RENBAN.Visible = False
        Me.ME_RENBAN.Width = 58
        '
        'ME_MOTO_CODE
        '
        Me.ME_MOTO_CODE.DataPropertyName = "MOTO_CODE"
        Me.ME_MOTO_CODE.HeaderText = "MOTO_CODE"
        Me.ME_MOTO_CODE.Name = "ME_MOTO_CODE"
        Me.ME_MOTO_CODE.ReadOnly = True
        Me.ME_MOTO_CODE.Width = 97
        '
        'ME_SYAIN_NAME
        '
        Me.ME_SYAIN_NAME.DataPropertyName = "SYAIN_NAME"
        Me.ME_SYAIN_NAME.HeaderText = "名前"
        Me.ME_SYAIN_NAME.Name = "ME_SYAIN_NAME"
        Me.ME_SYAIN_NAME.ReadOnly = True
        Me.ME_SYAIN_NAME.Width = 51
        '
        'ME_ENTRY_DAY
        '
        Me.ME_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.ME_ENTRY_DAY.HeaderText = "登録日"
        Me.ME_ENTRY_DAY.Name = "ME_ENTRY_DAY"
        Me.ME_ENTRY_DAY.ReadOnly = True
        Me.ME_ENTRY_DAY.Visible = False
        Me.ME_ENTRY_DAY.Width = 66
        '
        'ME_SET_DAY
        '
        Me.ME_SET_DAY.DataPropertyName = "SET_DAY"
        Me.ME_SET_DAY.HeaderText = "日付"
        Me.ME_SET_DAY.Name = "ME_SET_DAY"
        Me.ME_SET_DAY.ReadOnly = True
        Me.ME_SET_DAY.Width = 51
        '
        'ME_DAY_CLASS
        '
        Me.ME_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.ME_DAY_CLASS.HeaderText = "日区分"
        Me.ME_DAY_CLASS.Name = "ME_DAY_CLASS"
        Me.ME_DAY_CLASS.ReadOnly = True
        Me.ME_DAY_CLASS.Width = 61
        '
        'ME_TIME_START
        '
        Me.ME_TIME_START.DataPropertyName = "TIME_START"
        Me.ME_TIME_START.HeaderText = "開始"
        Me.ME_TIME_START.Name = "ME_TIME_START"
        Me.ME_TIME_START.ReadOnly = True
        Me.ME_TIME_START.Width = 51
        '
        'ME_TIME_END
        '
        Me.ME_TIME_END.DataPropertyName = "TIME_END"
        Me.ME_TIME_END.HeaderText = "終了"
        Me.ME_TIME_END.Name = "ME_TIME_END"
        Me.ME_TIME_END.ReadOnly = True
        Me.ME_TIME_END.Width = 51
        '
        'ME_BUNRUI
        '
        Me.ME_BUNRUI.DataPropertyName = "BUNRUI"
        Me.ME_BUNRUI.HeaderText = "商品分類"
        Me.ME_BUNRUI.Name = "ME_BUNRUI"
        Me.ME_BUNRUI.ReadOnly = True
        Me.ME_BUNRUI.Width = 61
        '
        'ME_HIN_NAME
        '
        Me.ME_HIN_NAME.DataPropertyName = "HIN_NAME"
        Me.ME_HIN_NAME.HeaderText = "品名"
        Me.ME_HIN_NAME.Name = "ME_HIN_NAME"
        Me.ME_HIN_NAME.ReadOnly = True
        Me.ME_HIN_NAME.Width = 51
        '
        'ME_SAGYO
        '
        Me.ME_SAGYO.DataPropertyName = "SAGYO"
        Me.ME_SAGYO.HeaderText = "作業"
        Me.ME_SAGYO.Name = "ME_SAGYO"
        Me.ME_SAGYO.ReadOnly = True
        Me.ME_SAGYO.Width = 51
        '
        'ME_SAGYO2
        '
        Me.ME_SAGYO2.DataPropertyName = "SAGYO2"
        Me.ME_SAGYO2.HeaderText = "作業2"
        Me.ME_SAGYO2.Name = "ME_SAGYO2"
        Me.ME_SAGYO2.ReadOnly = True
        Me.ME_SAGYO2.Width = 51
        '
        'ME_MONEY_KAI
        '
        Me.ME_MONEY_KAI.DataPropertyName = "MONEY_KAI"
        Me.ME_MONEY_KAI.HeaderText = "単価"
        Me.ME_MONEY_KAI.Name = "ME_MONEY_KAI"
        Me.ME_MONEY_KAI.ReadOnly = True
        Me.ME_MONEY_KAI.Width = 51
        '
        'ME_KOSU
        '
        Me.ME_KOSU.DataPropertyName = "KOSU"
        Me.ME_KOSU.HeaderText = "個数"
        Me.ME_KOSU.Name = "ME_KOSU"
        Me.ME_KOSU.ReadOnly = True
        Me.ME_KOSU.Width = 51
        '
        'ME_ZANGYO_TIME
        '
        Me.ME_ZANGYO_TIME.DataPropertyName = "ZANGYO_TIME"
        Me.ME_ZANGYO_TIME.HeaderText = "残業時間"
        Me.ME_ZANGYO_TIME.Name = "ME_ZANGYO_TIME"
        Me.ME_ZANGYO_TIME.ReadOnly = True
        Me.ME_ZANGYO_TIME.Width = 61
        '
        'ME_JITU_KAI_Zan
        '
        Me.ME_JITU_KAI_Zan.DataPropertyName = "JITU_KAI_Zan"
        Me.ME_JITU_KAI_Zan.HeaderText = "残業金額"
        Me.ME_JITU_KAI_Zan.Name = "ME_JITU_KAI_Zan"
        Me.ME_JITU_KAI_Zan.ReadOnly = True
        Me.ME_JITU_KAI_Zan.Width = 61
        '
        'ME_CHIKOKU_TIME
        '
        Me.ME_CHIKOKU_TIME.DataPropertyName = "CHIKOKU_TIME"
        Me.ME_CHIKOKU_TIME.HeaderText = "遅刻時間"
        Me.ME_CHIKOKU_TIME.Name = "ME_CHIKOKU_TIME"
        Me.ME_CHIKOKU_TIME.ReadOnly = True
        Me.ME_CHIKOKU_TIME.Width = 61
        '
        'ME_JITU_KAI_Cikoku
        '
        Me.ME_JITU_KAI_Cikoku.DataPropertyName = "JITU_KAI_Cikoku"
        Me.ME_JITU_KAI_Cikoku.HeaderText = "遅刻金額"
        Me.ME_JITU_KAI_Cikoku.Name = "ME_JITU_KAI_Cikoku"
        Me.ME_JITU_KAI_Cikoku.ReadOnly = True
        Me.ME_JITU_KAI_Cikoku.Width = 61
        '
        'ME_JITU__Add_NAME
        '
        Me.ME_JITU__Add_NAME.DataPropertyName = "JITU__Add_NAME"
        Me.ME_JITU__Add_NAME.HeaderText = "追加作業"
        Me.ME_JITU__Add_NAME.Name = "ME_JITU__Add_NAME"
        Me.ME_JITU__Add_NAME.ReadOnly = True
        Me.ME_JITU__Add_NAME.Width = 61
        '
        'ME_JITU_KAI_Add
        '
        Me.ME_JITU_KAI_Add.DataPropertyName = "JITU_KAI_Add"
        Me.ME_JITU_KAI_Add.HeaderText = "追加作業金額"
        Me.ME_JITU_KAI_Add.Name = "ME_JITU_KAI_Add"
        Me.ME_JITU_KAI_Add.ReadOnly = True
        Me.ME_JITU_KAI_Add.Width = 72
        '
        'ME_GOUKEI
        '
        Me.ME_GOUKEI.DataPropertyName = "GOUKEI"
        Me.ME_GOUKEI.HeaderText = "合計金額"
        Me.ME_GOUKEI.Name = "ME_GOUKEI"
        Me.ME_GOUKEI.ReadOnly = True
        Me.ME_GOUKEI.Width = 61
        '
        'ME_NITEI_CODE
        '
        Me.ME_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.ME_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.ME_NITEI_CODE.Name = "ME_NITEI_CODE"
        Me.ME_NITEI_CODE.ReadOnly = True
        Me.ME_NITEI_CODE.Width = 93
        '
        'ME_TORIHIKI_CODE
        '
        Me.ME_TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.ME_TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.ME_TORIHIKI_CODE.Name = "ME_TORIHIKI_CODE"
        Me.ME_TORIHIKI_CODE.ReadOnly = True
        Me.ME_TORIHIKI_CODE.Width = 112
        '
        'ME_GENBA_CODE
        '
        Me.ME_GENBA_CODE.DataPropertyName = "GENBA_CODE"
        Me.ME_GENBA_CODE.HeaderText = "GENBA_CODE"
        Me.ME_GENBA_CODE.Name = "ME_GENBA_CODE"
        Me.ME_GENBA_CODE.ReadOnly = True
        Me.ME_GENBA_CODE.Width = 104
        '
        'ME_TORIHIKI_NAME
        '
        Me.ME_TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.ME_TORIHIKI_NAME.HeaderText = "TORIHIKI_NAME"
        Me.ME_TORIHIKI_NAME.Name = "ME_TORIHIKI_NAME"
        Me.ME_TORIHIKI_NAME.ReadOnly = True
        Me.ME_TORIHIKI_NAME.Width = 113
        '
        'ME_GENBA_NAME
        '
        Me.ME_GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.ME_GENBA_NAME.HeaderText = "GENBA_NAME"
        Me.ME_GENBA_NAME.Name = "ME_GENBA_NAME"
        Me.ME_GENBA_NAME.ReadOnly = True
        Me.ME_GENBA_NAME.Width = 105
        '
        'ME_Sort1
        '
        Me.ME_Sort1.DataPropertyName = "Sort1"
        Me.ME_Sort1.HeaderText = "Sort1"
        Me.ME_Sort1.Name = "ME_Sort1"
        Me.ME_Sort1.ReadOnly = True
        Me.ME_Sort1.Width = 57
        '
        'ME_Sort2
        '
        Me.ME_Sort2.DataPropertyName = "Sort2"
        Me.ME_Sort2.HeaderText = "Sort2"
        Me.ME_Sort2.Name = "ME_Sort2"
        Me.ME_Sort2.ReadOnly = True
        Me.ME_Sort2.Width = 57
        '
        'BindingSource_MEISAI
        '
        Me.BindingSource_MEISAI.DataMember = "N_MEISAI"
        Me.BindingSource_MEISAI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_MEISAI.Sort = "SORT1 ASC, SORT2 ASC, ID ASC"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Control
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.TextBox_Mei_Kei)
        Me.Panel7.Controls.Add(Me.Label106)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 240)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(970, 29)
        Me.Panel7.TabIndex = 2
        '
        'TextBox_Mei_Kei
        '
        Me.TextBox_Mei_Kei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Mei_Kei.Location = New System.Drawing.Point(811, 2)
        Me.TextBox_Mei_Kei.Name = "TextBox_Mei_Kei"
        Me.TextBox_Mei_Kei.ReadOnly = True
        Me.TextBox_Mei_Kei.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Mei_Kei.TabIndex = 1
        Me.TextBox_Mei_Kei.TabStop = False
        Me.TextBox_Mei_Kei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(769, 5)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(132, 16)
        Me.Label106.TabIndex = 228
        Me.Label106.Text = "合計               "
        '
        '日程MST
        '
        Me.日程MST.Controls.Add(Me.DataGridView_NITEI_MST)
        Me.日程MST.Location = New System.Drawing.Point(4, 21)
        Me.日程MST.Name = "日程MST"
        Me.日程MST.Size = New System.Drawing.Size(970, 269)
        Me.日程MST.TabIndex = 8
        Me.日程MST.Text = "日程MST"
        Me.日程MST.UseVisualStyleBackColor = True
        '
        'DataGridView_NITEI_MST
        '
        Me.DataGridView_NITEI_MST.AllowUserToAddRows = False
        Me.DataGridView_NITEI_MST.AllowUserToDeleteRows = False
        Me.DataGridView_NITEI_MST.AllowUserToOrderColumns = True
        Me.DataGridView_NITEI_MST.AutoGenerateColumns = False
        Me.DataGridView_NITEI_MST.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_NITEI_MST.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_NITEI_MST.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn4, Me.NM_NITEI_CODE, Me.NTORIHIKICODEDataGridViewTextBoxColumn, Me.NGENBACODEDataGridViewTextBoxColumn, Me.NM_HISTORY_FLG, Me.NM_DIVISION_FLG, Me.NM_ENTRY_DAY, Me.NM_CHANGE_DAY, Me.SYAINENDFLGDataGridViewCheckBoxColumn, Me.NTIMESTARTDataGridViewTextBoxColumn, Me.NTIMEENDDataGridViewTextBoxColumn, Me.NM_SET_DAY, Me.NDAYCLASSDataGridViewTextBoxColumn, Me.NGENBAJYUSYODataGridViewTextBoxColumn, Me.NSYUGOUJYUSYODataGridViewTextBoxColumn, Me.NYOTEININZUCntDataGridViewTextBoxColumn, Me.NYOTEICARCntDataGridViewTextBoxColumn, Me.NGENBABIKOUDataGridViewTextBoxColumn, Me.GENBAENDFLGDataGridViewCheckBoxColumn, Me.TORIHIKIENDFLGDataGridViewCheckBoxColumn, Me.NGTANTOUNAME1DataGridViewTextBoxColumn, Me.NGTANTOUNAME2DataGridViewTextBoxColumn, Me.NGTANTOUNAME3DataGridViewTextBoxColumn, Me.SEIKYUKOMENTODataGridViewTextBoxColumn, Me.SEIKYUKINGAKUDataGridViewTextBoxColumn})
        Me.DataGridView_NITEI_MST.DataSource = Me.BindingSource_NITEI_MST
        Me.DataGridView_NITEI_MST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_NITEI_MST.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_NITEI_MST.MultiSelect = False
        Me.DataGridView_NITEI_MST.Name = "DataGridView_NITEI_MST"
        Me.DataGridView_NITEI_MST.ReadOnly = True
        Me.DataGridView_NITEI_MST.RowHeadersWidth = 15
        Me.DataGridView_NITEI_MST.RowTemplate.Height = 21
        Me.DataGridView_NITEI_MST.Size = New System.Drawing.Size(970, 269)
        Me.DataGridView_NITEI_MST.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn4
        '
        Me.IDDataGridViewTextBoxColumn4.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn4.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn4.Name = "IDDataGridViewTextBoxColumn4"
        Me.IDDataGridViewTextBoxColumn4.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn4.Width = 41
        '
        'NM_NITEI_CODE
        '
        Me.NM_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NM_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.NM_NITEI_CODE.Name = "NM_NITEI_CODE"
        Me.NM_NITEI_CODE.ReadOnly = True
        Me.NM_NITEI_CODE.Width = 93
        '
        'NTORIHIKICODEDataGridViewTextBoxColumn
        '
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.HeaderText = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.Name = "NTORIHIKICODEDataGridViewTextBoxColumn"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.Width = 124
        '
        'NGENBACODEDataGridViewTextBoxColumn
        '
        Me.NGENBACODEDataGridViewTextBoxColumn.DataPropertyName = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn.HeaderText = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn.Name = "NGENBACODEDataGridViewTextBoxColumn"
        Me.NGENBACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NGENBACODEDataGridViewTextBoxColumn.Width = 116
        '
        'NM_HISTORY_FLG
        '
        Me.NM_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NM_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NM_HISTORY_FLG.Name = "NM_HISTORY_FLG"
        Me.NM_HISTORY_FLG.ReadOnly = True
        Me.NM_HISTORY_FLG.Width = 103
        '
        'NM_DIVISION_FLG
        '
        Me.NM_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NM_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NM_DIVISION_FLG.Name = "NM_DIVISION_FLG"
        Me.NM_DIVISION_FLG.ReadOnly = True
        Me.NM_DIVISION_FLG.Width = 103
        '
        'NM_ENTRY_DAY
        '
        Me.NM_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.NM_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.NM_ENTRY_DAY.Name = "NM_ENTRY_DAY"
        Me.NM_ENTRY_DAY.ReadOnly = True
        Me.NM_ENTRY_DAY.Width = 94
        '
        'NM_CHANGE_DAY
        '
        Me.NM_CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.NM_CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.NM_CHANGE_DAY.Name = "NM_CHANGE_DAY"
        Me.NM_CHANGE_DAY.ReadOnly = True
        Me.NM_CHANGE_DAY.Width = 104
        '
        'SYAINENDFLGDataGridViewCheckBoxColumn
        '
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.DataPropertyName = "SYAIN_END_FLG"
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.HeaderText = "SYAIN_END_FLG"
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.Name = "SYAINENDFLGDataGridViewCheckBoxColumn"
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.ReadOnly = True
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.Width = 96
        '
        'NTIMESTARTDataGridViewTextBoxColumn
        '
        Me.NTIMESTARTDataGridViewTextBoxColumn.DataPropertyName = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn.HeaderText = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn.Name = "NTIMESTARTDataGridViewTextBoxColumn"
        Me.NTIMESTARTDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTIMESTARTDataGridViewTextBoxColumn.Width = 109
        '
        'NTIMEENDDataGridViewTextBoxColumn
        '
        Me.NTIMEENDDataGridViewTextBoxColumn.DataPropertyName = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn.HeaderText = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn.Name = "NTIMEENDDataGridViewTextBoxColumn"
        Me.NTIMEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTIMEENDDataGridViewTextBoxColumn.Width = 95
        '
        'NM_SET_DAY
        '
        Me.NM_SET_DAY.DataPropertyName = "N_SET_DAY"
        Me.NM_SET_DAY.HeaderText = "N_SET_DAY"
        Me.NM_SET_DAY.Name = "NM_SET_DAY"
        Me.NM_SET_DAY.ReadOnly = True
        Me.NM_SET_DAY.Width = 90
        '
        'NDAYCLASSDataGridViewTextBoxColumn
        '
        Me.NDAYCLASSDataGridViewTextBoxColumn.DataPropertyName = "N_DAY_CLASS"
        Me.NDAYCLASSDataGridViewTextBoxColumn.HeaderText = "N_DAY_CLASS"
        Me.NDAYCLASSDataGridViewTextBoxColumn.Name = "NDAYCLASSDataGridViewTextBoxColumn"
        Me.NDAYCLASSDataGridViewTextBoxColumn.ReadOnly = True
        Me.NDAYCLASSDataGridViewTextBoxColumn.Width = 105
        '
        'NGENBAJYUSYODataGridViewTextBoxColumn
        '
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.DataPropertyName = "N_GENBA_JYUSYO"
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.HeaderText = "N_GENBA_JYUSYO"
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.Name = "NGENBAJYUSYODataGridViewTextBoxColumn"
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.ReadOnly = True
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.Width = 129
        '
        'NSYUGOUJYUSYODataGridViewTextBoxColumn
        '
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.DataPropertyName = "N_SYUGOU_JYUSYO"
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.HeaderText = "N_SYUGOU_JYUSYO"
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.Name = "NSYUGOUJYUSYODataGridViewTextBoxColumn"
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.ReadOnly = True
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.Width = 136
        '
        'NYOTEININZUCntDataGridViewTextBoxColumn
        '
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.DataPropertyName = "N_YOTEI_NINZU_Cnt"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.HeaderText = "N_YOTEI_NINZU_Cnt"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.Name = "NYOTEININZUCntDataGridViewTextBoxColumn"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.ReadOnly = True
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.Width = 134
        '
        'NYOTEICARCntDataGridViewTextBoxColumn
        '
        Me.NYOTEICARCntDataGridViewTextBoxColumn.DataPropertyName = "N_YOTEI_CAR_Cnt"
        Me.NYOTEICARCntDataGridViewTextBoxColumn.HeaderText = "N_YOTEI_CAR_Cnt"
        Me.NYOTEICARCntDataGridViewTextBoxColumn.Name = "NYOTEICARCntDataGridViewTextBoxColumn"
        Me.NYOTEICARCntDataGridViewTextBoxColumn.ReadOnly = True
        Me.NYOTEICARCntDataGridViewTextBoxColumn.Width = 124
        '
        'NGENBABIKOUDataGridViewTextBoxColumn
        '
        Me.NGENBABIKOUDataGridViewTextBoxColumn.DataPropertyName = "N_GENBA_BIKOU"
        Me.NGENBABIKOUDataGridViewTextBoxColumn.HeaderText = "N_GENBA_BIKOU"
        Me.NGENBABIKOUDataGridViewTextBoxColumn.Name = "NGENBABIKOUDataGridViewTextBoxColumn"
        Me.NGENBABIKOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.NGENBABIKOUDataGridViewTextBoxColumn.Width = 119
        '
        'GENBAENDFLGDataGridViewCheckBoxColumn
        '
        Me.GENBAENDFLGDataGridViewCheckBoxColumn.DataPropertyName = "GENBA_END_FLG"
        Me.GENBAENDFLGDataGridViewCheckBoxColumn.HeaderText = "GENBA_END_FLG"
        Me.GENBAENDFLGDataGridViewCheckBoxColumn.Name = "GENBAENDFLGDataGridViewCheckBoxColumn"
        Me.GENBAENDFLGDataGridViewCheckBoxColumn.ReadOnly = True
        Me.GENBAENDFLGDataGridViewCheckBoxColumn.Width = 102
        '
        'TORIHIKIENDFLGDataGridViewCheckBoxColumn
        '
        Me.TORIHIKIENDFLGDataGridViewCheckBoxColumn.DataPropertyName = "TORIHIKI_END_FLG"
        Me.TORIHIKIENDFLGDataGridViewCheckBoxColumn.HeaderText = "TORIHIKI_END_FLG"
        Me.TORIHIKIENDFLGDataGridViewCheckBoxColumn.Name = "TORIHIKIENDFLGDataGridViewCheckBoxColumn"
        Me.TORIHIKIENDFLGDataGridViewCheckBoxColumn.ReadOnly = True
        Me.TORIHIKIENDFLGDataGridViewCheckBoxColumn.Width = 110
        '
        'NGTANTOUNAME1DataGridViewTextBoxColumn
        '
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.DataPropertyName = "NG_TANTOU_NAME1"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.HeaderText = "NG_TANTOU_NAME1"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.Name = "NGTANTOUNAME1DataGridViewTextBoxColumn"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.ReadOnly = True
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.Width = 138
        '
        'NGTANTOUNAME2DataGridViewTextBoxColumn
        '
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.DataPropertyName = "NG_TANTOU_NAME2"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.HeaderText = "NG_TANTOU_NAME2"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.Name = "NGTANTOUNAME2DataGridViewTextBoxColumn"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.ReadOnly = True
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.Width = 138
        '
        'NGTANTOUNAME3DataGridViewTextBoxColumn
        '
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.DataPropertyName = "NG_TANTOU_NAME3"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.HeaderText = "NG_TANTOU_NAME3"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.Name = "NGTANTOUNAME3DataGridViewTextBoxColumn"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.ReadOnly = True
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.Width = 138
        '
        'SEIKYUKOMENTODataGridViewTextBoxColumn
        '
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.DataPropertyName = "SEIKYU_KOMENTO"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.HeaderText = "SEIKYU_KOMENTO"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Name = "SEIKYUKOMENTODataGridViewTextBoxColumn"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.ReadOnly = True
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Width = 127
        '
        'SEIKYUKINGAKUDataGridViewTextBoxColumn
        '
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.DataPropertyName = "SEIKYU_KINGAKU"
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.HeaderText = "SEIKYU_KINGAKU"
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.Name = "SEIKYUKINGAKUDataGridViewTextBoxColumn"
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.ReadOnly = True
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.Width = 122
        '
        'デバッグ
        '
        Me.デバッグ.Controls.Add(Me.RichTextBox_DEV)
        Me.デバッグ.Controls.Add(Me.Panel9)
        Me.デバッグ.Location = New System.Drawing.Point(4, 21)
        Me.デバッグ.Name = "デバッグ"
        Me.デバッグ.Size = New System.Drawing.Size(970, 269)
        Me.デバッグ.TabIndex = 7
        Me.デバッグ.Text = "デバッグ"
        Me.デバッグ.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Control
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(970, 35)
        Me.Panel9.TabIndex = 1
        '
        'TextBox_End_State
        '
        Me.TextBox_End_State.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_End_State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "END_STATE", True))
        Me.TextBox_End_State.Enabled = False
        Me.TextBox_End_State.Location = New System.Drawing.Point(616, 17)
        Me.TextBox_End_State.Name = "TextBox_End_State"
        Me.TextBox_End_State.ReadOnly = True
        Me.TextBox_End_State.Size = New System.Drawing.Size(60, 19)
        Me.TextBox_End_State.TabIndex = 8
        Me.TextBox_End_State.TabStop = False
        Me.TextBox_End_State.Text = "現着中止"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(585, 21)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(29, 12)
        Me.Label70.TabIndex = 218
        Me.Label70.Text = "状況"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Seikyu_Kingaku
        '
        Me.TextBox_Seikyu_Kingaku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Seikyu_Kingaku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "SEIKYU_KINGAKU", True))
        Me.TextBox_Seikyu_Kingaku.Enabled = False
        Me.TextBox_Seikyu_Kingaku.Location = New System.Drawing.Point(735, 17)
        Me.TextBox_Seikyu_Kingaku.MaxLength = 7
        Me.TextBox_Seikyu_Kingaku.Name = "TextBox_Seikyu_Kingaku"
        Me.TextBox_Seikyu_Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_Seikyu_Kingaku.Size = New System.Drawing.Size(54, 19)
        Me.TextBox_Seikyu_Kingaku.TabIndex = 9
        Me.TextBox_Seikyu_Kingaku.TabStop = False
        Me.TextBox_Seikyu_Kingaku.Text = "9999999"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(682, 21)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(53, 12)
        Me.Label67.TabIndex = 195
        Me.Label67.Text = "請求金額"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridView_S_Yotei
        '
        Me.DataGridView_S_Yotei.AllowDrop = True
        Me.DataGridView_S_Yotei.AllowUserToAddRows = False
        Me.DataGridView_S_Yotei.AllowUserToDeleteRows = False
        Me.DataGridView_S_Yotei.AllowUserToOrderColumns = True
        Me.DataGridView_S_Yotei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_S_Yotei.AutoGenerateColumns = False
        Me.DataGridView_S_Yotei.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_S_Yotei.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_S_Yotei.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView_S_Yotei.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_S_Yotei.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nsID, Me.NYS_NITEI_CODE, Me.NYS_SYOHIN_CODE, Me.NYS_HISTORY_FLG, Me.NYS_DIVISION_FLG, Me.NYS_ENTRY_DAY, Me.CHANGEDAYDataGridViewTextBoxColumn6, Me.NYS_OYA, Me.NYS_DAY_CLASS, Me.TIME_START, Me.TIME_END, Me.VIEWORDERDataGridViewTextBoxColumn1, Me.NYS_SYOHIN_NAME, Me.NYS_SAGYO_NAME, Me.DataGridViewTextBoxColumn2, Me.NYS_SYASU, Me.NYS_NINZU, Me.NYS_KOSU, Me.UKE_CODE, Me.UKE_NAME, Me.CAR_CODE, Me.DataGridViewTextBoxColumn10, Me.SYAIN_CODE_1, Me.SYAIN_NAME_1, Me.SYAIN_CODE_2, Me.SYAIN_NAME_2, Me.SYAIN_CODE_3, Me.SYAIN_NAME_3, Me.SYAIN_CODE_4, Me.SYAIN_NAME_4, Me.SYAIN_CODE_5, Me.SYAIN_NAME_5, Me.SYAIN_CODE_6, Me.SYAIN_NAME_6, Me.NYS_KOMENTO})
        Me.DataGridView_S_Yotei.DataSource = Me.BindingSource_N_SYOHIN
        Me.DataGridView_S_Yotei.Location = New System.Drawing.Point(7, 15)
        Me.DataGridView_S_Yotei.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView_S_Yotei.MultiSelect = False
        Me.DataGridView_S_Yotei.Name = "DataGridView_S_Yotei"
        Me.DataGridView_S_Yotei.RowHeadersVisible = False
        Me.DataGridView_S_Yotei.RowHeadersWidth = 15
        Me.DataGridView_S_Yotei.RowTemplate.Height = 21
        Me.DataGridView_S_Yotei.Size = New System.Drawing.Size(960, 108)
        Me.DataGridView_S_Yotei.TabIndex = 1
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
        'CHANGEDAYDataGridViewTextBoxColumn6
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn6.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn6.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn6.Name = "CHANGEDAYDataGridViewTextBoxColumn6"
        Me.CHANGEDAYDataGridViewTextBoxColumn6.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn6.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn6.Width = 85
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
        Me.TIME_START.HeaderText = "開"
        Me.TIME_START.Name = "TIME_START"
        Me.TIME_START.ReadOnly = True
        Me.TIME_START.Width = 42
        '
        'TIME_END
        '
        Me.TIME_END.DataPropertyName = "TIME_END"
        Me.TIME_END.FillWeight = 50.0!
        Me.TIME_END.HeaderText = "終"
        Me.TIME_END.Name = "TIME_END"
        Me.TIME_END.ReadOnly = True
        Me.TIME_END.Width = 42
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
        Me.NYS_SYOHIN_NAME.HeaderText = "商"
        Me.NYS_SYOHIN_NAME.Name = "NYS_SYOHIN_NAME"
        Me.NYS_SYOHIN_NAME.ReadOnly = True
        Me.NYS_SYOHIN_NAME.Width = 42
        '
        'NYS_SAGYO_NAME
        '
        Me.NYS_SAGYO_NAME.DataPropertyName = "SAGYO_NAME"
        Me.NYS_SAGYO_NAME.FillWeight = 50.0!
        Me.NYS_SAGYO_NAME.HeaderText = "作1"
        Me.NYS_SAGYO_NAME.Name = "NYS_SAGYO_NAME"
        Me.NYS_SAGYO_NAME.ReadOnly = True
        Me.NYS_SAGYO_NAME.Width = 48
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SAGYO_NAME2"
        Me.DataGridViewTextBoxColumn2.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "作2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 48
        '
        'NYS_SYASU
        '
        Me.NYS_SYASU.DataPropertyName = "SYASU"
        Me.NYS_SYASU.FillWeight = 50.0!
        Me.NYS_SYASU.HeaderText = "車"
        Me.NYS_SYASU.Name = "NYS_SYASU"
        Me.NYS_SYASU.Width = 42
        '
        'NYS_NINZU
        '
        Me.NYS_NINZU.DataPropertyName = "NINZU"
        Me.NYS_NINZU.FillWeight = 50.0!
        Me.NYS_NINZU.HeaderText = "人"
        Me.NYS_NINZU.Name = "NYS_NINZU"
        Me.NYS_NINZU.Width = 42
        '
        'NYS_KOSU
        '
        Me.NYS_KOSU.DataPropertyName = "KOSU"
        Me.NYS_KOSU.FillWeight = 50.0!
        Me.NYS_KOSU.HeaderText = "個"
        Me.NYS_KOSU.Name = "NYS_KOSU"
        Me.NYS_KOSU.Width = 42
        '
        'UKE_CODE
        '
        Me.UKE_CODE.DataPropertyName = "UKE_CODE"
        Me.UKE_CODE.HeaderText = "UKE_CODE"
        Me.UKE_CODE.Name = "UKE_CODE"
        Me.UKE_CODE.Visible = False
        Me.UKE_CODE.Width = 87
        '
        'UKE_NAME
        '
        Me.UKE_NAME.DataPropertyName = "UKE_NAME"
        Me.UKE_NAME.FillWeight = 50.0!
        Me.UKE_NAME.HeaderText = "下請"
        Me.UKE_NAME.Name = "UKE_NAME"
        Me.UKE_NAME.ReadOnly = True
        Me.UKE_NAME.Width = 54
        '
        'CAR_CODE
        '
        Me.CAR_CODE.DataPropertyName = "CAR_CODE"
        Me.CAR_CODE.HeaderText = "CAR_CODE"
        Me.CAR_CODE.Name = "CAR_CODE"
        Me.CAR_CODE.ReadOnly = True
        Me.CAR_CODE.Visible = False
        Me.CAR_CODE.Width = 89
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CAR_NO"
        Me.DataGridViewTextBoxColumn10.HeaderText = "車"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 42
        '
        'SYAIN_CODE_1
        '
        Me.SYAIN_CODE_1.DataPropertyName = "SYAIN_CODE_1"
        Me.SYAIN_CODE_1.HeaderText = "SYAIN_CODE_1"
        Me.SYAIN_CODE_1.Name = "SYAIN_CODE_1"
        Me.SYAIN_CODE_1.ReadOnly = True
        Me.SYAIN_CODE_1.Visible = False
        Me.SYAIN_CODE_1.Width = 108
        '
        'SYAIN_NAME_1
        '
        Me.SYAIN_NAME_1.DataPropertyName = "SYAIN_NAME_1"
        Me.SYAIN_NAME_1.HeaderText = "管1"
        Me.SYAIN_NAME_1.Name = "SYAIN_NAME_1"
        Me.SYAIN_NAME_1.ReadOnly = True
        Me.SYAIN_NAME_1.Width = 48
        '
        'SYAIN_CODE_2
        '
        Me.SYAIN_CODE_2.DataPropertyName = "SYAIN_CODE_2"
        Me.SYAIN_CODE_2.HeaderText = "SYAIN_CODE_2"
        Me.SYAIN_CODE_2.Name = "SYAIN_CODE_2"
        Me.SYAIN_CODE_2.ReadOnly = True
        Me.SYAIN_CODE_2.Visible = False
        Me.SYAIN_CODE_2.Width = 108
        '
        'SYAIN_NAME_2
        '
        Me.SYAIN_NAME_2.DataPropertyName = "SYAIN_NAME_2"
        Me.SYAIN_NAME_2.HeaderText = "管2"
        Me.SYAIN_NAME_2.Name = "SYAIN_NAME_2"
        Me.SYAIN_NAME_2.ReadOnly = True
        Me.SYAIN_NAME_2.Width = 48
        '
        'SYAIN_CODE_3
        '
        Me.SYAIN_CODE_3.DataPropertyName = "SYAIN_CODE_3"
        Me.SYAIN_CODE_3.HeaderText = "SYAIN_CODE_3"
        Me.SYAIN_CODE_3.Name = "SYAIN_CODE_3"
        Me.SYAIN_CODE_3.ReadOnly = True
        Me.SYAIN_CODE_3.Visible = False
        Me.SYAIN_CODE_3.Width = 108
        '
        'SYAIN_NAME_3
        '
        Me.SYAIN_NAME_3.DataPropertyName = "SYAIN_NAME_3"
        Me.SYAIN_NAME_3.HeaderText = "管3"
        Me.SYAIN_NAME_3.Name = "SYAIN_NAME_3"
        Me.SYAIN_NAME_3.ReadOnly = True
        Me.SYAIN_NAME_3.Width = 48
        '
        'SYAIN_CODE_4
        '
        Me.SYAIN_CODE_4.DataPropertyName = "SYAIN_CODE_4"
        Me.SYAIN_CODE_4.HeaderText = "SYAIN_CODE_4"
        Me.SYAIN_CODE_4.Name = "SYAIN_CODE_4"
        Me.SYAIN_CODE_4.ReadOnly = True
        Me.SYAIN_CODE_4.Visible = False
        Me.SYAIN_CODE_4.Width = 108
        '
        'SYAIN_NAME_4
        '
        Me.SYAIN_NAME_4.DataPropertyName = "SYAIN_NAME_4"
        Me.SYAIN_NAME_4.HeaderText = "管4"
        Me.SYAIN_NAME_4.Name = "SYAIN_NAME_4"
        Me.SYAIN_NAME_4.ReadOnly = True
        Me.SYAIN_NAME_4.Width = 48
        '
        'SYAIN_CODE_5
        '
        Me.SYAIN_CODE_5.DataPropertyName = "SYAIN_CODE_5"
        Me.SYAIN_CODE_5.HeaderText = "SYAIN_CODE_5"
        Me.SYAIN_CODE_5.Name = "SYAIN_CODE_5"
        Me.SYAIN_CODE_5.ReadOnly = True
        Me.SYAIN_CODE_5.Visible = False
        Me.SYAIN_CODE_5.Width = 108
        '
        'SYAIN_NAME_5
        '
        Me.SYAIN_NAME_5.DataPropertyName = "SYAIN_NAME_5"
        Me.SYAIN_NAME_5.HeaderText = "管5"
        Me.SYAIN_NAME_5.Name = "SYAIN_NAME_5"
        Me.SYAIN_NAME_5.ReadOnly = True
        Me.SYAIN_NAME_5.Width = 48
        '
        'SYAIN_CODE_6
        '
        Me.SYAIN_CODE_6.DataPropertyName = "SYAIN_CODE_6"
        Me.SYAIN_CODE_6.HeaderText = "SYAIN_CODE_6"
        Me.SYAIN_CODE_6.Name = "SYAIN_CODE_6"
        Me.SYAIN_CODE_6.Visible = False
        Me.SYAIN_CODE_6.Width = 108
        '
        'SYAIN_NAME_6
        '
        Me.SYAIN_NAME_6.DataPropertyName = "SYAIN_NAME_6"
        Me.SYAIN_NAME_6.HeaderText = "管6"
        Me.SYAIN_NAME_6.Name = "SYAIN_NAME_6"
        Me.SYAIN_NAME_6.Width = 48
        '
        'NYS_KOMENTO
        '
        Me.NYS_KOMENTO.DataPropertyName = "KOMENTO"
        Me.NYS_KOMENTO.HeaderText = "コメント"
        Me.NYS_KOMENTO.Name = "NYS_KOMENTO"
        Me.NYS_KOMENTO.Width = 63
        '
        'BindingSource_N_SYOHIN
        '
        Me.BindingSource_N_SYOHIN.DataMember = "N_SYOHIN"
        Me.BindingSource_N_SYOHIN.DataSource = Me.PriviVexDataSet1
        '
        'TextBox_Syugou
        '
        Me.TextBox_Syugou.AcceptsReturn = True
        Me.TextBox_Syugou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_SYUGOU_JYUSYO", True))
        Me.TextBox_Syugou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Syugou.Location = New System.Drawing.Point(638, 67)
        Me.TextBox_Syugou.MaxLength = 250
        Me.TextBox_Syugou.Multiline = True
        Me.TextBox_Syugou.Name = "TextBox_Syugou"
        Me.TextBox_Syugou.Size = New System.Drawing.Size(329, 55)
        Me.TextBox_Syugou.TabIndex = 21
        Me.TextBox_Syugou.Text = "東京都見本区見本町1-2-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見本交差点角"
        '
        'Button_Map_View3
        '
        Me.Button_Map_View3.Location = New System.Drawing.Point(901, 71)
        Me.Button_Map_View3.Name = "Button_Map_View3"
        Me.Button_Map_View3.Size = New System.Drawing.Size(64, 23)
        Me.Button_Map_View3.TabIndex = 22
        Me.Button_Map_View3.Text = "集合場所"
        Me.Button_Map_View3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Map_View3.UseVisualStyleBackColor = True
        '
        'TextBox_Jyusyo
        '
        Me.TextBox_Jyusyo.AcceptsReturn = True
        Me.TextBox_Jyusyo.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Jyusyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_GENBA_JYUSYO", True))
        Me.TextBox_Jyusyo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusyo.Location = New System.Drawing.Point(638, 10)
        Me.TextBox_Jyusyo.MaxLength = 250
        Me.TextBox_Jyusyo.Multiline = True
        Me.TextBox_Jyusyo.Name = "TextBox_Jyusyo"
        Me.TextBox_Jyusyo.Size = New System.Drawing.Size(329, 55)
        Me.TextBox_Jyusyo.TabIndex = 19
        Me.TextBox_Jyusyo.Text = "東京都見本区見本町1-2-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見本交差点角"
        '
        'Button_Map_View2
        '
        Me.Button_Map_View2.Location = New System.Drawing.Point(901, 13)
        Me.Button_Map_View2.Name = "Button_Map_View2"
        Me.Button_Map_View2.Size = New System.Drawing.Size(63, 23)
        Me.Button_Map_View2.TabIndex = 20
        Me.Button_Map_View2.Text = "現場住所"
        Me.Button_Map_View2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Map_View2.UseVisualStyleBackColor = True
        '
        'GroupBox_Head
        '
        Me.GroupBox_Head.Controls.Add(Me.Button_Map_View3)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Syugou)
        Me.GroupBox_Head.Controls.Add(Me.Button_Map_View2)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Jyusyo)
        Me.GroupBox_Head.Controls.Add(Me.Button_Data_Del)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Car_Cnt)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Ninzu)
        Me.GroupBox_Head.Controls.Add(Me.ComboBox_Genba_Name)
        Me.GroupBox_Head.Controls.Add(Me.Button_Data_Cancel)
        Me.GroupBox_Head.Controls.Add(Me.Button_Data_Write)
        Me.GroupBox_Head.Controls.Add(Me.ComboBox_Tantou3)
        Me.GroupBox_Head.Controls.Add(Me.ComboBox_Tantou2)
        Me.GroupBox_Head.Controls.Add(Me.ComboBox_Tantou1)
        Me.GroupBox_Head.Controls.Add(Me.Label61)
        Me.GroupBox_Head.Controls.Add(Me.Label63)
        Me.GroupBox_Head.Controls.Add(Me.ComboBox_End_Time)
        Me.GroupBox_Head.Controls.Add(Me.Label64)
        Me.GroupBox_Head.Controls.Add(Me.ComboBox_Start_Time)
        Me.GroupBox_Head.Controls.Add(Me.ComboBox_Day_Class)
        Me.GroupBox_Head.Controls.Add(Me.Label3)
        Me.GroupBox_Head.Controls.Add(Me.Label65)
        Me.GroupBox_Head.Controls.Add(Me.Label1)
        Me.GroupBox_Head.Controls.Add(Me.Label66)
        Me.GroupBox_Head.Controls.Add(Me.Label2)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Set_Car)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_N_NITEI_CODE)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Set_Ninzu)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_N_Genba_Code)
        Me.GroupBox_Head.Controls.Add(Me.Button_Genba)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_N_Torihiki_Code)
        Me.GroupBox_Head.Controls.Add(Me.Button_Kaisya)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_N_Set_Day)
        Me.GroupBox_Head.Controls.Add(Me.Label8)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Kaisya_Name)
        Me.GroupBox_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox_Head.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_Head.Name = "GroupBox_Head"
        Me.GroupBox_Head.Size = New System.Drawing.Size(974, 126)
        Me.GroupBox_Head.TabIndex = 1
        Me.GroupBox_Head.TabStop = False
        Me.GroupBox_Head.Text = "現場情報"
        '
        'Button_Data_Del
        '
        Me.Button_Data_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Data_Del.Location = New System.Drawing.Point(165, 96)
        Me.Button_Data_Del.Name = "Button_Data_Del"
        Me.Button_Data_Del.Size = New System.Drawing.Size(75, 27)
        Me.Button_Data_Del.TabIndex = 25
        Me.Button_Data_Del.Text = "削除"
        Me.Button_Data_Del.UseVisualStyleBackColor = False
        '
        'TextBox_Car_Cnt
        '
        Me.TextBox_Car_Cnt.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Car_Cnt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_YOTEI_CAR_Cnt", True))
        Me.TextBox_Car_Cnt.Location = New System.Drawing.Point(355, 33)
        Me.TextBox_Car_Cnt.MaxLength = 2
        Me.TextBox_Car_Cnt.Name = "TextBox_Car_Cnt"
        Me.TextBox_Car_Cnt.ReadOnly = True
        Me.TextBox_Car_Cnt.Size = New System.Drawing.Size(27, 19)
        Me.TextBox_Car_Cnt.TabIndex = 13
        Me.TextBox_Car_Cnt.TabStop = False
        '
        'TextBox_Ninzu
        '
        Me.TextBox_Ninzu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Ninzu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_YOTEI_NINZU_Cnt", True))
        Me.TextBox_Ninzu.Location = New System.Drawing.Point(462, 33)
        Me.TextBox_Ninzu.MaxLength = 2
        Me.TextBox_Ninzu.Name = "TextBox_Ninzu"
        Me.TextBox_Ninzu.ReadOnly = True
        Me.TextBox_Ninzu.Size = New System.Drawing.Size(27, 19)
        Me.TextBox_Ninzu.TabIndex = 15
        Me.TextBox_Ninzu.TabStop = False
        '
        'ComboBox_Genba_Name
        '
        Me.ComboBox_Genba_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Genba_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "GENBA_NAME", True))
        Me.ComboBox_Genba_Name.FormattingEnabled = True
        Me.ComboBox_Genba_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Genba_Name.Location = New System.Drawing.Point(58, 68)
        Me.ComboBox_Genba_Name.MaxLength = 20
        Me.ComboBox_Genba_Name.Name = "ComboBox_Genba_Name"
        Me.ComboBox_Genba_Name.Size = New System.Drawing.Size(214, 20)
        Me.ComboBox_Genba_Name.TabIndex = 7
        '
        'Button_Data_Cancel
        '
        Me.Button_Data_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Data_Cancel.Location = New System.Drawing.Point(84, 95)
        Me.Button_Data_Cancel.Name = "Button_Data_Cancel"
        Me.Button_Data_Cancel.Size = New System.Drawing.Size(75, 27)
        Me.Button_Data_Cancel.TabIndex = 24
        Me.Button_Data_Cancel.Text = "キャンセル"
        Me.Button_Data_Cancel.UseVisualStyleBackColor = False
        '
        'Button_Data_Write
        '
        Me.Button_Data_Write.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Data_Write.Location = New System.Drawing.Point(3, 95)
        Me.Button_Data_Write.Name = "Button_Data_Write"
        Me.Button_Data_Write.Size = New System.Drawing.Size(75, 27)
        Me.Button_Data_Write.TabIndex = 23
        Me.Button_Data_Write.Text = "　保存　"
        Me.Button_Data_Write.UseVisualStyleBackColor = False
        '
        'ComboBox_Tantou3
        '
        Me.ComboBox_Tantou3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Tantou3.ContextMenuStrip = Me.ContextMenuStrip3
        Me.ComboBox_Tantou3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "NG_TANTOU_NAME3", True))
        Me.ComboBox_Tantou3.FormattingEnabled = True
        Me.ComboBox_Tantou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Tantou3.Location = New System.Drawing.Point(502, 68)
        Me.ComboBox_Tantou3.MaxLength = 20
        Me.ComboBox_Tantou3.Name = "ComboBox_Tantou3"
        Me.ComboBox_Tantou3.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox_Tantou3.TabIndex = 18
    End Sub
End Class
