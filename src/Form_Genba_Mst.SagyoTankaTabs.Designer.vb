Partial Class Form_Genba_Mst
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'ComboBox_Day_Kubun
        '
        Me.ComboBox_Day_Kubun.Size = New System.Drawing.Size(123, 20)
        Me.ComboBox_Day_Kubun.TabIndex = 1
        '
        'Button_Yotei_Make
        '
        Me.Button_Yotei_Make.Location = New System.Drawing.Point(295, 24)
        Me.Button_Yotei_Make.Name = "Button_Yotei_Make"
        Me.Button_Yotei_Make.Size = New System.Drawing.Size(80, 23)
        Me.Button_Yotei_Make.TabIndex = 8
        Me.Button_Yotei_Make.Text = "予定日作成"
        Me.Button_Yotei_Make.UseVisualStyleBackColor = True
        '
        'Button_Yotei_Write
        '
        Me.Button_Yotei_Write.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Yotei_Write.Location = New System.Drawing.Point(380, 24)
        Me.Button_Yotei_Write.Name = "Button_Yotei_Write"
        Me.Button_Yotei_Write.Size = New System.Drawing.Size(70, 23)
        Me.Button_Yotei_Write.TabIndex = 9
        Me.Button_Yotei_Write.Text = "予定登録"
        Me.Button_Yotei_Write.UseVisualStyleBackColor = False
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.SplitContainer1)
        Me.TabPage18.Location = New System.Drawing.Point(4, 21)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(674, 333)
        Me.TabPage18.TabIndex = 5
        Me.TabPage18.Text = "予定作業"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView_Sagyo)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView_Main)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label22)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button_Sagyo_Write)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl_Yotei_Sel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ComboBox_Yotei_Sel)
        Me.SplitContainer1.Size = New System.Drawing.Size(674, 333)
        Me.SplitContainer1.SplitterDistance = 149
        Me.SplitContainer1.TabIndex = 229
        '
        'DataGridView_Sagyo
        '
        Me.DataGridView_Sagyo.AllowUserToAddRows = False
        Me.DataGridView_Sagyo.AllowUserToDeleteRows = False
        Me.DataGridView_Sagyo.AllowUserToOrderColumns = True
        Me.DataGridView_Sagyo.AutoGenerateColumns = False
        Me.DataGridView_Sagyo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Sagyo.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Sagyo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Sagyo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.SA_TORIHIKI_CODE, Me.SA_GENBA_CODE, Me.SA_SYOHIN_CODE, Me.SA_HISTORY_FLG, Me.SA_DIVISION_FLG, Me.SA_ENTRY_DAY, Me.CHANGEDAYDataGridViewTextBoxColumn, Me.SA_OYA, Me.SA_DAY_CLASS, Me.SA_VIEW_ORDER, Me.SA_SYOHIN_NAME, Me.SA_SAGYO_NAME, Me.SA_SAGYO_NAME2, Me.SA_SYASU, Me.SA_NINZU, Me.SA_KOSU, Me.SA_KOMENTO})
        Me.DataGridView_Sagyo.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Sagyo.DataSource = Me.BindingSource_G_SAGYO
        Me.DataGridView_Sagyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Sagyo.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Sagyo.Name = "DataGridView_Sagyo"
        Me.DataGridView_Sagyo.RowHeadersWidth = 15
        Me.DataGridView_Sagyo.RowTemplate.Height = 21
        Me.DataGridView_Sagyo.Size = New System.Drawing.Size(674, 149)
        Me.DataGridView_Sagyo.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 22
        '
        'SA_TORIHIKI_CODE
        '
        Me.SA_TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.SA_TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.SA_TORIHIKI_CODE.Name = "SA_TORIHIKI_CODE"
        Me.SA_TORIHIKI_CODE.Visible = False
        Me.SA_TORIHIKI_CODE.Width = 93
        '
        'SA_GENBA_CODE
        '
        Me.SA_GENBA_CODE.DataPropertyName = "GENBA_CODE"
        Me.SA_GENBA_CODE.HeaderText = "GENBA_CODE"
        Me.SA_GENBA_CODE.Name = "SA_GENBA_CODE"
        Me.SA_GENBA_CODE.Width = 104
        '
        'SA_SYOHIN_CODE
        '
        Me.SA_SYOHIN_CODE.DataPropertyName = "SYOHIN_CODE"
        Me.SA_SYOHIN_CODE.HeaderText = "SYOHIN_CODE"
        Me.SA_SYOHIN_CODE.Name = "SA_SYOHIN_CODE"
        Me.SA_SYOHIN_CODE.Width = 106
        '
        'SA_HISTORY_FLG
        '
        Me.SA_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.SA_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.SA_HISTORY_FLG.Name = "SA_HISTORY_FLG"
        Me.SA_HISTORY_FLG.Visible = False
        Me.SA_HISTORY_FLG.Width = 103
        '
        'SA_DIVISION_FLG
        '
        Me.SA_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.SA_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.SA_DIVISION_FLG.Name = "SA_DIVISION_FLG"
        Me.SA_DIVISION_FLG.Visible = False
        Me.SA_DIVISION_FLG.Width = 103
        '
        'SA_ENTRY_DAY
        '
        Me.SA_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.SA_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.SA_ENTRY_DAY.Name = "SA_ENTRY_DAY"
        Me.SA_ENTRY_DAY.Visible = False
        Me.SA_ENTRY_DAY.Width = 94
        '
        'CHANGEDAYDataGridViewTextBoxColumn
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn.Name = "CHANGEDAYDataGridViewTextBoxColumn"
        Me.CHANGEDAYDataGridViewTextBoxColumn.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn.Width = 104
        '
        'SA_OYA
        '
        Me.SA_OYA.DataPropertyName = "OYA"
        Me.SA_OYA.HeaderText = "分類"
        Me.SA_OYA.Name = "SA_OYA"
        Me.SA_OYA.Width = 54
        '
        'SA_DAY_CLASS
        '
        Me.SA_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.SA_DAY_CLASS.HeaderText = "DAY_CLASS"
        Me.SA_DAY_CLASS.Name = "SA_DAY_CLASS"
        Me.SA_DAY_CLASS.Visible = False
        Me.SA_DAY_CLASS.Width = 93
        '
        'SA_VIEW_ORDER
        '
        Me.SA_VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.SA_VIEW_ORDER.HeaderText = "VIEW_ORDER"
        Me.SA_VIEW_ORDER.Name = "SA_VIEW_ORDER"
        Me.SA_VIEW_ORDER.Visible = False
        '
        'SA_SYOHIN_NAME
        '
        Me.SA_SYOHIN_NAME.DataPropertyName = "SYOHIN_NAME"
        Me.SA_SYOHIN_NAME.HeaderText = "商品"
        Me.SA_SYOHIN_NAME.Name = "SA_SYOHIN_NAME"
        Me.SA_SYOHIN_NAME.Width = 54
        '
        'SA_SAGYO_NAME
        '
        Me.SA_SAGYO_NAME.DataPropertyName = "SAGYO_NAME"
        Me.SA_SAGYO_NAME.HeaderText = "作業"
        Me.SA_SAGYO_NAME.Name = "SA_SAGYO_NAME"
        Me.SA_SAGYO_NAME.Width = 54
        '
        'SA_SAGYO_NAME2
        '
        Me.SA_SAGYO_NAME2.DataPropertyName = "SAGYO_NAME2"
        Me.SA_SAGYO_NAME2.HeaderText = "作業詳細"
        Me.SA_SAGYO_NAME2.Name = "SA_SAGYO_NAME2"
        Me.SA_SAGYO_NAME2.Width = 78
        '
        'SA_SYASU
        '
        Me.SA_SYASU.DataPropertyName = "SYASU"
        Me.SA_SYASU.HeaderText = "車数"
        Me.SA_SYASU.Name = "SA_SYASU"
        Me.SA_SYASU.Width = 54
        '
        'SA_NINZU
        '
        Me.SA_NINZU.DataPropertyName = "NINZU"
        Me.SA_NINZU.HeaderText = "人数"
        Me.SA_NINZU.Name = "SA_NINZU"
        Me.SA_NINZU.Width = 54
        '
        'SA_KOSU
        '
        Me.SA_KOSU.DataPropertyName = "KOSU"
        Me.SA_KOSU.HeaderText = "個数"
        Me.SA_KOSU.Name = "SA_KOSU"
        Me.SA_KOSU.Width = 54
        '
        'SA_KOMENTO
        '
        Me.SA_KOMENTO.DataPropertyName = "KOMENTO"
        Me.SA_KOMENTO.HeaderText = "コメント"
        Me.SA_KOMENTO.Name = "SA_KOMENTO"
        Me.SA_KOMENTO.Width = 63
        '
        'BindingSource_G_SAGYO
        '
        Me.BindingSource_G_SAGYO.DataMember = "T_GENBA_SYOHIN"
        Me.BindingSource_G_SAGYO.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_G_SAGYO.Sort = "OYA ASC, VIEW_ORDER ASC"
        '
        'DataGridView_Main
        '
        Me.DataGridView_Main.AllowUserToAddRows = False
        Me.DataGridView_Main.AllowUserToDeleteRows = False
        Me.DataGridView_Main.AllowUserToOrderColumns = True
        Me.DataGridView_Main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Main.AutoGenerateColumns = False
        Me.DataGridView_Main.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Main.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.CHANGE_DAY, Me.SM_SYOHIN_CODE, Me.SM_OYA, Me.SM_OYA_CODE, Me.DataGridViewTextBoxColumn17, Me.SM_VIEW_ORDER, Me.SM_SYOHIN_NAME, Me.SM_SAGYO_NAME, Me.SM_SAGYO_NAME2, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.DataGridView_Main.DataSource = Me.BindingSource_SHO_Sel
        Me.DataGridView_Main.Location = New System.Drawing.Point(0, 46)
        Me.DataGridView_Main.MultiSelect = False
        Me.DataGridView_Main.Name = "DataGridView_Main"
        Me.DataGridView_Main.ReadOnly = True
        Me.DataGridView_Main.RowHeadersWidth = 20
        Me.DataGridView_Main.RowTemplate.Height = 21
        Me.DataGridView_Main.Size = New System.Drawing.Size(674, 134)
        Me.DataGridView_Main.TabIndex = 5
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 22
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn10.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 78
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "HISTORY_FLG"
        Me.DataGridViewTextBoxColumn11.HeaderText = "HISTORY_FLG"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 84
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DIVISION_FLG"
        Me.DataGridViewTextBoxColumn12.HeaderText = "使用"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 35
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 75
        '
        'CHANGE_DAY
        '
        Me.CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.CHANGE_DAY.Name = "CHANGE_DAY"
        Me.CHANGE_DAY.ReadOnly = True
        Me.CHANGE_DAY.Visible = False
        Me.CHANGE_DAY.Width = 85
        '
        'SM_SYOHIN_CODE
        '
        Me.SM_SYOHIN_CODE.DataPropertyName = "SYOHIN_CODE"
        Me.SM_SYOHIN_CODE.HeaderText = "管理コード"
        Me.SM_SYOHIN_CODE.Name = "SM_SYOHIN_CODE"
        Me.SM_SYOHIN_CODE.ReadOnly = True
        Me.SM_SYOHIN_CODE.Visible = False
        Me.SM_SYOHIN_CODE.Width = 62
        '
        'SM_OYA
        '
        Me.SM_OYA.DataPropertyName = "OYA"
        Me.SM_OYA.HeaderText = "分類"
        Me.SM_OYA.Name = "SM_OYA"
        Me.SM_OYA.ReadOnly = True
        Me.SM_OYA.Width = 54
        '
        'SM_OYA_CODE
        '
        Me.SM_OYA_CODE.DataPropertyName = "OYA_CODE"
        Me.SM_OYA_CODE.HeaderText = "OYA_CODE"
        Me.SM_OYA_CODE.Name = "SM_OYA_CODE"
        Me.SM_OYA_CODE.ReadOnly = True
        Me.SM_OYA_CODE.Visible = False
        Me.SM_OYA_CODE.Width = 88
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "DAY_CLASS"
        Me.DataGridViewTextBoxColumn17.HeaderText = "日区分"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 66
        '
        'SM_VIEW_ORDER
        '
        Me.SM_VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.SM_VIEW_ORDER.HeaderText = "表示順"
        Me.SM_VIEW_ORDER.Name = "SM_VIEW_ORDER"
        Me.SM_VIEW_ORDER.ReadOnly = True
        Me.SM_VIEW_ORDER.Visible = False
        Me.SM_VIEW_ORDER.Width = 66
        '
        'SM_SYOHIN_NAME
        '
        Me.SM_SYOHIN_NAME.DataPropertyName = "SYOHIN_NAME"
        Me.SM_SYOHIN_NAME.HeaderText = "商品名"
        Me.SM_SYOHIN_NAME.Name = "SM_SYOHIN_NAME"
        Me.SM_SYOHIN_NAME.ReadOnly = True
        Me.SM_SYOHIN_NAME.Width = 66
        '
        'SM_SAGYO_NAME
        '
        Me.SM_SAGYO_NAME.DataPropertyName = "SAGYO_NAME"
        Me.SM_SAGYO_NAME.HeaderText = "作業"
        Me.SM_SAGYO_NAME.Name = "SM_SAGYO_NAME"
        Me.SM_SAGYO_NAME.ReadOnly = True
        Me.SM_SAGYO_NAME.Width = 54
        '
        'SM_SAGYO_NAME2
        '
        Me.SM_SAGYO_NAME2.DataPropertyName = "SAGYO_NAME2"
        Me.SM_SAGYO_NAME2.HeaderText = "作業詳細"
        Me.SM_SAGYO_NAME2.Name = "SM_SAGYO_NAME2"
        Me.SM_SAGYO_NAME2.ReadOnly = True
        Me.SM_SAGYO_NAME2.Width = 78
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MONEY_KAI"
        Me.DataGridViewTextBoxColumn21.HeaderText = "買"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 42
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MONEY_URI"
        Me.DataGridViewTextBoxColumn22.HeaderText = "売"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 42
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MONEY_KAI_Zan"
        Me.DataGridViewTextBoxColumn23.HeaderText = "買残業単価"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 90
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MONEY_URI_Zan"
        Me.DataGridViewTextBoxColumn24.HeaderText = "売残業単価"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 90
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.DataGridViewTextBoxColumn25.HeaderText = "買遅刻単価"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 90
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MONEY_URI_Cikoku"
        Me.DataGridViewTextBoxColumn26.HeaderText = "売遅刻単価"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 90
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "DEF_S_TIME"
        Me.DataGridViewTextBoxColumn27.HeaderText = "開始時間"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 78
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "DEF_E_TIME"
        Me.DataGridViewTextBoxColumn28.HeaderText = "終了時間"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 78
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DataGridViewTextBoxColumn29.HeaderText = "拘束時間"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        Me.DataGridViewTextBoxColumn29.Width = 78
        '
        'BindingSource_SHO_Sel
        '
        Me.BindingSource_SHO_Sel.DataMember = "J_SYOHIN_MST"
        Me.BindingSource_SHO_Sel.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SHO_Sel.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_SHO_Sel.Sort = "OYA ASC, VIEW_ORDER ASC"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 12)
        Me.Label22.TabIndex = 230
        Me.Label22.Text = "商品で絞込"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Sagyo_Write
        '
        Me.Button_Sagyo_Write.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Sagyo_Write.Location = New System.Drawing.Point(285, 23)
        Me.Button_Sagyo_Write.Name = "Button_Sagyo_Write"
        Me.Button_Sagyo_Write.Size = New System.Drawing.Size(70, 23)
        Me.Button_Sagyo_Write.TabIndex = 4
        Me.Button_Sagyo_Write.Text = "作業登録"
        Me.Button_Sagyo_Write.UseVisualStyleBackColor = False
        '
        'TabControl_Yotei_Sel
        '
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage19)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage22)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage23)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage24)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage25)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage20)
        Me.TabControl_Yotei_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_Yotei_Sel.ItemSize = New System.Drawing.Size(60, 17)
        Me.TabControl_Yotei_Sel.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Yotei_Sel.Multiline = True
        Me.TabControl_Yotei_Sel.Name = "TabControl_Yotei_Sel"
        Me.TabControl_Yotei_Sel.SelectedIndex = 0
        Me.TabControl_Yotei_Sel.Size = New System.Drawing.Size(674, 25)
        Me.TabControl_Yotei_Sel.TabIndex = 2
        '
        'TabPage19
        '
        Me.TabPage19.Location = New System.Drawing.Point(4, 21)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(666, 0)
        Me.TabPage19.TabIndex = 11
        Me.TabPage19.Text = "車両"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Location = New System.Drawing.Point(4, 21)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(666, 0)
        Me.TabPage22.TabIndex = 12
        Me.TabPage22.Text = "社員"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Location = New System.Drawing.Point(4, 21)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(666, 0)
        Me.TabPage23.TabIndex = 13
        Me.TabPage23.Text = "スキル"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Location = New System.Drawing.Point(4, 21)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(666, 0)
        Me.TabPage24.TabIndex = 14
        Me.TabPage24.Text = "備品"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Location = New System.Drawing.Point(4, 21)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(666, 0)
        Me.TabPage25.TabIndex = 15
        Me.TabPage25.Text = "その他"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.Location = New System.Drawing.Point(4, 21)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(666, 0)
        Me.TabPage20.TabIndex = 16
        Me.TabPage20.Text = "出来高"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'ComboBox_Yotei_Sel
        '
        Me.ComboBox_Yotei_Sel.FormattingEnabled = True
        Me.ComboBox_Yotei_Sel.Location = New System.Drawing.Point(77, 25)
        Me.ComboBox_Yotei_Sel.Name = "ComboBox_Yotei_Sel"
        Me.ComboBox_Yotei_Sel.Size = New System.Drawing.Size(163, 20)
        Me.ComboBox_Yotei_Sel.TabIndex = 3
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TabControl_Tanka_Type)
        Me.TabPage3.Controls.Add(Me.TabControl_Mny_Sel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(674, 333)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "現場単価"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabControl_Tanka_Type
        '
        Me.TabControl_Tanka_Type.Controls.Add(Me.TabPage5)
        Me.TabControl_Tanka_Type.Controls.Add(Me.TabPage6)
        Me.TabControl_Tanka_Type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_Tanka_Type.Location = New System.Drawing.Point(0, 28)
        Me.TabControl_Tanka_Type.Name = "TabControl_Tanka_Type"
        Me.TabControl_Tanka_Type.SelectedIndex = 0
        Me.TabControl_Tanka_Type.Size = New System.Drawing.Size(674, 305)
        Me.TabControl_Tanka_Type.TabIndex = 2
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DataGridView1)
        Me.TabPage5.Controls.Add(Me.Panel4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(666, 280)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "単価台帳設定"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn30, Me.TYPE_S, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.BindingSource_SHO
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 32)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.RowHeadersWidth = 15
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(660, 245)
        Me.DataGridView1.TabIndex = 4
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 22
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn15.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 78
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SYOHIN_CODE"
        Me.DataGridViewTextBoxColumn16.HeaderText = "商品番号"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 59
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "HISTORY_FLG"
        Me.DataGridViewTextBoxColumn18.HeaderText = "HISTORY_FLG"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 84
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "DIVISION_FLG"
        Me.DataGridViewTextBoxColumn19.HeaderText = "使用可否"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 59
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn20.HeaderText = "登録日"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 47
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn30.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        Me.DataGridViewTextBoxColumn30.Width = 85
        '
        'TYPE_S
        '
        Me.TYPE_S.DataPropertyName = "TYPE_S"
        Me.TYPE_S.HeaderText = "単価タイプ"
        Me.TYPE_S.Name = "TYPE_S"
        Me.TYPE_S.ReadOnly = True
        Me.TYPE_S.Width = 80
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "OYA"
        Me.DataGridViewTextBoxColumn31.HeaderText = "属性"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 54
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "OYA_CODE"
        Me.DataGridViewTextBoxColumn32.HeaderText = "元番号"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 66
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "DAY_CLASS"
        Me.DataGridViewTextBoxColumn33.HeaderText = "日付区分"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 78
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "SYOHIN_NAME"
        Me.DataGridViewTextBoxColumn34.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 66
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "SAGYO_NAME"
        Me.DataGridViewTextBoxColumn35.HeaderText = "作業"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 54
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "SAGYO_NAME2"
        Me.DataGridViewTextBoxColumn36.HeaderText = "作業詳細"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 78
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "VIEW_ORDER"
        Me.DataGridViewTextBoxColumn37.HeaderText = "表示順"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 66
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MONEY_URI"
        Me.DataGridViewTextBoxColumn38.HeaderText = "売"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Width = 42
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "MONEY_URI_Zan"
        Me.DataGridViewTextBoxColumn39.HeaderText = "売残業単価"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 90
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "MONEY_URI_Cikoku"
        Me.DataGridViewTextBoxColumn40.HeaderText = "売遅刻単価"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 90
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "MONEY_URI_CyakuCyusi"
        Me.DataGridViewTextBoxColumn41.HeaderText = "売現着中止"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 90
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "MONEY_KAI"
        Me.DataGridViewTextBoxColumn42.HeaderText = "買"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Visible = False
        Me.DataGridViewTextBoxColumn42.Width = 42
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "MONEY_KAI_Zan"
        Me.DataGridViewTextBoxColumn43.HeaderText = "買残業単価"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 90
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.DataGridViewTextBoxColumn44.HeaderText = "買遅刻単価"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 90
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "MONEY_KAI_CyakuCyusi"
        Me.DataGridViewTextBoxColumn45.HeaderText = "買現着中止"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 90
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DataGridViewTextBoxColumn46.HeaderText = "実動時間"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 78
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "DEF_Yasumi_TIME"
        Me.DataGridViewTextBoxColumn47.HeaderText = "休憩時間"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 78
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "DEF_S_TIME"
        Me.DataGridViewTextBoxColumn48.HeaderText = "開始時間"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 78
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "DEF_E_TIME"
        Me.DataGridViewTextBoxColumn49.HeaderText = "終了時間"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 78
        '
        'BindingSource_SHO
        '
        Me.BindingSource_SHO.DataMember = "J_SYOHIN_MST"
        Me.BindingSource_SHO.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SHO.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_SHO.Sort = "OYA ASC, SYOHIN_NAME ASC, VIEW_ORDER ASC"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label43)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.ComboBox_Tanka_Type)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(660, 29)
        Me.Panel4.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(214, 6)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(267, 12)
        Me.Label43.TabIndex = 217
        Me.Label43.Text = "商品台帳で登録した基本単価(A-E)を補充します"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(4, 6)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(111, 12)
        Me.Label42.TabIndex = 216
        Me.Label42.Text = "商品台帳の基本単価"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Tanka_Type
        '
        Me.ComboBox_Tanka_Type.BackColor = System.Drawing.Color.White
        Me.ComboBox_Tanka_Type.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "TYPE_S", True))
        Me.ComboBox_Tanka_Type.FormattingEnabled = True
        Me.ComboBox_Tanka_Type.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Tanka_Type.Items.AddRange(New Object() {"A", "B", "C", "D", "E"})
        Me.ComboBox_Tanka_Type.Location = New System.Drawing.Point(121, 3)
        Me.ComboBox_Tanka_Type.MaxLength = 20
        Me.ComboBox_Tanka_Type.Name = "ComboBox_Tanka_Type"
        Me.ComboBox_Tanka_Type.Size = New System.Drawing.Size(87, 20)
        Me.ComboBox_Tanka_Type.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DataGridView_Tanka_List)
        Me.TabPage6.Controls.Add(Me.Panel_Tanka)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(666, 280)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "現場個別設定"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DataGridView_Tanka_List
        '
        Me.DataGridView_Tanka_List.AllowUserToAddRows = False
        Me.DataGridView_Tanka_List.AutoGenerateColumns = False
        Me.DataGridView_Tanka_List.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Tanka_List.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Tanka_List.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Tanka_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.SYOHIN_CODE, Me.HISTORY_FLG, Me.DIVISION_FLG, Me.ENTRY_DAY, Me.DataGridViewTextBoxColumn3, Me.OYA, Me.OYA_CODE, Me.DAY_CLASS, Me.VIEW_ORDER, Me.SYOHIN_NAME, Me.SAGYO_NAME, Me.SAGYO_NAME2, Me.MONEY_URI, Me.MONEY_URI_Zan, Me.MONEY_URI_Cikoku, Me.MONEY_URI_CyakuCyusi, Me.MONEY_KAI, Me.MONEY_KAI_Zan, Me.MONEY_KAI_Cikoku, Me.MONEY_KAI_CyakuCyusi, Me.DEF_KOUSOKU_TIME, Me.DEF_Yasumi_TIME, Me.DEF_S_TIME, Me.DEF_E_TIME})
        Me.DataGridView_Tanka_List.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Tanka_List.DataSource = Me.BindingSource_Tanka
        Me.DataGridView_Tanka_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Tanka_List.Location = New System.Drawing.Point(3, 31)
        Me.DataGridView_Tanka_List.Name = "DataGridView_Tanka_List"
        Me.DataGridView_Tanka_List.RowHeadersWidth = 15
        Me.DataGridView_Tanka_List.RowTemplate.Height = 21
        Me.DataGridView_Tanka_List.Size = New System.Drawing.Size(660, 246)
        Me.DataGridView_Tanka_List.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 22
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 78
        '
        'SYOHIN_CODE
        '
        Me.SYOHIN_CODE.DataPropertyName = "SYOHIN_CODE"
        Me.SYOHIN_CODE.HeaderText = "商品番号"
        Me.SYOHIN_CODE.Name = "SYOHIN_CODE"
        Me.SYOHIN_CODE.ReadOnly = True
        Me.SYOHIN_CODE.Width = 78
        '
        'HISTORY_FLG
        '
        Me.HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.HISTORY_FLG.Name = "HISTORY_FLG"
        Me.HISTORY_FLG.ReadOnly = True
        Me.HISTORY_FLG.Visible = False
        Me.HISTORY_FLG.Width = 103
        '
        'DIVISION_FLG
        '
        Me.DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.DIVISION_FLG.HeaderText = "使用可否"
        Me.DIVISION_FLG.Name = "DIVISION_FLG"
        Me.DIVISION_FLG.Visible = False
        Me.DIVISION_FLG.Width = 78
        '
        'ENTRY_DAY
        '
        Me.ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.ENTRY_DAY.HeaderText = "登録日"
        Me.ENTRY_DAY.Name = "ENTRY_DAY"
        Me.ENTRY_DAY.ReadOnly = True
        Me.ENTRY_DAY.Visible = False
        Me.ENTRY_DAY.Width = 66
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 104
        '
        'OYA
        '
        Me.OYA.DataPropertyName = "OYA"
        Me.OYA.HeaderText = "属性"
        Me.OYA.Name = "OYA"
        Me.OYA.ReadOnly = True
        Me.OYA.Width = 54
        '
        'OYA_CODE
        '
        Me.OYA_CODE.DataPropertyName = "OYA_CODE"
        Me.OYA_CODE.HeaderText = "元番号"
        Me.OYA_CODE.Name = "OYA_CODE"
        Me.OYA_CODE.ReadOnly = True
        Me.OYA_CODE.Width = 66
        '
        'DAY_CLASS
        '
        Me.DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.DAY_CLASS.HeaderText = "日付区分"
        Me.DAY_CLASS.Name = "DAY_CLASS"
        Me.DAY_CLASS.ReadOnly = True
        Me.DAY_CLASS.Width = 78
        '
        'VIEW_ORDER
        '
        Me.VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.VIEW_ORDER.HeaderText = "表示順"
        Me.VIEW_ORDER.Name = "VIEW_ORDER"
        Me.VIEW_ORDER.Width = 66
        '
        'SYOHIN_NAME
        '
        Me.SYOHIN_NAME.DataPropertyName = "SYOHIN_NAME"
        Me.SYOHIN_NAME.HeaderText = "商品名"
        Me.SYOHIN_NAME.Name = "SYOHIN_NAME"
        Me.SYOHIN_NAME.ReadOnly = True
        Me.SYOHIN_NAME.Width = 66
        '
        'SAGYO_NAME
        '
        Me.SAGYO_NAME.DataPropertyName = "SAGYO_NAME"
        Me.SAGYO_NAME.HeaderText = "作業"
        Me.SAGYO_NAME.Name = "SAGYO_NAME"
        Me.SAGYO_NAME.ReadOnly = True
        Me.SAGYO_NAME.Width = 54
        '
        'SAGYO_NAME2
        '
        Me.SAGYO_NAME2.DataPropertyName = "SAGYO_NAME2"
        Me.SAGYO_NAME2.HeaderText = "作業詳細"
        Me.SAGYO_NAME2.Name = "SAGYO_NAME2"
        Me.SAGYO_NAME2.ReadOnly = True
        Me.SAGYO_NAME2.Width = 78
        '
        'MONEY_URI
        '
        Me.MONEY_URI.DataPropertyName = "MONEY_URI"
        Me.MONEY_URI.HeaderText = "売"
        Me.MONEY_URI.Name = "MONEY_URI"
        Me.MONEY_URI.Width = 42
        '
        'MONEY_URI_Zan
        '
        Me.MONEY_URI_Zan.DataPropertyName = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.HeaderText = "売残業単価"
        Me.MONEY_URI_Zan.Name = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.Width = 90
        '
        'MONEY_URI_Cikoku
        '
        Me.MONEY_URI_Cikoku.DataPropertyName = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.HeaderText = "売遅刻単価"
        Me.MONEY_URI_Cikoku.Name = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.Width = 90
        '
        'MONEY_URI_CyakuCyusi
        '
        Me.MONEY_URI_CyakuCyusi.DataPropertyName = "MONEY_URI_CyakuCyusi"
        Me.MONEY_URI_CyakuCyusi.HeaderText = "売現着中止"
        Me.MONEY_URI_CyakuCyusi.Name = "MONEY_URI_CyakuCyusi"
        Me.MONEY_URI_CyakuCyusi.Width = 90
        '
        'MONEY_KAI
        '
        Me.MONEY_KAI.DataPropertyName = "MONEY_KAI"
        Me.MONEY_KAI.HeaderText = "買"
        Me.MONEY_KAI.Name = "MONEY_KAI"
        Me.MONEY_KAI.Visible = False
        Me.MONEY_KAI.Width = 42
        '
        'MONEY_KAI_Zan
        '
        Me.MONEY_KAI_Zan.DataPropertyName = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.HeaderText = "買残業単価"
        Me.MONEY_KAI_Zan.Name = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.Width = 90
        '
        'MONEY_KAI_Cikoku
        '
        Me.MONEY_KAI_Cikoku.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.HeaderText = "買遅刻単価"
        Me.MONEY_KAI_Cikoku.Name = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.Width = 90
        '
        'MONEY_KAI_CyakuCyusi
        '
        Me.MONEY_KAI_CyakuCyusi.DataPropertyName = "MONEY_KAI_CyakuCyusi"
        Me.MONEY_KAI_CyakuCyusi.HeaderText = "買現着中止"
        Me.MONEY_KAI_CyakuCyusi.Name = "MONEY_KAI_CyakuCyusi"
        Me.MONEY_KAI_CyakuCyusi.Width = 90
        '
        'DEF_KOUSOKU_TIME
        '
        Me.DEF_KOUSOKU_TIME.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.HeaderText = "実動時間"
        Me.DEF_KOUSOKU_TIME.Name = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.Width = 78
        '
        'DEF_Yasumi_TIME
        '
        Me.DEF_Yasumi_TIME.DataPropertyName = "DEF_Yasumi_TIME"
        Me.DEF_Yasumi_TIME.HeaderText = "休憩時間"
        Me.DEF_Yasumi_TIME.Name = "DEF_Yasumi_TIME"
        Me.DEF_Yasumi_TIME.Width = 78
        '
        'DEF_S_TIME
        '
        Me.DEF_S_TIME.DataPropertyName = "DEF_S_TIME"
        Me.DEF_S_TIME.HeaderText = "開始時間"
        Me.DEF_S_TIME.Name = "DEF_S_TIME"
        Me.DEF_S_TIME.Width = 78
        '
        'DEF_E_TIME
        '
        Me.DEF_E_TIME.DataPropertyName = "DEF_E_TIME"
        Me.DEF_E_TIME.HeaderText = "終了時間"
        Me.DEF_E_TIME.Name = "DEF_E_TIME"
        Me.DEF_E_TIME.Width = 78
        '
        'BindingSource_Tanka
        '
        Me.BindingSource_Tanka.DataMember = "J_SYOHIN_USE"
        Me.BindingSource_Tanka.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Tanka.Sort = "OYA ASC, VIEW_ORDER ASC"
        '
        'Panel_Tanka
        '
        Me.Panel_Tanka.Controls.Add(Me.Label44)
        Me.Panel_Tanka.Controls.Add(Me.Button_TYPE_COPY)
        Me.Panel_Tanka.Controls.Add(Me.Button_T_UP)
        Me.Panel_Tanka.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Tanka.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Tanka.Name = "Panel_Tanka"
        Me.Panel_Tanka.Size = New System.Drawing.Size(660, 28)
        Me.Panel_Tanka.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(238, 8)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(313, 12)
        Me.Label44.TabIndex = 219
        Me.Label44.Text = "会社別に商品単価を設定、商品台帳(A-E)より優先します"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_TYPE_COPY
        '
        Me.Button_TYPE_COPY.BackColor = System.Drawing.Color.White
        Me.Button_TYPE_COPY.Location = New System.Drawing.Point(8, 3)
        Me.Button_TYPE_COPY.Name = "Button_TYPE_COPY"
        Me.Button_TYPE_COPY.Size = New System.Drawing.Size(130, 23)
        Me.Button_TYPE_COPY.TabIndex = 1
        Me.Button_TYPE_COPY.Text = "単価Aから商品作成"
        Me.Button_TYPE_COPY.UseVisualStyleBackColor = False
        '
        'Button_T_UP
        '
        Me.Button_T_UP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_T_UP.Location = New System.Drawing.Point(160, 3)
        Me.Button_T_UP.Name = "Button_T_UP"
        Me.Button_T_UP.Size = New System.Drawing.Size(70, 23)
        Me.Button_T_UP.TabIndex = 2
        Me.Button_T_UP.Text = "単価登録"
        Me.Button_T_UP.UseVisualStyleBackColor = False
        '
        'TabControl_Mny_Sel
        '
        Me.TabControl_Mny_Sel.Controls.Add(Me.Tab_Tan_All)
        Me.TabControl_Mny_Sel.Controls.Add(Me.Tab_Tan_Car)
        Me.TabControl_Mny_Sel.Controls.Add(Me.Tab_Tan_Sya)
        Me.TabControl_Mny_Sel.Controls.Add(Me.Tab_Tan_Bihin)
        Me.TabControl_Mny_Sel.Controls.Add(Me.Tab_Tan_Skill)
        Me.TabControl_Mny_Sel.Controls.Add(Me.Tab_Tan_BU)
        Me.TabControl_Mny_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_Mny_Sel.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Mny_Sel.Name = "TabControl_Mny_Sel"
        Me.TabControl_Mny_Sel.SelectedIndex = 0
        Me.TabControl_Mny_Sel.Size = New System.Drawing.Size(674, 28)
        Me.TabControl_Mny_Sel.TabIndex = 1
        '
        'Tab_Tan_All
        '
        Me.Tab_Tan_All.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_All.Name = "Tab_Tan_All"
        Me.Tab_Tan_All.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Tan_All.Size = New System.Drawing.Size(666, 3)
        Me.Tab_Tan_All.TabIndex = 0
        Me.Tab_Tan_All.Text = "全て"
        Me.Tab_Tan_All.UseVisualStyleBackColor = True
        '
        'Tab_Tan_Car
        '
        Me.Tab_Tan_Car.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_Car.Name = "Tab_Tan_Car"
        Me.Tab_Tan_Car.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Tan_Car.Size = New System.Drawing.Size(666, 3)
        Me.Tab_Tan_Car.TabIndex = 1
        Me.Tab_Tan_Car.Text = "車両"
        Me.Tab_Tan_Car.UseVisualStyleBackColor = True
        '
        'Tab_Tan_Sya
        '
        Me.Tab_Tan_Sya.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_Sya.Name = "Tab_Tan_Sya"
        Me.Tab_Tan_Sya.Size = New System.Drawing.Size(666, 3)
        Me.Tab_Tan_Sya.TabIndex = 2
        Me.Tab_Tan_Sya.Text = "社員"
        Me.Tab_Tan_Sya.UseVisualStyleBackColor = True
        '
        'Tab_Tan_Bihin
        '
        Me.Tab_Tan_Bihin.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_Bihin.Name = "Tab_Tan_Bihin"

    End Sub

End Class
