Partial Class Form_TorihikiSaki
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(3, 32)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.RowHeadersWidth = 15
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(641, 317)
        Me.DataGridView1.TabIndex = 2
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 22
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn8.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 78
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SYOHIN_CODE"
        Me.DataGridViewTextBoxColumn9.HeaderText = "商品番号"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 59
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "HISTORY_FLG"
        Me.DataGridViewTextBoxColumn10.HeaderText = "HISTORY_FLG"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 84
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DIVISION_FLG"
        Me.DataGridViewTextBoxColumn11.HeaderText = "使用可否"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 59
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn12.HeaderText = "登録日"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 47
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn13.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 85
        '
        'TYPE_S
        '
        Me.TYPE_S.DataPropertyName = "TYPE_S"
        Me.TYPE_S.HeaderText = "単価タイプ"
        Me.TYPE_S.Name = "TYPE_S"
        Me.TYPE_S.ReadOnly = True
        Me.TYPE_S.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "OYA"
        Me.DataGridViewTextBoxColumn14.HeaderText = "属性"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 54
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "OYA_CODE"
        Me.DataGridViewTextBoxColumn15.HeaderText = "元番号"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 66
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "DAY_CLASS"
        Me.DataGridViewTextBoxColumn16.HeaderText = "日付区分"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 78
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SYOHIN_NAME"
        Me.DataGridViewTextBoxColumn17.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 66
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SAGYO_NAME"
        Me.DataGridViewTextBoxColumn18.HeaderText = "作業"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 54
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "SAGYO_NAME2"
        Me.DataGridViewTextBoxColumn19.HeaderText = "作業詳細"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 78
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "VIEW_ORDER"
        Me.DataGridViewTextBoxColumn20.HeaderText = "表示順"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 66
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MONEY_URI"
        Me.DataGridViewTextBoxColumn21.HeaderText = "売"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 42
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MONEY_URI_Zan"
        Me.DataGridViewTextBoxColumn22.HeaderText = "売残業単価"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 90
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MONEY_URI_Cikoku"
        Me.DataGridViewTextBoxColumn23.HeaderText = "売遅刻単価"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 90
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MONEY_URI_CyakuCyusi"
        Me.DataGridViewTextBoxColumn24.HeaderText = "売現着中止"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 90
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MONEY_KAI"
        Me.DataGridViewTextBoxColumn25.HeaderText = "買"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 42
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MONEY_KAI_Zan"
        Me.DataGridViewTextBoxColumn26.HeaderText = "買残業単価"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 90
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.DataGridViewTextBoxColumn27.HeaderText = "買遅刻単価"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 90
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MONEY_KAI_CyakuCyusi"
        Me.DataGridViewTextBoxColumn28.HeaderText = "買現着中止"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 90
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DataGridViewTextBoxColumn29.HeaderText = "実動時間"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 78
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "DEF_Yasumi_TIME"
        Me.DataGridViewTextBoxColumn30.HeaderText = "休憩時間"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 78
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "DEF_S_TIME"
        Me.DataGridViewTextBoxColumn31.HeaderText = "開始時間"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 78
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "DEF_E_TIME"
        Me.DataGridViewTextBoxColumn32.HeaderText = "終了時間"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 78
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
        'BindingSource_SHO
        '
        Me.BindingSource_SHO.DataMember = "J_SYOHIN_MST"
        Me.BindingSource_SHO.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SHO.Filter = ""
        Me.BindingSource_SHO.Sort = "OYA ASC, SYOHIN_NAME ASC, VIEW_ORDER ASC"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.TextBox_Cnt1)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.ComboBox_Tanka_Type)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(641, 29)
        Me.Panel2.TabIndex = 1
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(4, 6)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 12)
        Me.Label54.TabIndex = 227
        Me.Label54.Text = "件数"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Cnt1
        '
        Me.TextBox_Cnt1.BackColor = System.Drawing.Color.White
        Me.TextBox_Cnt1.Location = New System.Drawing.Point(34, 3)
        Me.TextBox_Cnt1.Name = "TextBox_Cnt1"
        Me.TextBox_Cnt1.ReadOnly = True
        Me.TextBox_Cnt1.Size = New System.Drawing.Size(40, 19)
        Me.TextBox_Cnt1.TabIndex = 220
        Me.TextBox_Cnt1.TabStop = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(286, 5)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(267, 12)
        Me.Label43.TabIndex = 217
        Me.Label43.Text = "商品台帳で登録した基本単価(A-E)を補充します"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(76, 5)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(111, 12)
        Me.Label42.TabIndex = 216
        Me.Label42.Text = "商品台帳の基本単価"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Tanka_Type
        '
        Me.ComboBox_Tanka_Type.BackColor = System.Drawing.Color.White
        Me.ComboBox_Tanka_Type.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TYPE_S", True))
        Me.ComboBox_Tanka_Type.FormattingEnabled = True
        Me.ComboBox_Tanka_Type.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Tanka_Type.Items.AddRange(New Object() {"A", "B", "C", "D", "E"})
        Me.ComboBox_Tanka_Type.Location = New System.Drawing.Point(193, 2)
        Me.ComboBox_Tanka_Type.MaxLength = 20
        Me.ComboBox_Tanka_Type.Name = "ComboBox_Tanka_Type"
        Me.ComboBox_Tanka_Type.Size = New System.Drawing.Size(87, 20)
        Me.ComboBox_Tanka_Type.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView_Tanka_List)
        Me.TabPage2.Controls.Add(Me.Panel_Syohin_Head)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(647, 352)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "会社個別設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView_Tanka_List
        '
        Me.DataGridView_Tanka_List.AllowUserToAddRows = False
        Me.DataGridView_Tanka_List.AutoGenerateColumns = False
        Me.DataGridView_Tanka_List.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Tanka_List.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Tanka_List.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView_Tanka_List.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Tanka_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.JISYACODEDataGridViewTextBoxColumn1, Me.SYOHIN_CODE, Me.HISTORY_FLG, Me.DIVISION_FLG, Me.ENTRY_DAY, Me.DataGridViewTextBoxColumn1, Me.OYA, Me.OYA_CODE, Me.DAY_CLASS, Me.SYOHIN_NAME, Me.SAGYO_NAME, Me.SAGYO_NAME2, Me.VIEW_ORDER, Me.MONEY_URI, Me.MONEY_URI_Zan, Me.MONEY_URI_Cikoku, Me.MONEY_URI_CyakuCyusi, Me.MONEY_KAI, Me.MONEY_KAI_Zan, Me.MONEY_KAI_Cikoku, Me.MONEY_KAI_CyakuCyusi, Me.DEF_KOUSOKU_TIME, Me.DEF_Yasumi_TIME, Me.DEF_S_TIME, Me.DEF_E_TIME})
        Me.DataGridView_Tanka_List.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Tanka_List.DataSource = Me.BindingSource_Tanka
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Tanka_List.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView_Tanka_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Tanka_List.Location = New System.Drawing.Point(3, 32)
        Me.DataGridView_Tanka_List.Name = "DataGridView_Tanka_List"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Tanka_List.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView_Tanka_List.RowHeadersWidth = 15
        Me.DataGridView_Tanka_List.RowTemplate.Height = 21
        Me.DataGridView_Tanka_List.Size = New System.Drawing.Size(641, 317)
        Me.DataGridView_Tanka_List.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        Me.IDDataGridViewTextBoxColumn1.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn1
        '
        Me.JISYACODEDataGridViewTextBoxColumn1.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn1.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn1.Name = "JISYACODEDataGridViewTextBoxColumn1"
        Me.JISYACODEDataGridViewTextBoxColumn1.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn1.Width = 78
        '
        'SYOHIN_CODE
        '
        Me.SYOHIN_CODE.DataPropertyName = "SYOHIN_CODE"
        Me.SYOHIN_CODE.HeaderText = "商品番号"
        Me.SYOHIN_CODE.Name = "SYOHIN_CODE"
        Me.SYOHIN_CODE.ReadOnly = True
        Me.SYOHIN_CODE.Visible = False
        Me.SYOHIN_CODE.Width = 59
        '
        'HISTORY_FLG
        '
        Me.HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.HISTORY_FLG.Name = "HISTORY_FLG"
        Me.HISTORY_FLG.ReadOnly = True
        Me.HISTORY_FLG.Visible = False
        Me.HISTORY_FLG.Width = 84
        '
        'DIVISION_FLG
        '
        Me.DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.DIVISION_FLG.HeaderText = "使用可否"
        Me.DIVISION_FLG.Name = "DIVISION_FLG"
        Me.DIVISION_FLG.Visible = False
        Me.DIVISION_FLG.Width = 59
        '
        'ENTRY_DAY
        '
        Me.ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.ENTRY_DAY.HeaderText = "登録日"
        Me.ENTRY_DAY.Name = "ENTRY_DAY"
        Me.ENTRY_DAY.ReadOnly = True
        Me.ENTRY_DAY.Visible = False
        Me.ENTRY_DAY.Width = 47
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 85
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
        'VIEW_ORDER
        '
        Me.VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.VIEW_ORDER.HeaderText = "表示順"
        Me.VIEW_ORDER.Name = "VIEW_ORDER"
        Me.VIEW_ORDER.Width = 66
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
        'Panel_Syohin_Head
        '
        Me.Panel_Syohin_Head.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Syohin_Head.Controls.Add(Me.Label45)
        Me.Panel_Syohin_Head.Controls.Add(Me.TextBox_Cnt2)
        Me.Panel_Syohin_Head.Controls.Add(Me.Label44)
        Me.Panel_Syohin_Head.Controls.Add(Me.Button_TYPE_COPY)
        Me.Panel_Syohin_Head.Controls.Add(Me.Button_T_UP)
        Me.Panel_Syohin_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Syohin_Head.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Syohin_Head.Name = "Panel_Syohin_Head"
        Me.Panel_Syohin_Head.Size = New System.Drawing.Size(641, 29)
        Me.Panel_Syohin_Head.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(4, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 12)
        Me.Label45.TabIndex = 228
        Me.Label45.Text = "件数"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Cnt2
        '
        Me.TextBox_Cnt2.BackColor = System.Drawing.Color.White
        Me.TextBox_Cnt2.Location = New System.Drawing.Point(34, 3)
        Me.TextBox_Cnt2.Name = "TextBox_Cnt2"
        Me.TextBox_Cnt2.ReadOnly = True
        Me.TextBox_Cnt2.Size = New System.Drawing.Size(40, 19)
        Me.TextBox_Cnt2.TabIndex = 219
        Me.TextBox_Cnt2.TabStop = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(304, 6)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(313, 12)
        Me.Label44.TabIndex = 218
        Me.Label44.Text = "会社別に商品単価を設定、商品台帳(A-E)より優先します"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_TYPE_COPY
        '
        Me.Button_TYPE_COPY.BackColor = System.Drawing.Color.White
        Me.Button_TYPE_COPY.Location = New System.Drawing.Point(76, 1)
        Me.Button_TYPE_COPY.Name = "Button_TYPE_COPY"
        Me.Button_TYPE_COPY.Size = New System.Drawing.Size(130, 23)
        Me.Button_TYPE_COPY.TabIndex = 1
        Me.Button_TYPE_COPY.Text = "単価Aから商品作成"
        Me.Button_TYPE_COPY.UseVisualStyleBackColor = False
        '
        'Button_T_UP
        '
        Me.Button_T_UP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_T_UP.Location = New System.Drawing.Point(221, 1)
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
        Me.TabControl_Mny_Sel.Size = New System.Drawing.Size(655, 23)
        Me.TabControl_Mny_Sel.TabIndex = 1
        '
        'Tab_Tan_All
        '
        Me.Tab_Tan_All.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_All.Name = "Tab_Tan_All"
        Me.Tab_Tan_All.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Tan_All.Size = New System.Drawing.Size(647, 0)
        Me.Tab_Tan_All.TabIndex = 0
        Me.Tab_Tan_All.Text = "全て"
        Me.Tab_Tan_All.UseVisualStyleBackColor = True
        '
        'Tab_Tan_Car
        '
        Me.Tab_Tan_Car.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_Car.Name = "Tab_Tan_Car"
        Me.Tab_Tan_Car.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Tan_Car.Size = New System.Drawing.Size(647, 0)
        Me.Tab_Tan_Car.TabIndex = 1
        Me.Tab_Tan_Car.Text = "車両"
        Me.Tab_Tan_Car.UseVisualStyleBackColor = True
        '
        'Tab_Tan_Sya
        '
        Me.Tab_Tan_Sya.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_Sya.Name = "Tab_Tan_Sya"
        Me.Tab_Tan_Sya.Size = New System.Drawing.Size(647, 0)
        Me.Tab_Tan_Sya.TabIndex = 2
        Me.Tab_Tan_Sya.Text = "社員"
        Me.Tab_Tan_Sya.UseVisualStyleBackColor = True
        '
        'Tab_Tan_Bihin
        '
        Me.Tab_Tan_Bihin.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_Bihin.Name = "Tab_Tan_Bihin"
        Me.Tab_Tan_Bihin.Size = New System.Drawing.Size(647, 0)
        Me.Tab_Tan_Bihin.TabIndex = 3
        Me.Tab_Tan_Bihin.Text = "備品"
        Me.Tab_Tan_Bihin.UseVisualStyleBackColor = True
        '
        'Tab_Tan_Skill
        '
        Me.Tab_Tan_Skill.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_Skill.Name = "Tab_Tan_Skill"
        Me.Tab_Tan_Skill.Size = New System.Drawing.Size(647, 0)
        Me.Tab_Tan_Skill.TabIndex = 4
        Me.Tab_Tan_Skill.Text = "スキル"
        Me.Tab_Tan_Skill.UseVisualStyleBackColor = True
        '
        'Tab_Tan_BU
        '
        Me.Tab_Tan_BU.Location = New System.Drawing.Point(4, 21)
        Me.Tab_Tan_BU.Name = "Tab_Tan_BU"
        Me.Tab_Tan_BU.Size = New System.Drawing.Size(647, 0)
        Me.Tab_Tan_BU.TabIndex = 5
        Me.Tab_Tan_BU.Text = "出来高"
        Me.Tab_Tan_BU.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.DataGridView_T_Genba)
        Me.TabPage16.Controls.Add(Me.Panel_Gen_Head)
        Me.TabPage16.Location = New System.Drawing.Point(4, 21)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(655, 400)
        Me.TabPage16.TabIndex = 4
        Me.TabPage16.Text = "　現場　"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'DataGridView_T_Genba
        '
        Me.DataGridView_T_Genba.AllowUserToAddRows = False
        Me.DataGridView_T_Genba.AllowUserToDeleteRows = False
        Me.DataGridView_T_Genba.AllowUserToOrderColumns = True
        Me.DataGridView_T_Genba.AutoGenerateColumns = False
        Me.DataGridView_T_Genba.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_T_Genba.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_T_Genba.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_T_Genba.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_T_Genba.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GENBACODEDataGridViewTextBoxColumn, Me.GENBANAMEDataGridViewTextBoxColumn, Me.GENBASTATUSDataGridViewTextBoxColumn, Me.ENTRYDAYDataGridViewTextBoxColumn1, Me.GENBAJYUSYODataGridViewTextBoxColumn, Me.SYUGOUJYUSYODataGridViewTextBoxColumn, Me.GENBABIKOUDataGridViewTextBoxColumn, Me.TORIHIKICODEDataGridViewTextBoxColumn1, Me.HISTORYFLGDataGridViewTextBoxColumn1, Me.DIVISIONFLGDataGridViewTextBoxColumn1, Me.CHANGEDAYDataGridViewTextBoxColumn1})
        Me.DataGridView_T_Genba.DataSource = Me.BindingSource_Genba
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_T_Genba.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView_T_Genba.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_T_Genba.Location = New System.Drawing.Point(0, 31)
        Me.DataGridView_T_Genba.Name = "DataGridView_T_Genba"
        Me.DataGridView_T_Genba.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_T_Genba.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView_T_Genba.RowHeadersWidth = 15
        Me.DataGridView_T_Genba.RowTemplate.Height = 21
        Me.DataGridView_T_Genba.Size = New System.Drawing.Size(655, 369)
        Me.DataGridView_T_Genba.TabIndex = 2
        '
        'GENBACODEDataGridViewTextBoxColumn
        '
        Me.GENBACODEDataGridViewTextBoxColumn.DataPropertyName = "GENBA_CODE"
        Me.GENBACODEDataGridViewTextBoxColumn.HeaderText = "現場コード"
        Me.GENBACODEDataGridViewTextBoxColumn.Name = "GENBACODEDataGridViewTextBoxColumn"
        Me.GENBACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBACODEDataGridViewTextBoxColumn.Width = 81
        '
        'GENBANAMEDataGridViewTextBoxColumn
        '
        Me.GENBANAMEDataGridViewTextBoxColumn.DataPropertyName = "GENBA_NAME"
        Me.GENBANAMEDataGridViewTextBoxColumn.HeaderText = "現場名"
        Me.GENBANAMEDataGridViewTextBoxColumn.Name = "GENBANAMEDataGridViewTextBoxColumn"
        Me.GENBANAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBANAMEDataGridViewTextBoxColumn.Width = 66
        '
        'GENBASTATUSDataGridViewTextBoxColumn
        '
        Me.GENBASTATUSDataGridViewTextBoxColumn.DataPropertyName = "GENBA_STATUS"
        Me.GENBASTATUSDataGridViewTextBoxColumn.HeaderText = "稼動状況"
        Me.GENBASTATUSDataGridViewTextBoxColumn.Name = "GENBASTATUSDataGridViewTextBoxColumn"
        Me.GENBASTATUSDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBASTATUSDataGridViewTextBoxColumn.Width = 78
        '
        'ENTRYDAYDataGridViewTextBoxColumn1
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn1.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.HeaderText = "登録日"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Name = "ENTRYDAYDataGridViewTextBoxColumn1"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Width = 66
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
        'GENBABIKOUDataGridViewTextBoxColumn
        '
        Me.GENBABIKOUDataGridViewTextBoxColumn.DataPropertyName = "GENBA_BIKOU"
        Me.GENBABIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.GENBABIKOUDataGridViewTextBoxColumn.Name = "GENBABIKOUDataGridViewTextBoxColumn"
        Me.GENBABIKOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBABIKOUDataGridViewTextBoxColumn.Width = 54
        '
        'TORIHIKICODEDataGridViewTextBoxColumn1
        '
        Me.TORIHIKICODEDataGridViewTextBoxColumn1.DataPropertyName = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn1.HeaderText = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn1.Name = "TORIHIKICODEDataGridViewTextBoxColumn1"
        Me.TORIHIKICODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.TORIHIKICODEDataGridViewTextBoxColumn1.Visible = False
        Me.TORIHIKICODEDataGridViewTextBoxColumn1.Width = 112
        '
        'HISTORYFLGDataGridViewTextBoxColumn1
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn1.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Name = "HISTORYFLGDataGridViewTextBoxColumn1"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Width = 103
        '
        'DIVISIONFLGDataGridViewTextBoxColumn1
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Name = "DIVISIONFLGDataGridViewTextBoxColumn1"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Width = 103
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
        'BindingSource_Genba
        '
        Me.BindingSource_Genba.DataMember = "T_GENBA"
        Me.BindingSource_Genba.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Genba.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_Genba.Sort = "GENBA_NAME ASC"
        '
        'Panel_Gen_Head
        '
        Me.Panel_Gen_Head.Controls.Add(Me.Button2)
        Me.Panel_Gen_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Gen_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Gen_Head.Name = "Panel_Gen_Head"
        Me.Panel_Gen_Head.Size = New System.Drawing.Size(655, 31)
        Me.Panel_Gen_Head.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(577, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "現場追加"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.DataGridView_NITEI_VIEW)
        Me.TabPage20.Controls.Add(Me.Panel1)
        Me.TabPage20.Controls.Add(Me.Panel3)
        Me.TabPage20.Location = New System.Drawing.Point(4, 21)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(655, 400)
        Me.TabPage20.TabIndex = 7
        Me.TabPage20.Text = "日程一覧"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'DataGridView_NITEI_VIEW
        '
        Me.DataGridView_NITEI_VIEW.AllowUserToAddRows = False
        Me.DataGridView_NITEI_VIEW.AllowUserToDeleteRows = False
        Me.DataGridView_NITEI_VIEW.AllowUserToOrderColumns = True
        Me.DataGridView_NITEI_VIEW.AutoGenerateColumns = False
        Me.DataGridView_NITEI_VIEW.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_NITEI_VIEW.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_NITEI_VIEW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_NITEI_VIEW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.NV_NITEI_CODE, Me.NV_SET_DAY, Me.NV_DAY_CLASS, Me.NV_TIME_START, Me.NV_TIME_END, Me.NV_TORIHIKI_CODE, Me.NV_GENBA_CODE, Me.NV_HISTORY_FLG, Me.NV_DIVISION_FLG, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.NV_GENBA_JYUSYO, Me.NV_SYUGOU_JYUSYO, Me.NGTANTOUNAME2DataGridViewTextBoxColumn1, Me.NGTANTOUNAME3DataGridViewTextBoxColumn1, Me.NYOTEININZUCntDataGridViewTextBoxColumn1, Me.NYOTEICARCntDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.NGTANTOUNAME1DataGridViewTextBoxColumn1, Me.NGENBABIKOUDataGridViewTextBoxColumn1, Me.NV_GENBA_END_FLG, Me.N_END_STATE, Me.NV_TORIHIKI_END_FLG, Me.TORIHIKI_SEIKYU_FLG, Me.NV_SYAIN_END_FLG, Me.SEIKYUKOMENTODataGridViewTextBoxColumn, Me.SEIKYU_KINGAKU, Me.SIHARAI_KINGAKU})
        Me.DataGridView_NITEI_VIEW.DataSource = Me.BindingSource_NITEI_MST
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_NITEI_VIEW.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_NITEI_VIEW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_NITEI_VIEW.Location = New System.Drawing.Point(0, 159)
        Me.DataGridView_NITEI_VIEW.MultiSelect = False
        Me.DataGridView_NITEI_VIEW.Name = "DataGridView_NITEI_VIEW"
        Me.DataGridView_NITEI_VIEW.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_NITEI_VIEW.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView_NITEI_VIEW.RowHeadersWidth = 15
        Me.DataGridView_NITEI_VIEW.RowTemplate.Height = 21
        Me.DataGridView_NITEI_VIEW.Size = New System.Drawing.Size(655, 214)
        Me.DataGridView_NITEI_VIEW.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 22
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
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ENTRY_DAY"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 94
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 104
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
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TORIHIKI_NAME"
        Me.DataGridViewTextBoxColumn5.HeaderText = "会社"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 54
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "GENBA_NAME"
        Me.DataGridViewTextBoxColumn6.HeaderText = "現場"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 54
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
    End Sub

End Class
