Partial Class Form_SYAIN
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Button_Print)
        Me.Panel7.Controls.Add(Me.TextBox_Mei_Kei)
        Me.Panel7.Controls.Add(Me.Label106)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(745, 29)
        Me.Panel7.TabIndex = 7
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(433, 7)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 12)
        Me.Label62.TabIndex = 250
        Me.Label62.Text = "件数"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Kuyo_Cnt
        '
        Me.TextBox_Kuyo_Cnt.BackColor = System.Drawing.Color.White
        Me.TextBox_Kuyo_Cnt.Enabled = False
        Me.TextBox_Kuyo_Cnt.Location = New System.Drawing.Point(464, 3)
        Me.TextBox_Kuyo_Cnt.Name = "TextBox_Kuyo_Cnt"
        Me.TextBox_Kuyo_Cnt.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_Kuyo_Cnt.TabIndex = 249
        Me.TextBox_Kuyo_Cnt.TabStop = False
        Me.TextBox_Kuyo_Cnt.Text = "999"
        '
        'Button_Print
        '
        Me.Button_Print.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Print.Location = New System.Drawing.Point(657, 0)
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.Size = New System.Drawing.Size(83, 23)
        Me.Button_Print.TabIndex = 1
        Me.Button_Print.Text = "印刷画面"
        Me.Button_Print.UseVisualStyleBackColor = False
        '
        'TextBox_Mei_Kei
        '
        Me.TextBox_Mei_Kei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Mei_Kei.Enabled = False
        Me.TextBox_Mei_Kei.Location = New System.Drawing.Point(561, 2)
        Me.TextBox_Mei_Kei.Name = "TextBox_Mei_Kei"
        Me.TextBox_Mei_Kei.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Mei_Kei.TabIndex = 231
        Me.TextBox_Mei_Kei.TabStop = False
        Me.TextBox_Mei_Kei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(519, 5)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(132, 16)
        Me.Label106.TabIndex = 228
        Me.Label106.Text = "合計               "
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Sime)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Genba)
        Me.GroupBox7.Controls.Add(Me.ComboBox_Y_Day_Kubun)
        Me.GroupBox7.Controls.Add(Me.TextBox_YO_End)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.TextBox_YO_Start)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox7.Location = New System.Drawing.Point(0, 67)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(753, 39)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "絞込"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(29, 12)
        Me.Label51.TabIndex = 231
        Me.Label51.Text = "期間"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Y_Sime
        '
        Me.CheckBox_Y_Sime.AutoSize = True
        Me.CheckBox_Y_Sime.Location = New System.Drawing.Point(481, 17)
        Me.CheckBox_Y_Sime.Name = "CheckBox_Y_Sime"
        Me.CheckBox_Y_Sime.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Y_Sime.TabIndex = 16
        Me.CheckBox_Y_Sime.Text = "〆未終了"
        Me.CheckBox_Y_Sime.UseVisualStyleBackColor = True
        '
        'CheckBox_Y_Genba
        '
        Me.CheckBox_Y_Genba.AutoSize = True
        Me.CheckBox_Y_Genba.Location = New System.Drawing.Point(391, 18)
        Me.CheckBox_Y_Genba.Name = "CheckBox_Y_Genba"
        Me.CheckBox_Y_Genba.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_Y_Genba.TabIndex = 15
        Me.CheckBox_Y_Genba.Text = "現場未終了"
        Me.CheckBox_Y_Genba.UseVisualStyleBackColor = True
        '
        'ComboBox_Y_Day_Kubun
        '
        Me.ComboBox_Y_Day_Kubun.FormattingEnabled = True
        Me.ComboBox_Y_Day_Kubun.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Y_Day_Kubun.Location = New System.Drawing.Point(285, 14)
        Me.ComboBox_Y_Day_Kubun.Name = "ComboBox_Y_Day_Kubun"
        Me.ComboBox_Y_Day_Kubun.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_Y_Day_Kubun.TabIndex = 14
        '
        'TextBox_YO_End
        '
        Me.TextBox_YO_End.BackColor = System.Drawing.Color.White
        Me.TextBox_YO_End.Location = New System.Drawing.Point(124, 16)
        Me.TextBox_YO_End.Name = "TextBox_YO_End"
        Me.TextBox_YO_End.ReadOnly = True
        Me.TextBox_YO_End.Size = New System.Drawing.Size(66, 19)
        Me.TextBox_YO_End.TabIndex = 220
        Me.TextBox_YO_End.TabStop = False
        Me.TextBox_YO_End.Text = "2008/10/28"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(246, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 12)
        Me.Label55.TabIndex = 227
        Me.Label55.Text = "日区分"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_YO_Start
        '
        Me.TextBox_YO_Start.BackColor = System.Drawing.Color.White
        Me.TextBox_YO_Start.Location = New System.Drawing.Point(42, 16)
        Me.TextBox_YO_Start.Name = "TextBox_YO_Start"
        Me.TextBox_YO_Start.ReadOnly = True
        Me.TextBox_YO_Start.Size = New System.Drawing.Size(65, 19)
        Me.TextBox_YO_Start.TabIndex = 0
        Me.TextBox_YO_Start.TabStop = False
        Me.TextBox_YO_Start.Text = "2008/10/21"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(107, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 222
        Me.Label56.Text = "～"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button_Y_Day_Set)
        Me.GroupBox6.Controls.Add(Me.TextBox_SEL_SYA1)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.TextBox_SEL_SYA3)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA3)
        Me.GroupBox6.Controls.Add(Me.TextBox_SEL_SYA2)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA2)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA1)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_Tuki)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_KIKAN)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker_K_ED)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker_K_ST)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Y_Simebi)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Y_Month)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(753, 67)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "期間設定"
        '
        'Button_Y_Day_Set
        '
        Me.Button_Y_Day_Set.Location = New System.Drawing.Point(557, 38)
        Me.Button_Y_Day_Set.Name = "Button_Y_Day_Set"
        Me.Button_Y_Day_Set.Size = New System.Drawing.Size(75, 23)
        Me.Button_Y_Day_Set.TabIndex = 13
        Me.Button_Y_Day_Set.Text = "設定"
        Me.Button_Y_Day_Set.UseVisualStyleBackColor = True
        '
        'TextBox_SEL_SYA1
        '
        Me.TextBox_SEL_SYA1.BackColor = System.Drawing.Color.White
        Me.TextBox_SEL_SYA1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "SYAIN_SIME_1", True))
        Me.TextBox_SEL_SYA1.Enabled = False
        Me.TextBox_SEL_SYA1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_SEL_SYA1.Location = New System.Drawing.Point(139, 41)
        Me.TextBox_SEL_SYA1.MaxLength = 20
        Me.TextBox_SEL_SYA1.Name = "TextBox_SEL_SYA1"
        Me.TextBox_SEL_SYA1.Size = New System.Drawing.Size(51, 19)
        Me.TextBox_SEL_SYA1.TabIndex = 6
        '
        'BindingSource_Jisya
        '
        Me.BindingSource_Jisya.DataMember = "J_KAISYA"
        Me.BindingSource_Jisya.DataSource = Me.PriviVexDataSet1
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
        'TextBox_SEL_SYA3
        '
        Me.TextBox_SEL_SYA3.BackColor = System.Drawing.Color.White
        Me.TextBox_SEL_SYA3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "SYAIN_SIME_3", True))
        Me.TextBox_SEL_SYA3.Enabled = False
        Me.TextBox_SEL_SYA3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_SEL_SYA3.Location = New System.Drawing.Point(372, 39)
        Me.TextBox_SEL_SYA3.MaxLength = 20
        Me.TextBox_SEL_SYA3.Name = "TextBox_SEL_SYA3"
        Me.TextBox_SEL_SYA3.Size = New System.Drawing.Size(51, 19)
        Me.TextBox_SEL_SYA3.TabIndex = 10
        '
        'RadioButton_SEL_SYA3
        '
        Me.RadioButton_SEL_SYA3.AutoSize = True
        Me.RadioButton_SEL_SYA3.Location = New System.Drawing.Point(313, 42)
        Me.RadioButton_SEL_SYA3.Name = "RadioButton_SEL_SYA3"
        Me.RadioButton_SEL_SYA3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA3.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA3.TabIndex = 9
        Me.RadioButton_SEL_SYA3.Text = "社〆3"
        Me.RadioButton_SEL_SYA3.UseVisualStyleBackColor = True
        '
        'TextBox_SEL_SYA2
        '
        Me.TextBox_SEL_SYA2.BackColor = System.Drawing.Color.White
        Me.TextBox_SEL_SYA2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "SYAIN_SIME_2", True))
        Me.TextBox_SEL_SYA2.Enabled = False
        Me.TextBox_SEL_SYA2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_SEL_SYA2.Location = New System.Drawing.Point(255, 41)
        Me.TextBox_SEL_SYA2.MaxLength = 20
        Me.TextBox_SEL_SYA2.Name = "TextBox_SEL_SYA2"
        Me.TextBox_SEL_SYA2.Size = New System.Drawing.Size(51, 19)
        Me.TextBox_SEL_SYA2.TabIndex = 8
        '
        'RadioButton_SEL_SYA2
        '
        Me.RadioButton_SEL_SYA2.AutoSize = True
        Me.RadioButton_SEL_SYA2.Location = New System.Drawing.Point(196, 43)
        Me.RadioButton_SEL_SYA2.Name = "RadioButton_SEL_SYA2"
        Me.RadioButton_SEL_SYA2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA2.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA2.TabIndex = 7
        Me.RadioButton_SEL_SYA2.Text = "社〆2"
        Me.RadioButton_SEL_SYA2.UseVisualStyleBackColor = True
        '
        'RadioButton_SEL_SYA1
        '
        Me.RadioButton_SEL_SYA1.AutoSize = True
        Me.RadioButton_SEL_SYA1.Location = New System.Drawing.Point(80, 43)
        Me.RadioButton_SEL_SYA1.Name = "RadioButton_SEL_SYA1"
        Me.RadioButton_SEL_SYA1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA1.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA1.TabIndex = 5
        Me.RadioButton_SEL_SYA1.Text = "社〆1"
        Me.RadioButton_SEL_SYA1.UseVisualStyleBackColor = True
        '
        'RadioButton_SEL_Tuki
        '
        Me.RadioButton_SEL_Tuki.AutoSize = True
        Me.RadioButton_SEL_Tuki.Checked = True
        Me.RadioButton_SEL_Tuki.Location = New System.Drawing.Point(435, 41)
        Me.RadioButton_SEL_Tuki.Name = "RadioButton_SEL_Tuki"
        Me.RadioButton_SEL_Tuki.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_Tuki.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_SEL_Tuki.TabIndex = 11
        Me.RadioButton_SEL_Tuki.TabStop = True
        Me.RadioButton_SEL_Tuki.Text = "月〆"
        Me.RadioButton_SEL_Tuki.UseVisualStyleBackColor = True
        '
        'RadioButton_SEL_KIKAN
        '
        Me.RadioButton_SEL_KIKAN.AutoSize = True
        Me.RadioButton_SEL_KIKAN.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton_SEL_KIKAN.Name = "RadioButton_SEL_KIKAN"
        Me.RadioButton_SEL_KIKAN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_KIKAN.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_SEL_KIKAN.TabIndex = 1
        Me.RadioButton_SEL_KIKAN.Text = "期間"
        Me.RadioButton_SEL_KIKAN.UseVisualStyleBackColor = True
        '
        'DateTimePicker_K_ED
        '
        Me.DateTimePicker_K_ED.Location = New System.Drawing.Point(217, 18)
        Me.DateTimePicker_K_ED.Name = "DateTimePicker_K_ED"
        Me.DateTimePicker_K_ED.Size = New System.Drawing.Size(121, 19)
        Me.DateTimePicker_K_ED.TabIndex = 3
        '
        'DateTimePicker_K_ST
        '
        Me.DateTimePicker_K_ST.Location = New System.Drawing.Point(75, 18)
        Me.DateTimePicker_K_ST.Name = "DateTimePicker_K_ST"
        Me.DateTimePicker_K_ST.Size = New System.Drawing.Size(121, 19)
        Me.DateTimePicker_K_ST.TabIndex = 2
        '
        'ComboBox_Y_Simebi
        '
        Me.ComboBox_Y_Simebi.FormattingEnabled = True
        Me.ComboBox_Y_Simebi.Location = New System.Drawing.Point(488, 40)
        Me.ComboBox_Y_Simebi.Name = "ComboBox_Y_Simebi"
        Me.ComboBox_Y_Simebi.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_Y_Simebi.TabIndex = 12
        Me.ComboBox_Y_Simebi.Text = "末日"
        '
        'ComboBox_Y_Month
        '
        Me.ComboBox_Y_Month.FormattingEnabled = True
        Me.ComboBox_Y_Month.Location = New System.Drawing.Point(6, 39)
        Me.ComboBox_Y_Month.Name = "ComboBox_Y_Month"
        Me.ComboBox_Y_Month.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox_Y_Month.TabIndex = 4
        Me.ComboBox_Y_Month.Text = "2008/10"
        '
        '社員ｽｷﾙ
        '
        Me.社員ｽｷﾙ.Location = New System.Drawing.Point(4, 21)
        Me.社員ｽｷﾙ.Name = "社員ｽｷﾙ"
        Me.社員ｽｷﾙ.Padding = New System.Windows.Forms.Padding(3)
        Me.社員ｽｷﾙ.Size = New System.Drawing.Size(753, 338)
        Me.社員ｽｷﾙ.TabIndex = 0
        Me.社員ｽｷﾙ.Text = "社員ｽｷﾙ"
        Me.社員ｽｷﾙ.UseVisualStyleBackColor = True
        '
        '社員単価
        '
        Me.社員単価.Controls.Add(Me.TabControl2)
        Me.社員単価.Location = New System.Drawing.Point(4, 21)
        Me.社員単価.Name = "社員単価"
        Me.社員単価.Size = New System.Drawing.Size(753, 338)
        Me.社員単価.TabIndex = 4
        Me.社員単価.Text = "社員単価"
        Me.社員単価.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage21)
        Me.TabControl2.Controls.Add(Me.TabPage24)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(753, 338)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.DataGridView1)
        Me.TabPage21.Controls.Add(Me.Panel4)
        Me.TabPage21.Location = New System.Drawing.Point(4, 21)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(745, 313)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "単価台帳設定"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.TYPE_S, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.BindingSource_SHO
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 32)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 15
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(739, 278)
        Me.DataGridView1.TabIndex = 1
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 22
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 78
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SYOHIN_CODE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "商品番号"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 59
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
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OYA_CODE"
        Me.DataGridViewTextBoxColumn6.HeaderText = "元番号"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 66
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "DAY_CLASS"
        Me.DataGridViewTextBoxColumn18.HeaderText = "日付区分"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 78
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "SYOHIN_NAME"
        Me.DataGridViewTextBoxColumn19.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 66
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "SAGYO_NAME"
        Me.DataGridViewTextBoxColumn20.HeaderText = "作業"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 54
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "SAGYO_NAME2"
        Me.DataGridViewTextBoxColumn21.HeaderText = "作業詳細"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 78
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "VIEW_ORDER"
        Me.DataGridViewTextBoxColumn24.HeaderText = "表示順"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 66
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MONEY_URI"
        Me.DataGridViewTextBoxColumn25.HeaderText = "売"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 42
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MONEY_URI_Zan"
        Me.DataGridViewTextBoxColumn26.HeaderText = "売残業単価"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 90
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MONEY_URI_Cikoku"
        Me.DataGridViewTextBoxColumn28.HeaderText = "売遅刻単価"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 90
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MONEY_URI_CyakuCyusi"
        Me.DataGridViewTextBoxColumn29.HeaderText = "売現着中止"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 90
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MONEY_KAI"
        Me.DataGridViewTextBoxColumn30.HeaderText = "買"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        Me.DataGridViewTextBoxColumn30.Width = 42
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MONEY_KAI_Zan"
        Me.DataGridViewTextBoxColumn31.HeaderText = "買残業単価"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 90
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.DataGridViewTextBoxColumn32.HeaderText = "買遅刻単価"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 90
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "MONEY_KAI_CyakuCyusi"
        Me.DataGridViewTextBoxColumn33.HeaderText = "買現着中止"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 90
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DataGridViewTextBoxColumn34.HeaderText = "実動時間"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 78
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "DEF_Yasumi_TIME"
        Me.DataGridViewTextBoxColumn35.HeaderText = "休憩時間"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 78
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "DEF_S_TIME"
        Me.DataGridViewTextBoxColumn36.HeaderText = "開始時間"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 78
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "DEF_E_TIME"
        Me.DataGridViewTextBoxColumn37.HeaderText = "終了時間"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 78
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
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(739, 29)
        Me.Panel4.TabIndex = 1
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(5, 6)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(368, 12)
        Me.Label59.TabIndex = 217
        Me.Label59.Text = "社員別の単価登録がない場合は商品台帳の基本単価Aを補充します"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.DataGridView_Tanka_List)
        Me.TabPage24.Controls.Add(Me.Panel_Tanka)
        Me.TabPage24.Location = New System.Drawing.Point(4, 21)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(745, 313)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "社員別設定"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'DataGridView_Tanka_List
        '
        Me.DataGridView_Tanka_List.AllowUserToAddRows = False
        Me.DataGridView_Tanka_List.AutoGenerateColumns = False
        Me.DataGridView_Tanka_List.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Tanka_List.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Tanka_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.JISYACODEDataGridViewTextBoxColumn1, Me.SYOHIN_CODE, Me.HISTORY_FLG, Me.DIVISION_FLG, Me.ENTRY_DAY, Me.CHANGEDAYDataGridViewTextBoxColumn1, Me.OYA, Me.OYA_CODE, Me.DAY_CLASS, Me.VIEW_ORDER, Me.SYOHIN_NAME, Me.SAGYO_NAME, Me.SAGYO_NAME2, Me.MONEY_KAI, Me.MONEY_URI, Me.MONEY_KAI_Zan, Me.MONEY_URI_Zan, Me.MONEY_KAI_Cikoku, Me.MONEY_URI_Cikoku, Me.DEF_S_TIME, Me.DEF_E_TIME, Me.DEF_KOUSOKU_TIME})
        Me.DataGridView_Tanka_List.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Tanka_List.DataSource = Me.BindingSource_Tanka
        Me.DataGridView_Tanka_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Tanka_List.Location = New System.Drawing.Point(3, 33)
        Me.DataGridView_Tanka_List.MultiSelect = False
        Me.DataGridView_Tanka_List.Name = "DataGridView_Tanka_List"
        Me.DataGridView_Tanka_List.RowHeadersWidth = 20
        Me.DataGridView_Tanka_List.RowTemplate.Height = 21
        Me.DataGridView_Tanka_List.Size = New System.Drawing.Size(739, 277)
        Me.DataGridView_Tanka_List.TabIndex = 2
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
        'CHANGEDAYDataGridViewTextBoxColumn1
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn1.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Name = "CHANGEDAYDataGridViewTextBoxColumn1"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Width = 85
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
        'MONEY_KAI
        '
        Me.MONEY_KAI.DataPropertyName = "MONEY_KAI"
        Me.MONEY_KAI.HeaderText = "買"
        Me.MONEY_KAI.Name = "MONEY_KAI"
        Me.MONEY_KAI.Width = 42
        '
        'MONEY_URI
        '
        Me.MONEY_URI.DataPropertyName = "MONEY_URI"
        Me.MONEY_URI.HeaderText = "売"
        Me.MONEY_URI.Name = "MONEY_URI"
        Me.MONEY_URI.Width = 42
        '
        'MONEY_KAI_Zan
        '
        Me.MONEY_KAI_Zan.DataPropertyName = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.HeaderText = "買残業単価"
        Me.MONEY_KAI_Zan.Name = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.Width = 90
        '
        'MONEY_URI_Zan
        '
        Me.MONEY_URI_Zan.DataPropertyName = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.HeaderText = "売残業単価"
        Me.MONEY_URI_Zan.Name = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.Width = 90
        '
        'MONEY_KAI_Cikoku
        '
        Me.MONEY_KAI_Cikoku.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.HeaderText = "買遅刻単価"
        Me.MONEY_KAI_Cikoku.Name = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.Width = 90
        '
        'MONEY_URI_Cikoku
        '
        Me.MONEY_URI_Cikoku.DataPropertyName = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.HeaderText = "売遅刻単価"
        Me.MONEY_URI_Cikoku.Name = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.Width = 90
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
        'DEF_KOUSOKU_TIME
        '
        Me.DEF_KOUSOKU_TIME.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.HeaderText = "拘束時間"
        Me.DEF_KOUSOKU_TIME.Name = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.Width = 78
        '
        'BindingSource_Tanka
        '
        Me.BindingSource_Tanka.DataMember = "J_SYOHIN_USE"
        Me.BindingSource_Tanka.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Tanka.Sort = "OYA ASC, VIEW_ORDER ASC"
        '
        'Panel_Tanka
        '
        Me.Panel_Tanka.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Tanka.Controls.Add(Me.Button_T_UP)
        Me.Panel_Tanka.Controls.Add(Me.Button_T_ADD)
        Me.Panel_Tanka.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Tanka.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Tanka.Name = "Panel_Tanka"
        Me.Panel_Tanka.Size = New System.Drawing.Size(739, 30)
        Me.Panel_Tanka.TabIndex = 1
        '
        'Button_T_UP
        '
        Me.Button_T_UP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_T_UP.Location = New System.Drawing.Point(147, 1)
        Me.Button_T_UP.Name = "Button_T_UP"
        Me.Button_T_UP.Size = New System.Drawing.Size(70, 23)
        Me.Button_T_UP.TabIndex = 2
        Me.Button_T_UP.Text = "単価登録"
        Me.Button_T_UP.UseVisualStyleBackColor = False
        '
        'Button_T_ADD
        '
        Me.Button_T_ADD.BackColor = System.Drawing.Color.White
        Me.Button_T_ADD.Location = New System.Drawing.Point(4, 1)
        Me.Button_T_ADD.Name = "Button_T_ADD"
        Me.Button_T_ADD.Size = New System.Drawing.Size(130, 23)
        Me.Button_T_ADD.TabIndex = 1
        Me.Button_T_ADD.Text = "単価Aから商品作成"
        Me.Button_T_ADD.UseVisualStyleBackColor = False
        '
        '家族
        '
        Me.家族.Location = New System.Drawing.Point(4, 21)
        Me.家族.Name = "家族"
        Me.家族.Size = New System.Drawing.Size(753, 338)
        Me.家族.TabIndex = 5
        Me.家族.Text = "　家族　"
        Me.家族.UseVisualStyleBackColor = True
        '
        'デバッグ
        '
        Me.デバッグ.Controls.Add(Me.RichTextBox2)
        Me.デバッグ.Controls.Add(Me.Panel1)
        Me.デバッグ.Location = New System.Drawing.Point(4, 21)
        Me.デバッグ.Name = "デバッグ"
        Me.デバッグ.Size = New System.Drawing.Size(753, 338)
        Me.デバッグ.TabIndex = 8
        Me.デバッグ.Text = "デバッグ"
        Me.デバッグ.UseVisualStyleBackColor = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.White
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 31)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(753, 307)
        Me.RichTextBox2.TabIndex = 2
        Me.RichTextBox2.Text = ""
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button_DEB_GO)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 31)
        Me.Panel1.TabIndex = 1
        '
        'Button_DEB_GO
        '
        Me.Button_DEB_GO.Location = New System.Drawing.Point(3, 3)
        Me.Button_DEB_GO.Name = "Button_DEB_GO"
        Me.Button_DEB_GO.Size = New System.Drawing.Size(75, 23)
        Me.Button_DEB_GO.TabIndex = 1
        Me.Button_DEB_GO.Text = "GO"
        Me.Button_DEB_GO.UseVisualStyleBackColor = True
        '
        'DataGridView_J_SYAIN
        '
        Me.DataGridView_J_SYAIN.AllowUserToAddRows = False
        Me.DataGridView_J_SYAIN.AllowUserToDeleteRows = False
        Me.DataGridView_J_SYAIN.AutoGenerateColumns = False
        Me.DataGridView_J_SYAIN.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_J_SYAIN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_J_SYAIN.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.SY_HISTORY_FLG, Me.SY_DIVISION_FLG, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn50, Me.SY_ENTRY_DAY, Me.DataGridViewTextBoxColumn27, Me.SY_SYAIN_CODE})
        Me.DataGridView_J_SYAIN.DataSource = Me.BindingSource_SYA
        Me.DataGridView_J_SYAIN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_J_SYAIN.Location = New System.Drawing.Point(0, 62)
        Me.DataGridView_J_SYAIN.Name = "DataGridView_J_SYAIN"
        Me.DataGridView_J_SYAIN.ReadOnly = True
        Me.DataGridView_J_SYAIN.RowHeadersVisible = False
        Me.DataGridView_J_SYAIN.RowHeadersWidth = 15
        Me.DataGridView_J_SYAIN.RowTemplate.Height = 21
        Me.DataGridView_J_SYAIN.Size = New System.Drawing.Size(189, 484)
        Me.DataGridView_J_SYAIN.TabIndex = 18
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
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
    End Sub

End Class
