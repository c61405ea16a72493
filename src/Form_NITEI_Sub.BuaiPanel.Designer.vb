Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_NITEI_Sub))
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(7, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(33, 12)
        Me.Label59.TabIndex = 220
        Me.Label59.Text = "ｼﾘｱﾙ"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NO_BIKOU
        '
        Me.TextBox_NO_BIKOU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_NO_BIKOU.BackColor = System.Drawing.Color.White
        Me.TextBox_NO_BIKOU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_BIKOU", True))
        Me.TextBox_NO_BIKOU.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_NO_BIKOU.Location = New System.Drawing.Point(712, 3)
        Me.TextBox_NO_BIKOU.Name = "TextBox_NO_BIKOU"
        Me.TextBox_NO_BIKOU.Size = New System.Drawing.Size(246, 19)
        Me.TextBox_NO_BIKOU.TabIndex = 6
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(673, 7)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 12)
        Me.Label60.TabIndex = 234
        Me.Label60.Text = "コメント"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_NO_NAME2
        '
        Me.ComboBox_NO_NAME2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_NAME2", True))
        Me.ComboBox_NO_NAME2.FormattingEnabled = True
        Me.ComboBox_NO_NAME2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_NO_NAME2.Items.AddRange(New Object() {"全て"})
        Me.ComboBox_NO_NAME2.Location = New System.Drawing.Point(220, 43)
        Me.ComboBox_NO_NAME2.Name = "ComboBox_NO_NAME2"
        Me.ComboBox_NO_NAME2.Size = New System.Drawing.Size(209, 20)
        Me.ComboBox_NO_NAME2.TabIndex = 8
        '
        'ComboBox_NO_NAME1
        '
        Me.ComboBox_NO_NAME1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_NAME1", True))
        Me.ComboBox_NO_NAME1.FormattingEnabled = True
        Me.ComboBox_NO_NAME1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_NO_NAME1.Items.AddRange(New Object() {"全て"})
        Me.ComboBox_NO_NAME1.Location = New System.Drawing.Point(9, 43)
        Me.ComboBox_NO_NAME1.Name = "ComboBox_NO_NAME1"
        Me.ComboBox_NO_NAME1.Size = New System.Drawing.Size(209, 20)
        Me.ComboBox_NO_NAME1.TabIndex = 7
        '
        'TextBox_NO_GOUKEI
        '
        Me.TextBox_NO_GOUKEI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_NO_GOUKEI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_GOUKEI", True))
        Me.TextBox_NO_GOUKEI.Location = New System.Drawing.Point(607, 44)
        Me.TextBox_NO_GOUKEI.Name = "TextBox_NO_GOUKEI"
        Me.TextBox_NO_GOUKEI.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NO_GOUKEI.TabIndex = 12
        Me.TextBox_NO_GOUKEI.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(605, 29)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(41, 12)
        Me.Label54.TabIndex = 228
        Me.Label54.Text = "売金額"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NO_KOSU
        '
        Me.TextBox_NO_KOSU.BackColor = System.Drawing.Color.White
        Me.TextBox_NO_KOSU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_KOSU", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.TextBox_NO_KOSU.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NO_KOSU.Location = New System.Drawing.Point(521, 44)
        Me.TextBox_NO_KOSU.Name = "TextBox_NO_KOSU"
        Me.TextBox_NO_KOSU.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NO_KOSU.TabIndex = 11
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(519, 29)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 12)
        Me.Label55.TabIndex = 226
        Me.Label55.Text = "数量"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NO_TANKA
        '
        Me.TextBox_NO_TANKA.BackColor = System.Drawing.Color.White
        Me.TextBox_NO_TANKA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_TANKA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.TextBox_NO_TANKA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NO_TANKA.Location = New System.Drawing.Point(435, 44)
        Me.TextBox_NO_TANKA.Name = "TextBox_NO_TANKA"
        Me.TextBox_NO_TANKA.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NO_TANKA.TabIndex = 10
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(219, 29)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 12)
        Me.Label57.TabIndex = 223
        Me.Label57.Text = "名称2"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 29)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 12)
        Me.Label58.TabIndex = 222
        Me.Label58.Text = "名称1"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '出来高
        '
        Me.出来高.Controls.Add(Me.DataGridView_N_BUAI)
        Me.出来高.Controls.Add(Me.Panel_Buai_Add)
        Me.出来高.Controls.Add(Me.Panel_Buai)
        Me.出来高.Controls.Add(Me.GroupBox_Deki_Deb)
        Me.出来高.Controls.Add(Me.BindingNavigator_BUAI)
        Me.出来高.Location = New System.Drawing.Point(4, 21)
        Me.出来高.Name = "出来高"
        Me.出来高.Size = New System.Drawing.Size(970, 269)
        Me.出来高.TabIndex = 4
        Me.出来高.Text = "出来高"
        Me.出来高.UseVisualStyleBackColor = True
        '
        'DataGridView_N_BUAI
        '
        Me.DataGridView_N_BUAI.AllowUserToAddRows = False
        Me.DataGridView_N_BUAI.AllowUserToOrderColumns = True
        Me.DataGridView_N_BUAI.AutoGenerateColumns = False
        Me.DataGridView_N_BUAI.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_N_BUAI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_N_BUAI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YBU_ID, Me.JISYACODEDataGridViewTextBoxColumn2, Me.BUAI_SERIAL, Me.BU_TORIHIKI_CODE, Me.BU_GENBA_CODE, Me.NB_HISTORY_FLG, Me.NB_DIVISION_FLG, Me.NB_ENTRY_DAY, Me.CHANGEDAYDataGridViewTextBoxColumn2, Me.NB_SET_DAY, Me.NB_DAY_CLASS, Me.BUAI_NAME1, Me.BUAI_NAME2, Me.BUAI_TANKA, Me.BUAI_KOSU, Me.BUAI_GOUKEI, Me.BUAI_TANKA_KAI, Me.BUAI_GOUKEI_KAI, Me.DataGridViewCheckBoxColumn1, Me.BU_SHIME_FLG, Me.BU_SeikyuV_FLG})
        Me.DataGridView_N_BUAI.ContextMenuStrip = Me.ContextMenuStrip4
        Me.DataGridView_N_BUAI.DataSource = Me.BindingSource_N_BUAI
        Me.DataGridView_N_BUAI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_N_BUAI.Location = New System.Drawing.Point(0, 97)
        Me.DataGridView_N_BUAI.MultiSelect = False
        Me.DataGridView_N_BUAI.Name = "DataGridView_N_BUAI"
        Me.DataGridView_N_BUAI.ReadOnly = True
        Me.DataGridView_N_BUAI.RowHeadersWidth = 15
        Me.DataGridView_N_BUAI.RowTemplate.Height = 21
        Me.DataGridView_N_BUAI.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_N_BUAI.Size = New System.Drawing.Size(970, 172)
        Me.DataGridView_N_BUAI.TabIndex = 3
        '
        'YBU_ID
        '
        Me.YBU_ID.DataPropertyName = "ID"
        Me.YBU_ID.HeaderText = "ID"
        Me.YBU_ID.Name = "YBU_ID"
        Me.YBU_ID.ReadOnly = True
        Me.YBU_ID.Visible = False
        Me.YBU_ID.Width = 22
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
        'BUAI_SERIAL
        '
        Me.BUAI_SERIAL.DataPropertyName = "BUAI_SERIAL"
        Me.BUAI_SERIAL.HeaderText = "ｼﾘｱﾙ"
        Me.BUAI_SERIAL.Name = "BUAI_SERIAL"
        Me.BUAI_SERIAL.ReadOnly = True
        Me.BUAI_SERIAL.Width = 58
        '
        'BU_TORIHIKI_CODE
        '
        Me.BU_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.BU_TORIHIKI_CODE.HeaderText = "N_TORIHIKI_CODE"
        Me.BU_TORIHIKI_CODE.Name = "BU_TORIHIKI_CODE"
        Me.BU_TORIHIKI_CODE.ReadOnly = True
        Me.BU_TORIHIKI_CODE.Visible = False
        Me.BU_TORIHIKI_CODE.Width = 124
        '
        'BU_GENBA_CODE
        '
        Me.BU_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.BU_GENBA_CODE.HeaderText = "N_GENBA_CODE"
        Me.BU_GENBA_CODE.Name = "BU_GENBA_CODE"
        Me.BU_GENBA_CODE.ReadOnly = True
        Me.BU_GENBA_CODE.Visible = False
        Me.BU_GENBA_CODE.Width = 116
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
        'NB_ENTRY_DAY
        '
        Me.NB_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.NB_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.NB_ENTRY_DAY.Name = "NB_ENTRY_DAY"
        Me.NB_ENTRY_DAY.ReadOnly = True
        Me.NB_ENTRY_DAY.Visible = False
        Me.NB_ENTRY_DAY.Width = 94
        '
        'CHANGEDAYDataGridViewTextBoxColumn2
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn2.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Name = "CHANGEDAYDataGridViewTextBoxColumn2"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Width = 104
        '
        'NB_SET_DAY
        '
        Me.NB_SET_DAY.DataPropertyName = "SET_DAY"
        Me.NB_SET_DAY.HeaderText = "SET_DAY"
        Me.NB_SET_DAY.Name = "NB_SET_DAY"
        Me.NB_SET_DAY.ReadOnly = True
        Me.NB_SET_DAY.Visible = False
        Me.NB_SET_DAY.Width = 78
        '
        'NB_DAY_CLASS
        '
        Me.NB_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.NB_DAY_CLASS.HeaderText = "DAY_CLASS"
        Me.NB_DAY_CLASS.Name = "NB_DAY_CLASS"
        Me.NB_DAY_CLASS.ReadOnly = True
        Me.NB_DAY_CLASS.Visible = False
        Me.NB_DAY_CLASS.Width = 93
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
        Me.BUAI_TANKA.HeaderText = "売単価"
        Me.BUAI_TANKA.Name = "BUAI_TANKA"
        Me.BUAI_TANKA.ReadOnly = True
        Me.BUAI_TANKA.Width = 66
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
        Me.BUAI_GOUKEI.HeaderText = "売合計"
        Me.BUAI_GOUKEI.Name = "BUAI_GOUKEI"
        Me.BUAI_GOUKEI.ReadOnly = True
        Me.BUAI_GOUKEI.Width = 66
        '
        'BUAI_TANKA_KAI
        '
        Me.BUAI_TANKA_KAI.DataPropertyName = "BUAI_TANKA_KAI"
        Me.BUAI_TANKA_KAI.HeaderText = "買単価"
        Me.BUAI_TANKA_KAI.Name = "BUAI_TANKA_KAI"
        Me.BUAI_TANKA_KAI.ReadOnly = True
        Me.BUAI_TANKA_KAI.Width = 66
        '
        'BUAI_GOUKEI_KAI
        '
        Me.BUAI_GOUKEI_KAI.DataPropertyName = "BUAI_GOUKEI_KAI"
        Me.BUAI_GOUKEI_KAI.HeaderText = "買合計"
        Me.BUAI_GOUKEI_KAI.Name = "BUAI_GOUKEI_KAI"
        Me.BUAI_GOUKEI_KAI.ReadOnly = True
        Me.BUAI_GOUKEI_KAI.Width = 66
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "GENBA_END_FLG"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "作業〆"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 47
        '
        'BU_SHIME_FLG
        '
        Me.BU_SHIME_FLG.DataPropertyName = "SHIME_FLG"
        Me.BU_SHIME_FLG.HeaderText = "請求〆"
        Me.BU_SHIME_FLG.Name = "BU_SHIME_FLG"
        Me.BU_SHIME_FLG.ReadOnly = True
        Me.BU_SHIME_FLG.Width = 47
        '
        'BU_SeikyuV_FLG
        '
        Me.BU_SeikyuV_FLG.DataPropertyName = "BU_SeikyuV_FLG"
        Me.BU_SeikyuV_FLG.HeaderText = "BU_SeikyuV_FLG"
        Me.BU_SeikyuV_FLG.Name = "BU_SeikyuV_FLG"
        Me.BU_SeikyuV_FLG.ReadOnly = True
        Me.BU_SeikyuV_FLG.Visible = False
        Me.BU_SeikyuV_FLG.Width = 98
        '
        'BindingSource_N_BUAI
        '
        Me.BindingSource_N_BUAI.DataMember = "N_BUAI"
        Me.BindingSource_N_BUAI.DataSource = Me.PriviVexDataSet1
        '
        'Panel_Buai_Add
        '
        Me.Panel_Buai_Add.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Buai_Add.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Buai_Add.Controls.Add(Me.TextBox_YD_KAI)
        Me.Panel_Buai_Add.Controls.Add(Me.Label108)
        Me.Panel_Buai_Add.Controls.Add(Me.Button_BUAI_Add)
        Me.Panel_Buai_Add.Controls.Add(Me.TextBox_YD_URI)
        Me.Panel_Buai_Add.Controls.Add(Me.Label87)
        Me.Panel_Buai_Add.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Buai_Add.Location = New System.Drawing.Point(0, 67)
        Me.Panel_Buai_Add.Name = "Panel_Buai_Add"
        Me.Panel_Buai_Add.Size = New System.Drawing.Size(970, 30)
        Me.Panel_Buai_Add.TabIndex = 2
        '
        'TextBox_YD_KAI
        '
        Me.TextBox_YD_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YD_KAI.Location = New System.Drawing.Point(316, 2)
        Me.TextBox_YD_KAI.Name = "TextBox_YD_KAI"
        Me.TextBox_YD_KAI.ReadOnly = True
        Me.TextBox_YD_KAI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YD_KAI.TabIndex = 3
        Me.TextBox_YD_KAI.TabStop = False
        Me.TextBox_YD_KAI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(260, 5)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(149, 16)
        Me.Label108.TabIndex = 239
        Me.Label108.Text = "買合計               "
        '
        'Button_BUAI_Add
        '
        Me.Button_BUAI_Add.BackColor = System.Drawing.Color.Yellow
        Me.Button_BUAI_Add.Location = New System.Drawing.Point(6, 2)
        Me.Button_BUAI_Add.Name = "Button_BUAI_Add"
        Me.Button_BUAI_Add.Size = New System.Drawing.Size(56, 23)
        Me.Button_BUAI_Add.TabIndex = 1
        Me.Button_BUAI_Add.Text = "追加"
        Me.Button_BUAI_Add.UseVisualStyleBackColor = False
        '
        'TextBox_YD_URI
        '
        Me.TextBox_YD_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YD_URI.Location = New System.Drawing.Point(146, 3)
        Me.TextBox_YD_URI.Name = "TextBox_YD_URI"
        Me.TextBox_YD_URI.ReadOnly = True
        Me.TextBox_YD_URI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YD_URI.TabIndex = 2
        Me.TextBox_YD_URI.TabStop = False
        Me.TextBox_YD_URI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(91, 6)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(149, 16)
        Me.Label87.TabIndex = 228
        Me.Label87.Text = "売合計               "
        '
        'Panel_Buai
        '
        Me.Panel_Buai.Controls.Add(Me.Label102)
        Me.Panel_Buai.Controls.Add(Me.TextBox_NB_GOUKEI_KAI)
        Me.Panel_Buai.Controls.Add(Me.Label101)
        Me.Panel_Buai.Controls.Add(Me.TextBox_NB_TANKA_KAI)
        Me.Panel_Buai.Controls.Add(Me.Button_NB_TANKA)
        Me.Panel_Buai.Controls.Add(Me.Label42)
        Me.Panel_Buai.Controls.Add(Me.TextBox_Deki_End_State)
        Me.Panel_Buai.Controls.Add(Me.Button_Deki_End)
        Me.Panel_Buai.Controls.Add(Me.CheckBox_BU_SeikuV)
        Me.Panel_Buai.Controls.Add(Me.CheckBox_Deki_End_Flg)
        Me.Panel_Buai.Controls.Add(Me.ComboBox_NB_NAME2)
        Me.Panel_Buai.Controls.Add(Me.ComboBox_NB_NAME1)
        Me.Panel_Buai.Controls.Add(Me.TextBox_NB_GOUKEI)
        Me.Panel_Buai.Controls.Add(Me.Label53)
        Me.Panel_Buai.Controls.Add(Me.TextBox_NB_KOSU)
        Me.Panel_Buai.Controls.Add(Me.Label52)
        Me.Panel_Buai.Controls.Add(Me.TextBox_NB_TANKA)
        Me.Panel_Buai.Controls.Add(Me.Label48)
        Me.Panel_Buai.Controls.Add(Me.Label47)
        Me.Panel_Buai.Controls.Add(Me.TextBox_NB_SERIAL)
        Me.Panel_Buai.Controls.Add(Me.Label46)
        Me.Panel_Buai.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Buai.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Buai.Name = "Panel_Buai"
        Me.Panel_Buai.Size = New System.Drawing.Size(970, 67)
        Me.Panel_Buai.TabIndex = 1
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(691, 29)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(73, 12)
        Me.Label102.TabIndex = 247
        Me.Label102.Text = "買単価(下請)"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NB_GOUKEI_KAI
        '
        Me.TextBox_NB_GOUKEI_KAI.BackColor = System.Drawing.Color.White
        Me.TextBox_NB_GOUKEI_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "BUAI_GOUKEI_KAI", True))
        Me.TextBox_NB_GOUKEI_KAI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NB_GOUKEI_KAI.Location = New System.Drawing.Point(778, 44)
        Me.TextBox_NB_GOUKEI_KAI.Name = "TextBox_NB_GOUKEI_KAI"
        Me.TextBox_NB_GOUKEI_KAI.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NB_GOUKEI_KAI.TabIndex = 13
        Me.TextBox_NB_GOUKEI_KAI.TabStop = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(776, 29)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(73, 12)
        Me.Label101.TabIndex = 245
        Me.Label101.Text = "買金額(下請)"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NB_TANKA_KAI
        '
        Me.TextBox_NB_TANKA_KAI.BackColor = System.Drawing.Color.White
        Me.TextBox_NB_TANKA_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "BUAI_TANKA_KAI", True))
        Me.TextBox_NB_TANKA_KAI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NB_TANKA_KAI.Location = New System.Drawing.Point(692, 44)
        Me.TextBox_NB_TANKA_KAI.Name = "TextBox_NB_TANKA_KAI"
        Me.TextBox_NB_TANKA_KAI.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NB_TANKA_KAI.TabIndex = 12
        '
        'Button_NB_TANKA
        '
        Me.Button_NB_TANKA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_NB_TANKA.ForeColor = System.Drawing.Color.Blue
        Me.Button_NB_TANKA.Location = New System.Drawing.Point(435, 25)
        Me.Button_NB_TANKA.Name = "Button_NB_TANKA"
        Me.Button_NB_TANKA.Size = New System.Drawing.Size(40, 19)
        Me.Button_NB_TANKA.TabIndex = 8
        Me.Button_NB_TANKA.Text = "単価"
        Me.Button_NB_TANKA.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(309, 7)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 12)
        Me.Label42.TabIndex = 242
        Me.Label42.Text = "状況"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Deki_End_State
        '
        Me.TextBox_Deki_End_State.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Deki_End_State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "END_STATE", True))
        Me.TextBox_Deki_End_State.Enabled = False
        Me.TextBox_Deki_End_State.Location = New System.Drawing.Point(344, 3)
        Me.TextBox_Deki_End_State.Name = "TextBox_Deki_End_State"
        Me.TextBox_Deki_End_State.ReadOnly = True
        Me.TextBox_Deki_End_State.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_Deki_End_State.TabIndex = 3
        Me.TextBox_Deki_End_State.TabStop = False
        '
        'Button_Deki_End
        '
        Me.Button_Deki_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Deki_End.Location = New System.Drawing.Point(243, 2)
        Me.Button_Deki_End.Name = "Button_Deki_End"
        Me.Button_Deki_End.Size = New System.Drawing.Size(54, 23)
        Me.Button_Deki_End.TabIndex = 2
        Me.Button_Deki_End.Text = "終了"
        Me.Button_Deki_End.UseVisualStyleBackColor = False
        '
        'CheckBox_BU_SeikuV
        '
        Me.CheckBox_BU_SeikuV.AutoSize = True
        Me.CheckBox_BU_SeikuV.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_BU_SeikuV.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_N_BUAI, "BU_SeikyuV_FLG", True))
        Me.CheckBox_BU_SeikuV.Location = New System.Drawing.Point(521, 7)
        Me.CheckBox_BU_SeikuV.Name = "CheckBox_BU_SeikuV"
        Me.CheckBox_BU_SeikuV.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox_BU_SeikuV.TabIndex = 5
        Me.CheckBox_BU_SeikuV.Text = "請求書に記載"
        Me.CheckBox_BU_SeikuV.UseVisualStyleBackColor = True
        '
        'CheckBox_Deki_End_Flg
        '
        Me.CheckBox_Deki_End_Flg.AutoSize = True
        Me.CheckBox_Deki_End_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_N_BUAI, "GENBA_END_FLG", True))
        Me.CheckBox_Deki_End_Flg.Location = New System.Drawing.Point(455, 6)
        Me.CheckBox_Deki_End_Flg.Name = "CheckBox_Deki_End_Flg"
        Me.CheckBox_Deki_End_Flg.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Deki_End_Flg.TabIndex = 4
        Me.CheckBox_Deki_End_Flg.Text = "終了"
        Me.CheckBox_Deki_End_Flg.UseVisualStyleBackColor = True
        '
        'ComboBox_NB_NAME2
        '
        Me.ComboBox_NB_NAME2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "BUAI_NAME2", True))
        Me.ComboBox_NB_NAME2.FormattingEnabled = True
        Me.ComboBox_NB_NAME2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_NB_NAME2.Items.AddRange(New Object() {"全て"})
        Me.ComboBox_NB_NAME2.Location = New System.Drawing.Point(220, 43)
        Me.ComboBox_NB_NAME2.Name = "ComboBox_NB_NAME2"
        Me.ComboBox_NB_NAME2.Size = New System.Drawing.Size(209, 20)
        Me.ComboBox_NB_NAME2.TabIndex = 7
        '
        'ComboBox_NB_NAME1
        '
        Me.ComboBox_NB_NAME1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "BUAI_NAME1", True))
        Me.ComboBox_NB_NAME1.FormattingEnabled = True
        Me.ComboBox_NB_NAME1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_NB_NAME1.Items.AddRange(New Object() {"全て"})
        Me.ComboBox_NB_NAME1.Location = New System.Drawing.Point(9, 43)
        Me.ComboBox_NB_NAME1.Name = "ComboBox_NB_NAME1"
        Me.ComboBox_NB_NAME1.Size = New System.Drawing.Size(209, 20)
        Me.ComboBox_NB_NAME1.TabIndex = 6
        '
        'TextBox_NB_GOUKEI
        '
        Me.TextBox_NB_GOUKEI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_NB_GOUKEI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "BUAI_GOUKEI", True))
        Me.TextBox_NB_GOUKEI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NB_GOUKEI.Location = New System.Drawing.Point(607, 44)
        Me.TextBox_NB_GOUKEI.Name = "TextBox_NB_GOUKEI"
        Me.TextBox_NB_GOUKEI.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NB_GOUKEI.TabIndex = 11
        Me.TextBox_NB_GOUKEI.TabStop = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(605, 29)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(41, 12)
        Me.Label53.TabIndex = 215
        Me.Label53.Text = "売金額"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NB_KOSU
        '
        Me.TextBox_NB_KOSU.BackColor = System.Drawing.Color.White
        Me.TextBox_NB_KOSU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "BUAI_KOSU", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.TextBox_NB_KOSU.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NB_KOSU.Location = New System.Drawing.Point(521, 44)
        Me.TextBox_NB_KOSU.Name = "TextBox_NB_KOSU"
        Me.TextBox_NB_KOSU.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NB_KOSU.TabIndex = 10
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(519, 29)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 12)
        Me.Label52.TabIndex = 213
        Me.Label52.Text = "数量"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NB_TANKA
        '
        Me.TextBox_NB_TANKA.BackColor = System.Drawing.Color.White
        Me.TextBox_NB_TANKA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "BUAI_TANKA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.TextBox_NB_TANKA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NB_TANKA.Location = New System.Drawing.Point(435, 44)
        Me.TextBox_NB_TANKA.Name = "TextBox_NB_TANKA"
        Me.TextBox_NB_TANKA.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NB_TANKA.TabIndex = 9
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(219, 29)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(35, 12)
        Me.Label48.TabIndex = 209
        Me.Label48.Text = "名称2"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 29)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(35, 12)
        Me.Label47.TabIndex = 207
        Me.Label47.Text = "名称1"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NB_SERIAL
        '
        Me.TextBox_NB_SERIAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_NB_SERIAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "BUAI_SERIAL", True))
        Me.TextBox_NB_SERIAL.Enabled = False
        Me.TextBox_NB_SERIAL.Location = New System.Drawing.Point(41, 4)
        Me.TextBox_NB_SERIAL.Name = "TextBox_NB_SERIAL"
        Me.TextBox_NB_SERIAL.Size = New System.Drawing.Size(85, 19)
        Me.TextBox_NB_SERIAL.TabIndex = 1
        Me.TextBox_NB_SERIAL.TabStop = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(7, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 12)
        Me.Label46.TabIndex = 205
        Me.Label46.Text = "ｼﾘｱﾙ"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_Deki_Deb
        '
        Me.GroupBox_Deki_Deb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Deki_Deb.Controls.Add(Me.TextBox_NB_DivisionFlg)
        Me.GroupBox_Deki_Deb.Controls.Add(Me.TextBox_NB_HistoryFlg)
        Me.GroupBox_Deki_Deb.Location = New System.Drawing.Point(797, 248)
        Me.GroupBox_Deki_Deb.Name = "GroupBox_Deki_Deb"
        Me.GroupBox_Deki_Deb.Size = New System.Drawing.Size(166, 44)
        Me.GroupBox_Deki_Deb.TabIndex = 219
        Me.GroupBox_Deki_Deb.TabStop = False
        Me.GroupBox_Deki_Deb.Text = "デバッグ"
        '
        'TextBox_NB_DivisionFlg
        '
        Me.TextBox_NB_DivisionFlg.BackColor = System.Drawing.Color.White
        Me.TextBox_NB_DivisionFlg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "DIVISION_FLG", True))
        Me.TextBox_NB_DivisionFlg.Location = New System.Drawing.Point(38, 18)
        Me.TextBox_NB_DivisionFlg.Name = "TextBox_NB_DivisionFlg"
        Me.TextBox_NB_DivisionFlg.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_NB_DivisionFlg.TabIndex = 221
        '
        'TextBox_NB_HistoryFlg
        '
        Me.TextBox_NB_HistoryFlg.BackColor = System.Drawing.Color.White
        Me.TextBox_NB_HistoryFlg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_BUAI, "HISTORY_FLG", True))
        Me.TextBox_NB_HistoryFlg.Location = New System.Drawing.Point(6, 18)
        Me.TextBox_NB_HistoryFlg.Name = "TextBox_NB_HistoryFlg"
        Me.TextBox_NB_HistoryFlg.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_NB_HistoryFlg.TabIndex = 220
        '
        'BindingNavigator_BUAI
        '
        Me.BindingNavigator_BUAI.AddNewItem = Nothing
        Me.BindingNavigator_BUAI.BindingSource = Me.BindingSource_N_BUAI
        Me.BindingNavigator_BUAI.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_BUAI.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator_BUAI.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigator_BUAI.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator_BUAI.MoveFirstItem = Nothing
        Me.BindingNavigator_BUAI.MoveLastItem = Nothing
        Me.BindingNavigator_BUAI.MoveNextItem = Nothing
        Me.BindingNavigator_BUAI.MovePreviousItem = Nothing
        Me.BindingNavigator_BUAI.Name = "BindingNavigator_BUAI"
        Me.BindingNavigator_BUAI.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator_BUAI.Size = New System.Drawing.Size(970, 25)
        Me.BindingNavigator_BUAI.TabIndex = 0
        Me.BindingNavigator_BUAI.Text = "BindingNavigator1"
        Me.BindingNavigator_BUAI.Visible = False
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 19)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        '下請
        '
        Me.下請.Controls.Add(Me.GroupBox1)
        Me.下請.Controls.Add(Me.DataGridView_Sitauke)
        Me.下請.Controls.Add(Me.Panel8)
        Me.下請.Controls.Add(Me.Panel_SITAUKE)
        Me.下請.Location = New System.Drawing.Point(4, 21)
        Me.下請.Name = "下請"
        Me.下請.Size = New System.Drawing.Size(970, 269)
        Me.下請.TabIndex = 9
        Me.下請.Text = "下請"
        Me.下請.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TextBox_U_DiviFlg)
        Me.GroupBox1.Controls.Add(Me.TextBox_U_HisFlg)
        Me.GroupBox1.Controls.Add(Me.TextBox_U_NITEI_CODE)
        Me.GroupBox1.Controls.Add(Me.TextBox_UKE_Code)
        Me.GroupBox1.Controls.Add(Me.TextBox_U_Torihiki_Code)
        Me.GroupBox1.Controls.Add(Me.TextBox_U_Genba_Code)
        Me.GroupBox1.Controls.Add(Me.TextBox_U_Set_Day)
        Me.GroupBox1.Controls.Add(Me.TextBox_U_Day_Class)
        Me.GroupBox1.Location = New System.Drawing.Point(678, 195)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(289, 68)
        Me.GroupBox1.TabIndex = 240
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "下請"
        '
        'TextBox_U_DiviFlg
        '
        Me.TextBox_U_DiviFlg.BackColor = System.Drawing.Color.White
        Me.TextBox_U_DiviFlg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "DIVISION_FLG", True))
        Me.TextBox_U_DiviFlg.Location = New System.Drawing.Point(38, 18)
        Me.TextBox_U_DiviFlg.Name = "TextBox_U_DiviFlg"
        Me.TextBox_U_DiviFlg.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_U_DiviFlg.TabIndex = 221
        Me.TextBox_U_DiviFlg.TabStop = False
        '
        'BindingSource_N_SITAUKE
        '
        Me.BindingSource_N_SITAUKE.DataMember = "N_SITAUKE"
        Me.BindingSource_N_SITAUKE.DataSource = Me.PriviVexDataSet1
        '
        'TextBox_U_HisFlg
        '
        Me.TextBox_U_HisFlg.BackColor = System.Drawing.Color.White
        Me.TextBox_U_HisFlg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "HISTORY_FLG", True))
        Me.TextBox_U_HisFlg.Location = New System.Drawing.Point(6, 18)
        Me.TextBox_U_HisFlg.Name = "TextBox_U_HisFlg"
        Me.TextBox_U_HisFlg.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_U_HisFlg.TabIndex = 220
        Me.TextBox_U_HisFlg.TabStop = False
        '
        'TextBox_U_NITEI_CODE
        '
        Me.TextBox_U_NITEI_CODE.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_U_NITEI_CODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "NITEI_CODE", True))
        Me.TextBox_U_NITEI_CODE.Enabled = False
        Me.TextBox_U_NITEI_CODE.Location = New System.Drawing.Point(70, 18)
        Me.TextBox_U_NITEI_CODE.Name = "TextBox_U_NITEI_CODE"
        Me.TextBox_U_NITEI_CODE.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_U_NITEI_CODE.TabIndex = 210
        Me.TextBox_U_NITEI_CODE.TabStop = False
        '
        'TextBox_UKE_Code
        '
        Me.TextBox_UKE_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_UKE_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "UKE_CODE", True))
        Me.TextBox_UKE_Code.Enabled = False
        Me.TextBox_UKE_Code.Location = New System.Drawing.Point(214, 40)
        Me.TextBox_UKE_Code.Name = "TextBox_UKE_Code"
        Me.TextBox_UKE_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_UKE_Code.TabIndex = 207
        Me.TextBox_UKE_Code.TabStop = False
        '
        'TextBox_U_Torihiki_Code
        '
        Me.TextBox_U_Torihiki_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_U_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "TORIHIKI_CODE", True))
        Me.TextBox_U_Torihiki_Code.Enabled = False
        Me.TextBox_U_Torihiki_Code.Location = New System.Drawing.Point(142, 18)
        Me.TextBox_U_Torihiki_Code.Name = "TextBox_U_Torihiki_Code"
        Me.TextBox_U_Torihiki_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_U_Torihiki_Code.TabIndex = 208
        Me.TextBox_U_Torihiki_Code.TabStop = False
        '
        'TextBox_U_Genba_Code
        '
        Me.TextBox_U_Genba_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_U_Genba_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "GENBA_CODE", True))
        Me.TextBox_U_Genba_Code.Enabled = False
        Me.TextBox_U_Genba_Code.Location = New System.Drawing.Point(214, 18)
        Me.TextBox_U_Genba_Code.Name = "TextBox_U_Genba_Code"
        Me.TextBox_U_Genba_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_U_Genba_Code.TabIndex = 209
        Me.TextBox_U_Genba_Code.TabStop = False
        '
        'TextBox_U_Set_Day
        '
        Me.TextBox_U_Set_Day.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_U_Set_Day.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "SET_DAY", True))
        Me.TextBox_U_Set_Day.Enabled = False
        Me.TextBox_U_Set_Day.Location = New System.Drawing.Point(70, 40)
        Me.TextBox_U_Set_Day.Name = "TextBox_U_Set_Day"
        Me.TextBox_U_Set_Day.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_U_Set_Day.TabIndex = 211
        Me.TextBox_U_Set_Day.TabStop = False
        '
        'TextBox_U_Day_Class
        '
        Me.TextBox_U_Day_Class.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_U_Day_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "DAY_CLASS", True))
        Me.TextBox_U_Day_Class.Enabled = False
        Me.TextBox_U_Day_Class.Location = New System.Drawing.Point(142, 40)
        Me.TextBox_U_Day_Class.Name = "TextBox_U_Day_Class"
        Me.TextBox_U_Day_Class.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_U_Day_Class.TabIndex = 212
        Me.TextBox_U_Day_Class.TabStop = False
        '
        'DataGridView_Sitauke
        '
        Me.DataGridView_Sitauke.AllowUserToAddRows = False
        Me.DataGridView_Sitauke.AllowUserToDeleteRows = False
        Me.DataGridView_Sitauke.AllowUserToOrderColumns = True
        Me.DataGridView_Sitauke.AutoGenerateColumns = False
        Me.DataGridView_Sitauke.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Sitauke.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Sitauke.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YU_ID, Me.YU_NITEI_CODE, Me.NU_TORIHIKI_CODE, Me.NU_GENBA_CODE, Me.NU_HISTORY_FLG, Me.NU_DIVISION_FLG, Me.NU_ENTRY_DAY, Me.NU_SET_DAY, Me.NU_DAY_CLASS, Me.YU_TIME_START, Me.YU_TIME_END, Me.YU_UKE_CODE, Me.YU_UKE_NAME, Me.NU_GENBA_END_FLG, Me.NU_END_STATE, Me.NU_SHIME_FLG, Me.YU_OYA, Me.YU_SYOHIN_NAME, Me.YU_SAGYO_NAME, Me.YU_SAGYO_NAME2, Me.SYASU, Me.NINZU, Me.KOSU, Me.YU_MONEY_KAI, Me.YU_MONEY_URI, Me.YU_JITU_KAI, Me.YU_JITU_URI, Me.NU_TIME_ZANGYO, Me.NU_JITU_KAI_Zan, Me.NU_TIME_CHIKOKU, Me.NU_JITU_KAI_Cikoku, Me.NU_JITU__Add_NAME, Me.NU_JITU_KAI_Add})
        Me.DataGridView_Sitauke.ContextMenuStrip = Me.ContextMenuStrip3
        Me.DataGridView_Sitauke.DataSource = Me.BindingSource_N_SITAUKE
        Me.DataGridView_Sitauke.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Sitauke.Location = New System.Drawing.Point(0, 163)
        Me.DataGridView_Sitauke.MultiSelect = False
        Me.DataGridView_Sitauke.Name = "DataGridView_Sitauke"
        Me.DataGridView_Sitauke.ReadOnly = True
        Me.DataGridView_Sitauke.RowHeadersWidth = 15
        Me.DataGridView_Sitauke.RowTemplate.Height = 21
        Me.DataGridView_Sitauke.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Sitauke.Size = New System.Drawing.Size(970, 76)
        Me.DataGridView_Sitauke.TabIndex = 2
        '
        'YU_ID
        '
        Me.YU_ID.DataPropertyName = "ID"
        Me.YU_ID.HeaderText = "ID"
        Me.YU_ID.Name = "YU_ID"
        Me.YU_ID.ReadOnly = True
        Me.YU_ID.Visible = False
        Me.YU_ID.Width = 22
        '
        'YU_NITEI_CODE
        '
        Me.YU_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.YU_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.YU_NITEI_CODE.Name = "YU_NITEI_CODE"
        Me.YU_NITEI_CODE.ReadOnly = True
        Me.YU_NITEI_CODE.Width = 93
        '
        'NU_TORIHIKI_CODE
        '
        Me.NU_TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.NU_TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.NU_TORIHIKI_CODE.Name = "NU_TORIHIKI_CODE"
        Me.NU_TORIHIKI_CODE.ReadOnly = True
        Me.NU_TORIHIKI_CODE.Width = 112
        '
        'NU_GENBA_CODE
        '
        Me.NU_GENBA_CODE.DataPropertyName = "GENBA_CODE"
        Me.NU_GENBA_CODE.HeaderText = "GENBA_CODE"
        Me.NU_GENBA_CODE.Name = "NU_GENBA_CODE"
        Me.NU_GENBA_CODE.ReadOnly = True
        Me.NU_GENBA_CODE.Width = 104
        '
        'NU_HISTORY_FLG
        '
        Me.NU_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NU_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NU_HISTORY_FLG.Name = "NU_HISTORY_FLG"
        Me.NU_HISTORY_FLG.ReadOnly = True
        Me.NU_HISTORY_FLG.Visible = False
        Me.NU_HISTORY_FLG.Width = 103
        '
        'NU_DIVISION_FLG
        '
        Me.NU_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NU_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NU_DIVISION_FLG.Name = "NU_DIVISION_FLG"
        Me.NU_DIVISION_FLG.ReadOnly = True
        Me.NU_DIVISION_FLG.Visible = False
        Me.NU_DIVISION_FLG.Width = 103
        '
        'NU_ENTRY_DAY
        '
        Me.NU_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.NU_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.NU_ENTRY_DAY.Name = "NU_ENTRY_DAY"
        Me.NU_ENTRY_DAY.ReadOnly = True
        Me.NU_ENTRY_DAY.Visible = False
        Me.NU_ENTRY_DAY.Width = 94
        '
        'NU_SET_DAY
        '
        Me.NU_SET_DAY.DataPropertyName = "SET_DAY"
        Me.NU_SET_DAY.HeaderText = "SET_DAY"
        Me.NU_SET_DAY.Name = "NU_SET_DAY"
        Me.NU_SET_DAY.ReadOnly = True
        Me.NU_SET_DAY.Visible = False
        Me.NU_SET_DAY.Width = 78
        '
        'NU_DAY_CLASS
        '
        Me.NU_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.NU_DAY_CLASS.HeaderText = "DAY_CLASS"
        Me.NU_DAY_CLASS.Name = "NU_DAY_CLASS"
        Me.NU_DAY_CLASS.ReadOnly = True
        Me.NU_DAY_CLASS.Visible = False
        Me.NU_DAY_CLASS.Width = 93
        '
        'YU_TIME_START
        '
        Me.YU_TIME_START.DataPropertyName = "TIME_START"
        Me.YU_TIME_START.HeaderText = "開始"
        Me.YU_TIME_START.Name = "YU_TIME_START"
        Me.YU_TIME_START.ReadOnly = True
        Me.YU_TIME_START.Visible = False
        Me.YU_TIME_START.Width = 54
        '
        'YU_TIME_END
        '
        Me.YU_TIME_END.DataPropertyName = "TIME_END"
        Me.YU_TIME_END.HeaderText = "終了"
        Me.YU_TIME_END.Name = "YU_TIME_END"
        Me.YU_TIME_END.ReadOnly = True
        Me.YU_TIME_END.Visible = False
        Me.YU_TIME_END.Width = 54
        '
        'YU_UKE_CODE
        '
        Me.YU_UKE_CODE.DataPropertyName = "UKE_CODE"
        Me.YU_UKE_CODE.HeaderText = "UKE_CODE"
        Me.YU_UKE_CODE.Name = "YU_UKE_CODE"
        Me.YU_UKE_CODE.ReadOnly = True
        Me.YU_UKE_CODE.Width = 87
        '
        'YU_UKE_NAME
        '
        Me.YU_UKE_NAME.DataPropertyName = "UKE_NAME"
        Me.YU_UKE_NAME.HeaderText = "会社名"
        Me.YU_UKE_NAME.Name = "YU_UKE_NAME"
        Me.YU_UKE_NAME.ReadOnly = True
        Me.YU_UKE_NAME.Width = 66
        '
        'NU_GENBA_END_FLG
        '
        Me.NU_GENBA_END_FLG.DataPropertyName = "GENBA_END_FLG"
        Me.NU_GENBA_END_FLG.HeaderText = "現場終了"
        Me.NU_GENBA_END_FLG.Name = "NU_GENBA_END_FLG"
        Me.NU_GENBA_END_FLG.ReadOnly = True
        Me.NU_GENBA_END_FLG.Width = 59
        '
        'NU_END_STATE
        '
        Me.NU_END_STATE.DataPropertyName = "END_STATE"
        Me.NU_END_STATE.HeaderText = "終了状況"
        Me.NU_END_STATE.Name = "NU_END_STATE"
        Me.NU_END_STATE.ReadOnly = True
        Me.NU_END_STATE.Width = 78
        '
        'NU_SHIME_FLG
        '
        Me.NU_SHIME_FLG.DataPropertyName = "SHIME_FLG"
        Me.NU_SHIME_FLG.HeaderText = "請求〆"
        Me.NU_SHIME_FLG.Name = "NU_SHIME_FLG"
        Me.NU_SHIME_FLG.ReadOnly = True
        Me.NU_SHIME_FLG.Visible = False
        Me.NU_SHIME_FLG.Width = 47
        '
        'YU_OYA
        '
        Me.YU_OYA.DataPropertyName = "OYA"
        Me.YU_OYA.HeaderText = "分類"
        Me.YU_OYA.Name = "YU_OYA"
        Me.YU_OYA.ReadOnly = True
        Me.YU_OYA.Width = 54
        '
        'YU_SYOHIN_NAME
        '
        Me.YU_SYOHIN_NAME.DataPropertyName = "SYOHIN_NAME"
        Me.YU_SYOHIN_NAME.HeaderText = "商品"
        Me.YU_SYOHIN_NAME.Name = "YU_SYOHIN_NAME"
        Me.YU_SYOHIN_NAME.ReadOnly = True
        Me.YU_SYOHIN_NAME.Width = 54
        '
        'YU_SAGYO_NAME
        '
        Me.YU_SAGYO_NAME.DataPropertyName = "SAGYO_NAME"
        Me.YU_SAGYO_NAME.HeaderText = "作業1"
        Me.YU_SAGYO_NAME.Name = "YU_SAGYO_NAME"
        Me.YU_SAGYO_NAME.ReadOnly = True
        Me.YU_SAGYO_NAME.Width = 60
        '
        'YU_SAGYO_NAME2
        '
        Me.YU_SAGYO_NAME2.DataPropertyName = "SAGYO_NAME2"
        Me.YU_SAGYO_NAME2.HeaderText = "作業2"
        Me.YU_SAGYO_NAME2.Name = "YU_SAGYO_NAME2"
        Me.YU_SAGYO_NAME2.ReadOnly = True
        Me.YU_SAGYO_NAME2.Width = 60
        '
        'SYASU
        '
        Me.SYASU.DataPropertyName = "SYASU"
        Me.SYASU.HeaderText = "車数"
        Me.SYASU.Name = "SYASU"
        Me.SYASU.ReadOnly = True
        Me.SYASU.Width = 54
        '
        'NINZU
        '
        Me.NINZU.DataPropertyName = "NINZU"
        Me.NINZU.HeaderText = "人数"
        Me.NINZU.Name = "NINZU"
        Me.NINZU.ReadOnly = True
        Me.NINZU.Width = 54
        '
        'KOSU
        '
        Me.KOSU.DataPropertyName = "KOSU"
        Me.KOSU.HeaderText = "個数"
        Me.KOSU.Name = "KOSU"
        Me.KOSU.ReadOnly = True
        Me.KOSU.Width = 54
        '
        'YU_MONEY_KAI
        '
        Me.YU_MONEY_KAI.DataPropertyName = "MONEY_KAI"
    End Sub
End Class
