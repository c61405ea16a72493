Partial Class Form_SYAIN
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(183, 46)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 12)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "TEL"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_OYA_TEL", True))
        Me.TextBox22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox22.Location = New System.Drawing.Point(214, 43)
        Me.TextBox22.MaxLength = 20
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(97, 19)
        Me.TextBox22.TabIndex = 9
        Me.TextBox22.Text = "0000-00-0000"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(4, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 12)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "氏名ﾌﾘｶﾞﾅ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_OYA_FURI", True))
        Me.TextBox23.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox23.Location = New System.Drawing.Point(70, 43)
        Me.TextBox23.MaxLength = 20
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(83, 19)
        Me.TextBox23.TabIndex = 7
        Me.TextBox23.Text = "ヤマダ　タロウ"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(35, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 12)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "氏名"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_OYA_NAME", True))
        Me.TextBox24.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox24.Location = New System.Drawing.Point(70, 18)
        Me.TextBox24.MaxLength = 20
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(83, 19)
        Me.TextBox24.TabIndex = 6
        Me.TextBox24.Text = "山田　　　太郎"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.TextBox30)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.TextBox29)
        Me.GroupBox4.Controls.Add(Me.TextBox21)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.TextBox20)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.TextBox18)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 10)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(691, 65)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "緊急連絡先"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(183, 21)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 77
        Me.Label35.Text = "携帯"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KINKYU_KEITAI", True))
        Me.TextBox30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox30.Location = New System.Drawing.Point(214, 18)
        Me.TextBox30.MaxLength = 20
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(97, 19)
        Me.TextBox30.TabIndex = 3
        Me.TextBox30.Text = "0000-00-0000"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 43)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 12)
        Me.Label34.TabIndex = 75
        Me.Label34.Text = "氏名ﾌﾘｶﾞﾅ"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(344, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "関係"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KINKYU_FURI", True))
        Me.TextBox29.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox29.Location = New System.Drawing.Point(70, 40)
        Me.TextBox29.MaxLength = 20
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(83, 19)
        Me.TextBox29.TabIndex = 2
        Me.TextBox29.Text = "ヤマダ　タロウ"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KINKYU_KANKEI", True))
        Me.TextBox21.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox21.Location = New System.Drawing.Point(379, 18)
        Me.TextBox21.MaxLength = 50
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(142, 19)
        Me.TextBox21.TabIndex = 5
        Me.TextBox21.Text = "1234567"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(183, 43)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 12)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "TEL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KINKYU_TEL", True))
        Me.TextBox20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox20.Location = New System.Drawing.Point(214, 40)
        Me.TextBox20.MaxLength = 20
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(97, 19)
        Me.TextBox20.TabIndex = 4
        Me.TextBox20.Text = "0000-00-0000"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(35, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = "氏名"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KINKYU_NAME", True))
        Me.TextBox18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox18.Location = New System.Drawing.Point(70, 18)
        Me.TextBox18.MaxLength = 20
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(83, 19)
        Me.TextBox18.TabIndex = 1
        Me.TextBox18.Text = "山田　　　太郎"
        '
        '予定
        '
        Me.予定.Controls.Add(Me.TabControl1)
        Me.予定.Controls.Add(Me.GroupBox7)
        Me.予定.Controls.Add(Me.GroupBox6)
        Me.予定.Location = New System.Drawing.Point(4, 21)
        Me.予定.Name = "予定"
        Me.予定.Size = New System.Drawing.Size(753, 338)
        Me.予定.TabIndex = 7
        Me.予定.Text = "　予定　"
        Me.予定.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage22)
        Me.TabControl1.Controls.Add(Me.TabPage23)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 106)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(753, 232)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.DataGridView_Yotei)
        Me.TabPage22.Controls.Add(Me.Panel_Yotei)
        Me.TabPage22.Location = New System.Drawing.Point(4, 21)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(745, 207)
        Me.TabPage22.TabIndex = 0
        Me.TabPage22.Text = "社員予定"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'DataGridView_Yotei
        '
        Me.DataGridView_Yotei.AllowUserToAddRows = False
        Me.DataGridView_Yotei.AllowUserToDeleteRows = False
        Me.DataGridView_Yotei.AllowUserToOrderColumns = True
        Me.DataGridView_Yotei.AutoGenerateColumns = False
        Me.DataGridView_Yotei.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Yotei.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Yotei.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SYAIN_NAME, Me.SYAINCODEDataGridViewTextBoxColumn, Me.SYOTEICODEDataGridViewTextBoxColumn, Me.HISTORYFLGDataGridViewTextBoxColumn, Me.ENTRYDAYDataGridViewTextBoxColumn, Me.SETDAYDataGridViewTextBoxColumn, Me.SYYOUBIDataGridViewTextBoxColumn, Me.SYDAYCLASSDataGridViewTextBoxColumn, Me.SY_YOTEI_FLG1, Me.SYYOTEIFLG2DataGridViewTextBoxColumn, Me.SYDAYBIKOUDataGridViewTextBoxColumn, Me.SYAIN_END_FLG, Me.SYAIN_SHIME_FLG, Me.NITEI_CODE})
        Me.DataGridView_Yotei.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Yotei.DataSource = Me.BindingSource_S_YOTEI
        Me.DataGridView_Yotei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Yotei.Location = New System.Drawing.Point(3, 34)
        Me.DataGridView_Yotei.MultiSelect = False
        Me.DataGridView_Yotei.Name = "DataGridView_Yotei"
        Me.DataGridView_Yotei.RowHeadersWidth = 20
        Me.DataGridView_Yotei.RowTemplate.Height = 21
        Me.DataGridView_Yotei.Size = New System.Drawing.Size(739, 170)
        Me.DataGridView_Yotei.TabIndex = 5
        '
        'SYAIN_NAME
        '
        Me.SYAIN_NAME.DataPropertyName = "SYAIN_NAME"
        Me.SYAIN_NAME.HeaderText = "SYAIN_NAME"
        Me.SYAIN_NAME.Name = "SYAIN_NAME"
        Me.SYAIN_NAME.Visible = False
        Me.SYAIN_NAME.Width = 80
        '
        'SYAINCODEDataGridViewTextBoxColumn
        '
        Me.SYAINCODEDataGridViewTextBoxColumn.DataPropertyName = "SYAIN_CODE"
        Me.SYAINCODEDataGridViewTextBoxColumn.HeaderText = "SYAIN_CODE"
        Me.SYAINCODEDataGridViewTextBoxColumn.Name = "SYAINCODEDataGridViewTextBoxColumn"
        Me.SYAINCODEDataGridViewTextBoxColumn.Visible = False
        Me.SYAINCODEDataGridViewTextBoxColumn.Width = 79
        '
        'SYOTEICODEDataGridViewTextBoxColumn
        '
        Me.SYOTEICODEDataGridViewTextBoxColumn.DataPropertyName = "S_YOTEI_CODE"
        Me.SYOTEICODEDataGridViewTextBoxColumn.HeaderText = "S_YOTEI_CODE"
        Me.SYOTEICODEDataGridViewTextBoxColumn.Name = "SYOTEICODEDataGridViewTextBoxColumn"
        Me.SYOTEICODEDataGridViewTextBoxColumn.Visible = False
        Me.SYOTEICODEDataGridViewTextBoxColumn.Width = 89
        '
        'HISTORYFLGDataGridViewTextBoxColumn
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn.Name = "HISTORYFLGDataGridViewTextBoxColumn"
        Me.HISTORYFLGDataGridViewTextBoxColumn.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn.Width = 84
        '
        'ENTRYDAYDataGridViewTextBoxColumn
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn.Name = "ENTRYDAYDataGridViewTextBoxColumn"
        Me.ENTRYDAYDataGridViewTextBoxColumn.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn.Width = 75
        '
        'SETDAYDataGridViewTextBoxColumn
        '
        Me.SETDAYDataGridViewTextBoxColumn.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn.HeaderText = "日付"
        Me.SETDAYDataGridViewTextBoxColumn.Name = "SETDAYDataGridViewTextBoxColumn"
        Me.SETDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.SETDAYDataGridViewTextBoxColumn.Width = 54
        '
        'SYYOUBIDataGridViewTextBoxColumn
        '
        Me.SYYOUBIDataGridViewTextBoxColumn.DataPropertyName = "SY_YOUBI"
        Me.SYYOUBIDataGridViewTextBoxColumn.HeaderText = "SY_YOUBI"
        Me.SYYOUBIDataGridViewTextBoxColumn.Name = "SYYOUBIDataGridViewTextBoxColumn"
        Me.SYYOUBIDataGridViewTextBoxColumn.Visible = False
        Me.SYYOUBIDataGridViewTextBoxColumn.Width = 82
        '
        'SYDAYCLASSDataGridViewTextBoxColumn
        '
        Me.SYDAYCLASSDataGridViewTextBoxColumn.DataPropertyName = "SY_DAY_CLASS"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.HeaderText = "区分"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.Name = "SYDAYCLASSDataGridViewTextBoxColumn"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYDAYCLASSDataGridViewTextBoxColumn.Width = 54
        '
        'SY_YOTEI_FLG1
        '
        Me.SY_YOTEI_FLG1.DataPropertyName = "SY_YOTEI_FLG1"
        Me.SY_YOTEI_FLG1.HeaderText = "可否"
        Me.SY_YOTEI_FLG1.Name = "SY_YOTEI_FLG1"
        Me.SY_YOTEI_FLG1.Width = 35
        '
        'SYYOTEIFLG2DataGridViewTextBoxColumn
        '
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.DataPropertyName = "SY_YOTEI_FLG2"
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.HeaderText = "SY_YOTEI_FLG2"
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.Name = "SYYOTEIFLG2DataGridViewTextBoxColumn"
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.Visible = False
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.Width = 111
        '
        'SYDAYBIKOUDataGridViewTextBoxColumn
        '
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.DataPropertyName = "SY_DAY_BIKOU"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.HeaderText = "コメント"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.Name = "SYDAYBIKOUDataGridViewTextBoxColumn"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.Width = 63
        '
        'SYAIN_END_FLG
        '
        Me.SYAIN_END_FLG.DataPropertyName = "SYAIN_END_FLG"
        Me.SYAIN_END_FLG.HeaderText = "現場終了"
        Me.SYAIN_END_FLG.Name = "SYAIN_END_FLG"
        Me.SYAIN_END_FLG.Visible = False
        Me.SYAIN_END_FLG.Width = 59
        '
        'SYAIN_SHIME_FLG
        '
        Me.SYAIN_SHIME_FLG.DataPropertyName = "SYAIN_SHIME_FLG"
        Me.SYAIN_SHIME_FLG.HeaderText = "明細発行済"
        Me.SYAIN_SHIME_FLG.Name = "SYAIN_SHIME_FLG"
        Me.SYAIN_SHIME_FLG.Visible = False
        Me.SYAIN_SHIME_FLG.Width = 71
        '
        'NITEI_CODE
        '
        Me.NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NITEI_CODE.HeaderText = "日程番号"
        Me.NITEI_CODE.Name = "NITEI_CODE"
        Me.NITEI_CODE.ReadOnly = True
        Me.NITEI_CODE.Width = 78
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
        'BindingSource_S_YOTEI
        '
        Me.BindingSource_S_YOTEI.DataMember = "J_SYAIN_YOTEI"
        Me.BindingSource_S_YOTEI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_S_YOTEI.Filter = ""
        Me.BindingSource_S_YOTEI.Sort = "SET_DAY ASC, SY_DAY_CLASS ASC"
        '
        'Panel_Yotei
        '
        Me.Panel_Yotei.Controls.Add(Me.CheckBox_Kadou_First_Set)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_Add)
        Me.Panel_Yotei.Controls.Add(Me.Button_Y_Cancel)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_Write)
        Me.Panel_Yotei.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Yotei.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Yotei.Name = "Panel_Yotei"
        Me.Panel_Yotei.Size = New System.Drawing.Size(739, 31)
        Me.Panel_Yotei.TabIndex = 4
        '
        'CheckBox_Kadou_First_Set
        '
        Me.CheckBox_Kadou_First_Set.AutoSize = True
        Me.CheckBox_Kadou_First_Set.Checked = True
        Me.CheckBox_Kadou_First_Set.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Kadou_First_Set.Location = New System.Drawing.Point(21, 8)
        Me.CheckBox_Kadou_First_Set.Name = "CheckBox_Kadou_First_Set"
        Me.CheckBox_Kadou_First_Set.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Kadou_First_Set.TabIndex = 1
        Me.CheckBox_Kadou_First_Set.Text = "稼動初期設定"
        Me.CheckBox_Kadou_First_Set.UseVisualStyleBackColor = True
        '
        'Button_Yotei_Add
        '
        Me.Button_Yotei_Add.Location = New System.Drawing.Point(127, 4)
        Me.Button_Yotei_Add.Name = "Button_Yotei_Add"
        Me.Button_Yotei_Add.Size = New System.Drawing.Size(80, 23)
        Me.Button_Yotei_Add.TabIndex = 2
        Me.Button_Yotei_Add.Text = "予定日作成"
        Me.Button_Yotei_Add.UseVisualStyleBackColor = True
        '
        'Button_Y_Cancel
        '
        Me.Button_Y_Cancel.Location = New System.Drawing.Point(337, 4)
        Me.Button_Y_Cancel.Name = "Button_Y_Cancel"
        Me.Button_Y_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Y_Cancel.TabIndex = 4
        Me.Button_Y_Cancel.Text = "キャンセル"
        Me.Button_Y_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Yotei_Write
        '
        Me.Button_Yotei_Write.Location = New System.Drawing.Point(214, 4)
        Me.Button_Yotei_Write.Name = "Button_Yotei_Write"
        Me.Button_Yotei_Write.Size = New System.Drawing.Size(70, 23)
        Me.Button_Yotei_Write.TabIndex = 3
        Me.Button_Yotei_Write.Text = "予定登録"
        Me.Button_Yotei_Write.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.DataGridView_Kadou)
        Me.TabPage23.Controls.Add(Me.Panel2)
        Me.TabPage23.Location = New System.Drawing.Point(4, 21)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(745, 207)
        Me.TabPage23.TabIndex = 1
        Me.TabPage23.Text = "日程表"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'DataGridView_Kadou
        '
        Me.DataGridView_Kadou.AllowUserToAddRows = False
        Me.DataGridView_Kadou.AllowUserToDeleteRows = False
        Me.DataGridView_Kadou.AllowUserToOrderColumns = True
        Me.DataGridView_Kadou.AutoGenerateColumns = False
        Me.DataGridView_Kadou.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Kadou.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Kadou.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.SYAINCODEDataGridViewTextBoxColumn1, Me.SYOTEICODEDataGridViewTextBoxColumn1, Me.HISTORYFLGDataGridViewTextBoxColumn1, Me.DIVISIONFLGDataGridViewTextBoxColumn, Me.KA_END_STATE, Me.SYAINNAMEDataGridViewTextBoxColumn, Me.SYAINFURIDataGridViewTextBoxColumn, Me.SETDAYDataGridViewTextBoxColumn1, Me.SYDAYCLASSDataGridViewTextBoxColumn1, Me.SYYOTEIFLG1DataGridViewCheckBoxColumn, Me.TORIHIKINAMEDataGridViewTextBoxColumn, Me.GENBANAMEDataGridViewTextBoxColumn, Me.NTIMESTARTDataGridViewTextBoxColumn, Me.NTIMEENDDataGridViewTextBoxColumn, Me.NITEICODEDataGridViewTextBoxColumn, Me.NTORIHIKICODEDataGridViewTextBoxColumn, Me.NGENBACODEDataGridViewTextBoxColumn, Me.KA_SYAIN_END_FLG, Me.KA_SYAIN_SHIME_FLG, Me.JITUTIMESTARTDataGridViewTextBoxColumn, Me.JITUTIMEENDDataGridViewTextBoxColumn, Me.CHIKOKUTIMEDataGridViewTextBoxColumn, Me.ZANGYOTIMEDataGridViewTextBoxColumn, Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn, Me.SASYOHINNAMEDataGridViewTextBoxColumn, Me.SASAGYONAMEDataGridViewTextBoxColumn, Me.SA_SAGYO_NAME2, Me.SAMONEYKAIDataGridViewTextBoxColumn, Me.SAMONEYURIDataGridViewTextBoxColumn, Me.SAMONEYKAIZanDataGridViewTextBoxColumn, Me.SAMONEYURIZanDataGridViewTextBoxColumn, Me.SAMONEYKAICikokuDataGridViewTextBoxColumn, Me.SAMONEYURICikokuDataGridViewTextBoxColumn, Me.SA_JITU_KAI, Me.SA_JITU_URI, Me.SAJITUKAIZanDataGridViewTextBoxColumn, Me.SAJITUURIZanDataGridViewTextBoxColumn, Me.SAJITUKAICikokuDataGridViewTextBoxColumn, Me.SAJITUURICikokuDataGridViewTextBoxColumn, Me.SAJITUAddNAMEDataGridViewTextBoxColumn, Me.SAJITUKAIAddDataGridViewTextBoxColumn, Me.SAJITUURIAddDataGridViewTextBoxColumn})
        Me.DataGridView_Kadou.DataSource = Me.BindingSource_S_Yotei_List
        Me.DataGridView_Kadou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Kadou.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView_Kadou.MultiSelect = False
        Me.DataGridView_Kadou.Name = "DataGridView_Kadou"
        Me.DataGridView_Kadou.ReadOnly = True
        Me.DataGridView_Kadou.RowHeadersWidth = 20
        Me.DataGridView_Kadou.RowTemplate.Height = 21
        Me.DataGridView_Kadou.Size = New System.Drawing.Size(739, 174)
        Me.DataGridView_Kadou.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 22
        '
        'SYAINCODEDataGridViewTextBoxColumn1
        '
        Me.SYAINCODEDataGridViewTextBoxColumn1.DataPropertyName = "SYAIN_CODE"
        Me.SYAINCODEDataGridViewTextBoxColumn1.HeaderText = "SYAIN_CODE"
        Me.SYAINCODEDataGridViewTextBoxColumn1.Name = "SYAINCODEDataGridViewTextBoxColumn1"
        Me.SYAINCODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYAINCODEDataGridViewTextBoxColumn1.Visible = False
        Me.SYAINCODEDataGridViewTextBoxColumn1.Width = 79
        '
        'SYOTEICODEDataGridViewTextBoxColumn1
        '
        Me.SYOTEICODEDataGridViewTextBoxColumn1.DataPropertyName = "S_YOTEI_CODE"
        Me.SYOTEICODEDataGridViewTextBoxColumn1.HeaderText = "予定コード"
        Me.SYOTEICODEDataGridViewTextBoxColumn1.Name = "SYOTEICODEDataGridViewTextBoxColumn1"
        Me.SYOTEICODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYOTEICODEDataGridViewTextBoxColumn1.Visible = False
        Me.SYOTEICODEDataGridViewTextBoxColumn1.Width = 62
        '
        'HISTORYFLGDataGridViewTextBoxColumn1
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn1.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Name = "HISTORYFLGDataGridViewTextBoxColumn1"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Width = 84
        '
        'DIVISIONFLGDataGridViewTextBoxColumn
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn.Name = "DIVISIONFLGDataGridViewTextBoxColumn"
        Me.DIVISIONFLGDataGridViewTextBoxColumn.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn.Width = 84
        '
        'KA_END_STATE
        '
        Me.KA_END_STATE.DataPropertyName = "END_STATE"
        Me.KA_END_STATE.HeaderText = "END_STATE"
        Me.KA_END_STATE.Name = "KA_END_STATE"
        Me.KA_END_STATE.ReadOnly = True
        Me.KA_END_STATE.Visible = False
        Me.KA_END_STATE.Width = 74
        '
        'SYAINNAMEDataGridViewTextBoxColumn
        '
        Me.SYAINNAMEDataGridViewTextBoxColumn.DataPropertyName = "SYAIN_NAME"
        Me.SYAINNAMEDataGridViewTextBoxColumn.HeaderText = "名前"
        Me.SYAINNAMEDataGridViewTextBoxColumn.Name = "SYAINNAMEDataGridViewTextBoxColumn"
        Me.SYAINNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYAINNAMEDataGridViewTextBoxColumn.Width = 54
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
        'SETDAYDataGridViewTextBoxColumn1
        '
        Me.SETDAYDataGridViewTextBoxColumn1.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn1.HeaderText = "日付"
        Me.SETDAYDataGridViewTextBoxColumn1.Name = "SETDAYDataGridViewTextBoxColumn1"
        Me.SETDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SETDAYDataGridViewTextBoxColumn1.Width = 54
        '
        'SYDAYCLASSDataGridViewTextBoxColumn1
        '
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.DataPropertyName = "SY_DAY_CLASS"
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.HeaderText = "日区分"
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.Name = "SYDAYCLASSDataGridViewTextBoxColumn1"
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.Width = 66
        '
        'SYYOTEIFLG1DataGridViewCheckBoxColumn
        '
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.DataPropertyName = "SY_YOTEI_FLG1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.HeaderText = "SY_YOTEI_FLG1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.Name = "SYYOTEIFLG1DataGridViewCheckBoxColumn"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.ReadOnly = True
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.Visible = False
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.Width = 92
        '
        'TORIHIKINAMEDataGridViewTextBoxColumn
        '
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.HeaderText = "取引先"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Name = "TORIHIKINAMEDataGridViewTextBoxColumn"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Width = 66
        '
        'GENBANAMEDataGridViewTextBoxColumn
        '
        Me.GENBANAMEDataGridViewTextBoxColumn.DataPropertyName = "GENBA_NAME"
        Me.GENBANAMEDataGridViewTextBoxColumn.HeaderText = "現場"
        Me.GENBANAMEDataGridViewTextBoxColumn.Name = "GENBANAMEDataGridViewTextBoxColumn"
        Me.GENBANAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBANAMEDataGridViewTextBoxColumn.Width = 54
        '
        'NTIMESTARTDataGridViewTextBoxColumn
        '
        Me.NTIMESTARTDataGridViewTextBoxColumn.DataPropertyName = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn.HeaderText = "開始予定"
        Me.NTIMESTARTDataGridViewTextBoxColumn.Name = "NTIMESTARTDataGridViewTextBoxColumn"
        Me.NTIMESTARTDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTIMESTARTDataGridViewTextBoxColumn.Width = 78
        '
        'NTIMEENDDataGridViewTextBoxColumn
        '
        Me.NTIMEENDDataGridViewTextBoxColumn.DataPropertyName = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn.HeaderText = "終了予定"
        Me.NTIMEENDDataGridViewTextBoxColumn.Name = "NTIMEENDDataGridViewTextBoxColumn"
        Me.NTIMEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTIMEENDDataGridViewTextBoxColumn.Width = 78
        '
        'NITEICODEDataGridViewTextBoxColumn
        '
        Me.NITEICODEDataGridViewTextBoxColumn.DataPropertyName = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn.HeaderText = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn.Name = "NITEICODEDataGridViewTextBoxColumn"
        Me.NITEICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NITEICODEDataGridViewTextBoxColumn.Width = 93
        '
        'NTORIHIKICODEDataGridViewTextBoxColumn
        '
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.HeaderText = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.Name = "NTORIHIKICODEDataGridViewTextBoxColumn"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.Visible = False
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.Width = 124
        '
        'NGENBACODEDataGridViewTextBoxColumn
        '
        Me.NGENBACODEDataGridViewTextBoxColumn.DataPropertyName = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn.HeaderText = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn.Name = "NGENBACODEDataGridViewTextBoxColumn"
        Me.NGENBACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NGENBACODEDataGridViewTextBoxColumn.Visible = False
        Me.NGENBACODEDataGridViewTextBoxColumn.Width = 116
        '
        'KA_SYAIN_END_FLG
        '
        Me.KA_SYAIN_END_FLG.DataPropertyName = "SYAIN_END_FLG"
        Me.KA_SYAIN_END_FLG.HeaderText = "SYAIN_END_FLG"
        Me.KA_SYAIN_END_FLG.Name = "KA_SYAIN_END_FLG"
        Me.KA_SYAIN_END_FLG.ReadOnly = True
        Me.KA_SYAIN_END_FLG.Width = 96
        '
        'KA_SYAIN_SHIME_FLG
        '
        Me.KA_SYAIN_SHIME_FLG.DataPropertyName = "SYAIN_SHIME_FLG"
        Me.KA_SYAIN_SHIME_FLG.HeaderText = "SYAIN_SHIME_FLG"
        Me.KA_SYAIN_SHIME_FLG.Name = "KA_SYAIN_SHIME_FLG"
        Me.KA_SYAIN_SHIME_FLG.ReadOnly = True
        Me.KA_SYAIN_SHIME_FLG.Width = 107
        '
        'JITUTIMESTARTDataGridViewTextBoxColumn
        '
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_START"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.HeaderText = "開始"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.Name = "JITUTIMESTARTDataGridViewTextBoxColumn"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.Width = 54
        '
        'JITUTIMEENDDataGridViewTextBoxColumn
        '
        Me.JITUTIMEENDDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_END"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.HeaderText = "終了"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.Name = "JITUTIMEENDDataGridViewTextBoxColumn"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMEENDDataGridViewTextBoxColumn.Width = 54
        '
        'CHIKOKUTIMEDataGridViewTextBoxColumn
        '
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.DataPropertyName = "CHIKOKU_TIME"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.HeaderText = "CHIKOKU_TIME"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.Name = "CHIKOKUTIMEDataGridViewTextBoxColumn"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.Width = 109
        '
        'ZANGYOTIMEDataGridViewTextBoxColumn
        '
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.DataPropertyName = "ZANGYO_TIME"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.HeaderText = "ZANGYO_TIME"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.Name = "ZANGYOTIMEDataGridViewTextBoxColumn"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.Width = 106
        '
        'JITUTIMEKYUKEIDataGridViewTextBoxColumn
        '
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_KYUKEI"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.HeaderText = "JITU_TIME_KYUKEI"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.Name = "JITUTIMEKYUKEIDataGridViewTextBoxColumn"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.Width = 128
        '
        'SASYOHINNAMEDataGridViewTextBoxColumn
        '
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.DataPropertyName = "SA_SYOHIN_NAME"
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.HeaderText = "商品"
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.Name = "SASYOHINNAMEDataGridViewTextBoxColumn"
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.Width = 54
        '
        'SASAGYONAMEDataGridViewTextBoxColumn
        '
        Me.SASAGYONAMEDataGridViewTextBoxColumn.DataPropertyName = "SA_SAGYO_NAME"
        Me.SASAGYONAMEDataGridViewTextBoxColumn.HeaderText = "作業1"
        Me.SASAGYONAMEDataGridViewTextBoxColumn.Name = "SASAGYONAMEDataGridViewTextBoxColumn"
        Me.SASAGYONAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SASAGYONAMEDataGridViewTextBoxColumn.Width = 60
        '
        'SA_SAGYO_NAME2
        '
        Me.SA_SAGYO_NAME2.DataPropertyName = "SA_SAGYO_NAME2"
        Me.SA_SAGYO_NAME2.HeaderText = "作業2"
        Me.SA_SAGYO_NAME2.Name = "SA_SAGYO_NAME2"
        Me.SA_SAGYO_NAME2.ReadOnly = True
        Me.SA_SAGYO_NAME2.Width = 60
        '
        'SAMONEYKAIDataGridViewTextBoxColumn
        '
        Me.SAMONEYKAIDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_KAI"
        Me.SAMONEYKAIDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_KAI"
        Me.SAMONEYKAIDataGridViewTextBoxColumn.Name = "SAMONEYKAIDataGridViewTextBoxColumn"
        Me.SAMONEYKAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYKAIDataGridViewTextBoxColumn.Width = 110
        '
        'SAMONEYURIDataGridViewTextBoxColumn
        '
        Me.SAMONEYURIDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_URI"
        Me.SAMONEYURIDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_URI"
        Me.SAMONEYURIDataGridViewTextBoxColumn.Name = "SAMONEYURIDataGridViewTextBoxColumn"
        Me.SAMONEYURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYURIDataGridViewTextBoxColumn.Width = 111
        '
        'SAMONEYKAIZanDataGridViewTextBoxColumn
        '
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_KAI_Zan"
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_KAI_Zan"
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.Name = "SAMONEYKAIZanDataGridViewTextBoxColumn"
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.Width = 133
        '
        'SAMONEYURIZanDataGridViewTextBoxColumn
        '
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_URI_Zan"
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_URI_Zan"
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.Name = "SAMONEYURIZanDataGridViewTextBoxColumn"
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.Width = 134
        '
        'SAMONEYKAICikokuDataGridViewTextBoxColumn
        '
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_KAI_Cikoku"
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_KAI_Cikoku"
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.Name = "SAMONEYKAICikokuDataGridViewTextBoxColumn"
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.Width = 149
        '
        'SAMONEYURICikokuDataGridViewTextBoxColumn
        '
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_URI_Cikoku"
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_URI_Cikoku"
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.Name = "SAMONEYURICikokuDataGridViewTextBoxColumn"
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.Width = 150
        '
        'SA_JITU_KAI
        '
        Me.SA_JITU_KAI.DataPropertyName = "SA_JITU_KAI"
        Me.SA_JITU_KAI.HeaderText = "買"
        Me.SA_JITU_KAI.Name = "SA_JITU_KAI"
        Me.SA_JITU_KAI.ReadOnly = True
        Me.SA_JITU_KAI.Width = 42
        '
        'SA_JITU_URI
        '
        Me.SA_JITU_URI.DataPropertyName = "SA_JITU_URI"
        Me.SA_JITU_URI.HeaderText = "売"
        Me.SA_JITU_URI.Name = "SA_JITU_URI"
        Me.SA_JITU_URI.ReadOnly = True
        Me.SA_JITU_URI.Width = 42
        '
        'SAJITUKAIZanDataGridViewTextBoxColumn
        '
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_KAI_Zan"
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.HeaderText = "SA_JITU_KAI_Zan"
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.Name = "SAJITUKAIZanDataGridViewTextBoxColumn"
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.Width = 119
        '
        'SAJITUURIZanDataGridViewTextBoxColumn
        '
        Me.SAJITUURIZanDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_URI_Zan"
        Me.SAJITUURIZanDataGridViewTextBoxColumn.HeaderText = "SA_JITU_URI_Zan"
        Me.SAJITUURIZanDataGridViewTextBoxColumn.Name = "SAJITUURIZanDataGridViewTextBoxColumn"
        Me.SAJITUURIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUURIZanDataGridViewTextBoxColumn.Width = 120
        '
        'SAJITUKAICikokuDataGridViewTextBoxColumn
        '
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_KAI_Cikoku"
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.HeaderText = "SA_JITU_KAI_Cikoku"
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.Name = "SAJITUKAICikokuDataGridViewTextBoxColumn"
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.Width = 135
        '
        'SAJITUURICikokuDataGridViewTextBoxColumn
        '
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_URI_Cikoku"
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.HeaderText = "SA_JITU_URI_Cikoku"
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.Name = "SAJITUURICikokuDataGridViewTextBoxColumn"
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.Width = 136
        '
        'SAJITUAddNAMEDataGridViewTextBoxColumn
        '
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU__Add_NAME"
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.HeaderText = "SA_JITU__Add_NAME"
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.Name = "SAJITUAddNAMEDataGridViewTextBoxColumn"
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.Width = 138
        '
        'SAJITUKAIAddDataGridViewTextBoxColumn
        '
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_KAI_Add"
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.HeaderText = "SA_JITU_KAI_Add"
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.Name = "SAJITUKAIAddDataGridViewTextBoxColumn"
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.Width = 120
        '
        'SAJITUURIAddDataGridViewTextBoxColumn
        '
        Me.SAJITUURIAddDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_URI_Add"
        Me.SAJITUURIAddDataGridViewTextBoxColumn.HeaderText = "SA_JITU_URI_Add"
        Me.SAJITUURIAddDataGridViewTextBoxColumn.Name = "SAJITUURIAddDataGridViewTextBoxColumn"
        Me.SAJITUURIAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUURIAddDataGridViewTextBoxColumn.Width = 121
        '
        'BindingSource_S_Yotei_List
        '
        Me.BindingSource_S_Yotei_List.DataMember = "VIEW_NITEI_SYAIN_LIST"
        Me.BindingSource_S_Yotei_List.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_S_Yotei_List.Sort = "Set_Day Asc, N_TIME_START ASC"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.TextBox_JITU_KEI)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.TextBox_JITU_KAI)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.TextBox_K_CNT)
        Me.Panel2.Controls.Add(Me.TextBox_JITU_URI)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(739, 27)
        Me.Panel2.TabIndex = 4
        '
        'TextBox_JITU_KEI
        '
        Me.TextBox_JITU_KEI.BackColor = System.Drawing.Color.White
        Me.TextBox_JITU_KEI.Enabled = False
        Me.TextBox_JITU_KEI.Location = New System.Drawing.Point(390, 3)
        Me.TextBox_JITU_KEI.Name = "TextBox_JITU_KEI"
        Me.TextBox_JITU_KEI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_KEI.TabIndex = 229
        Me.TextBox_JITU_KEI.TabStop = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(352, 5)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(35, 13)
        Me.Label52.TabIndex = 230
        Me.Label52.Text = "利潤"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_JITU_KAI
        '
        Me.TextBox_JITU_KAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_JITU_KAI.Enabled = False
        Me.TextBox_JITU_KAI.Location = New System.Drawing.Point(268, 3)
        Me.TextBox_JITU_KAI.Name = "TextBox_JITU_KAI"
        Me.TextBox_JITU_KAI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_KAI.TabIndex = 227
        Me.TextBox_JITU_KAI.TabStop = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(219, 5)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(49, 13)
        Me.Label53.TabIndex = 228
        Me.Label53.Text = "買合計"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(15, 6)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 12)
        Me.Label54.TabIndex = 226
        Me.Label54.Text = "件数"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_CNT
        '
        Me.TextBox_K_CNT.BackColor = System.Drawing.Color.White
        Me.TextBox_K_CNT.Enabled = False
        Me.TextBox_K_CNT.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_K_CNT.Name = "TextBox_K_CNT"
        Me.TextBox_K_CNT.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_K_CNT.TabIndex = 225
        Me.TextBox_K_CNT.TabStop = False
        Me.TextBox_K_CNT.Text = "999"
        '
        'TextBox_JITU_URI
        '
        Me.TextBox_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_JITU_URI.Enabled = False
        Me.TextBox_JITU_URI.Location = New System.Drawing.Point(134, 3)
        Me.TextBox_JITU_URI.Name = "TextBox_JITU_URI"
        Me.TextBox_JITU_URI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_URI.TabIndex = 218
        Me.TextBox_JITU_URI.TabStop = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(86, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(49, 13)
        Me.Label58.TabIndex = 219
        Me.Label58.Text = "売合計"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView_Meisai)
        Me.TabPage3.Controls.Add(Me.Panel7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(745, 207)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "　給与　"
        Me.TabPage3.UseVisualStyleBackColor = True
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
        Me.DataGridView_Meisai.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ME_MOTO_CODE, Me.ME_SYAIN_NAME, Me.ME_TORIHIKI_NAME, Me.ME_GENBA_NAME, Me.ME_ENTRY_DAY, Me.ME_SET_DAY, Me.ME_DAY_CLASS, Me.ME_TIME_START, Me.ME_TIME_END, Me.ME_BUNRUI, Me.ME_HIN_NAME, Me.ME_SAGYO, Me.ME_SAGYO2, Me.ME_MONEY_KAI, Me.ME_ZANGYO_TIME, Me.ME_JITU_KAI_Zan, Me.ME_CHIKOKU_TIME, Me.ME_JITU_KAI_Cikoku, Me.ME_JITU__Add_NAME, Me.ME_JITU_KAI_Add, Me.ME_GOUKEI, Me.ME_ID, Me.ME_MAIN_KEY, Me.ME_RENBAN, Me.ME_NITEI_CODE, Me.ME_TORIHIKI_CODE, Me.ME_GENBA_CODE})
        Me.DataGridView_Meisai.DataSource = Me.BindingSource_MEISAI
        Me.DataGridView_Meisai.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Meisai.Location = New System.Drawing.Point(0, 29)
        Me.DataGridView_Meisai.Name = "DataGridView_Meisai"
        Me.DataGridView_Meisai.ReadOnly = True
        Me.DataGridView_Meisai.RowHeadersVisible = False
        Me.DataGridView_Meisai.RowHeadersWidth = 15
        Me.DataGridView_Meisai.RowTemplate.Height = 21
        Me.DataGridView_Meisai.Size = New System.Drawing.Size(745, 178)
        Me.DataGridView_Meisai.TabIndex = 8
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
        'ME_TORIHIKI_NAME
        '
        Me.ME_TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.ME_TORIHIKI_NAME.HeaderText = "会社"
        Me.ME_TORIHIKI_NAME.Name = "ME_TORIHIKI_NAME"
        Me.ME_TORIHIKI_NAME.ReadOnly = True
        Me.ME_TORIHIKI_NAME.Width = 51
        '
        'ME_GENBA_NAME
        '
        Me.ME_GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.ME_GENBA_NAME.HeaderText = "現場"
        Me.ME_GENBA_NAME.Name = "ME_GENBA_NAME"
        Me.ME_GENBA_NAME.ReadOnly = True
        Me.ME_GENBA_NAME.Width = 51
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
        Me.ME_MONEY_KAI.HeaderText = "基本給"
        Me.ME_MONEY_KAI.Name = "ME_MONEY_KAI"
        Me.ME_MONEY_KAI.ReadOnly = True
        Me.ME_MONEY_KAI.Width = 61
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
        'ME_ID
        '
        Me.ME_ID.DataPropertyName = "ID"
        Me.ME_ID.HeaderText = "ID"
        Me.ME_ID.Name = "ME_ID"
        Me.ME_ID.ReadOnly = True
        Me.ME_ID.Visible = False
        Me.ME_ID.Width = 41
        '
        'ME_MAIN_KEY
        '
        Me.ME_MAIN_KEY.DataPropertyName = "MAIN_KEY"
        Me.ME_MAIN_KEY.HeaderText = "MAIN_KEY"
        Me.ME_MAIN_KEY.Name = "ME_MAIN_KEY"
        Me.ME_MAIN_KEY.ReadOnly = True
        Me.ME_MAIN_KEY.Visible = False
        Me.ME_MAIN_KEY.Width = 83
        '
        'ME_RENBAN
        '
        Me.ME_RENBAN.DataPropertyName = "RENBAN"
        Me.ME_RENBAN.HeaderText = "RENBAN"
        Me.ME_RENBAN.Name = "ME_RENBAN"
        Me.ME_RENBAN.ReadOnly = True
        Me.ME_RENBAN.Visible = False
        Me.ME_RENBAN.Width = 77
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
        'BindingSource_MEISAI
        '
        Me.BindingSource_MEISAI.DataMember = "N_MEISAI"
        Me.BindingSource_MEISAI.DataSource = Me.PriviVexDataSet1
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Control
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label62)
        Me.Panel7.Controls.Add(Me.TextBox_Kuyo_Cnt)
    End Sub

End Class
