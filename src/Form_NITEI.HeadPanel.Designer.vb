Partial Class Form_NITEI
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "作業2"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'NYS_SYASU
        '
        Me.NYS_SYASU.DataPropertyName = "SYASU"
        Me.NYS_SYASU.FillWeight = 50.0!
        Me.NYS_SYASU.HeaderText = "車数"
        Me.NYS_SYASU.Name = "NYS_SYASU"
        Me.NYS_SYASU.Width = 54
        '
        'NYS_NINZU
        '
        Me.NYS_NINZU.DataPropertyName = "NINZU"
        Me.NYS_NINZU.FillWeight = 50.0!
        Me.NYS_NINZU.HeaderText = "人数"
        Me.NYS_NINZU.Name = "NYS_NINZU"
        Me.NYS_NINZU.Width = 54
        '
        'NYS_KOSU
        '
        Me.NYS_KOSU.DataPropertyName = "KOSU"
        Me.NYS_KOSU.FillWeight = 50.0!
        Me.NYS_KOSU.HeaderText = "個数"
        Me.NYS_KOSU.Name = "NYS_KOSU"
        Me.NYS_KOSU.Width = 54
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
        Me.UKE_NAME.HeaderText = "下請会社"
        Me.UKE_NAME.Name = "UKE_NAME"
        Me.UKE_NAME.ReadOnly = True
        Me.UKE_NAME.Width = 78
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
        Me.DataGridViewTextBoxColumn10.HeaderText = "車両"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 54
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
        Me.SYAIN_NAME_1.HeaderText = "管理1"
        Me.SYAIN_NAME_1.Name = "SYAIN_NAME_1"
        Me.SYAIN_NAME_1.ReadOnly = True
        Me.SYAIN_NAME_1.Width = 60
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
        Me.SYAIN_NAME_2.HeaderText = "管理2"
        Me.SYAIN_NAME_2.Name = "SYAIN_NAME_2"
        Me.SYAIN_NAME_2.ReadOnly = True
        Me.SYAIN_NAME_2.Width = 60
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
        Me.SYAIN_NAME_3.HeaderText = "管理3"
        Me.SYAIN_NAME_3.Name = "SYAIN_NAME_3"
        Me.SYAIN_NAME_3.ReadOnly = True
        Me.SYAIN_NAME_3.Width = 60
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
        Me.SYAIN_NAME_4.HeaderText = "管理4"
        Me.SYAIN_NAME_4.Name = "SYAIN_NAME_4"
        Me.SYAIN_NAME_4.ReadOnly = True
        Me.SYAIN_NAME_4.Width = 60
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
        Me.SYAIN_NAME_5.HeaderText = "管理5"
        Me.SYAIN_NAME_5.Name = "SYAIN_NAME_5"
        Me.SYAIN_NAME_5.ReadOnly = True
        Me.SYAIN_NAME_5.Width = 60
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
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(22, 122)
        Me.Panel9.TabIndex = 217
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(1, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 30)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "予定"
        '
        'GroupBox_Day_Kubun
        '
        Me.GroupBox_Day_Kubun.Controls.Add(Me.Button_Day_Af)
        Me.GroupBox_Day_Kubun.Controls.Add(Me.Button_Day_Be)
        Me.GroupBox_Day_Kubun.Controls.Add(Me.CheckBox_Sime_MiFlg)
        Me.GroupBox_Day_Kubun.Controls.Add(Me.CheckBox_Genba_MiFlg)
        Me.GroupBox_Day_Kubun.Controls.Add(Me.Label22)
        Me.GroupBox_Day_Kubun.Controls.Add(Me.ComboBox_Day_Kubun)
        Me.GroupBox_Day_Kubun.Controls.Add(Me.MonthCalendar_Nit)
        Me.GroupBox_Day_Kubun.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_Day_Kubun.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Day_Kubun.Name = "GroupBox_Day_Kubun"
        Me.GroupBox_Day_Kubun.Size = New System.Drawing.Size(145, 247)
        Me.GroupBox_Day_Kubun.TabIndex = 1
        Me.GroupBox_Day_Kubun.TabStop = False
        Me.GroupBox_Day_Kubun.Text = "検索条件"
        '
        'Button_Day_Af
        '
        Me.Button_Day_Af.Location = New System.Drawing.Point(109, 160)
        Me.Button_Day_Af.Name = "Button_Day_Af"
        Me.Button_Day_Af.Size = New System.Drawing.Size(31, 20)
        Me.Button_Day_Af.TabIndex = 3
        Me.Button_Day_Af.Text = ">"
        Me.Button_Day_Af.UseVisualStyleBackColor = True
        '
        'Button_Day_Be
        '
        Me.Button_Day_Be.Location = New System.Drawing.Point(1, 160)
        Me.Button_Day_Be.Name = "Button_Day_Be"
        Me.Button_Day_Be.Size = New System.Drawing.Size(31, 20)
        Me.Button_Day_Be.TabIndex = 2
        Me.Button_Day_Be.Text = "<"
        Me.Button_Day_Be.UseVisualStyleBackColor = True
        '
        'Button_Deb
        '
        Me.Button_Deb.BackColor = System.Drawing.Color.Red
        Me.Button_Deb.Location = New System.Drawing.Point(404, 30)
        Me.Button_Deb.Name = "Button_Deb"
        Me.Button_Deb.Size = New System.Drawing.Size(75, 23)
        Me.Button_Deb.TabIndex = 219
        Me.Button_Deb.TabStop = False
        Me.Button_Deb.Text = "デバッグ"
        Me.Button_Deb.UseVisualStyleBackColor = False
        '
        'CheckBox_Sime_MiFlg
        '
        Me.CheckBox_Sime_MiFlg.AutoSize = True
        Me.CheckBox_Sime_MiFlg.Location = New System.Drawing.Point(8, 223)
        Me.CheckBox_Sime_MiFlg.Name = "CheckBox_Sime_MiFlg"
        Me.CheckBox_Sime_MiFlg.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_Sime_MiFlg.TabIndex = 6
        Me.CheckBox_Sime_MiFlg.Text = "請求書〆未終了"
        Me.CheckBox_Sime_MiFlg.UseVisualStyleBackColor = True
        '
        'CheckBox_Genba_MiFlg
        '
        Me.CheckBox_Genba_MiFlg.AutoSize = True
        Me.CheckBox_Genba_MiFlg.Location = New System.Drawing.Point(8, 206)
        Me.CheckBox_Genba_MiFlg.Name = "CheckBox_Genba_MiFlg"
        Me.CheckBox_Genba_MiFlg.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_Genba_MiFlg.TabIndex = 5
        Me.CheckBox_Genba_MiFlg.Text = "現場未終了"
        Me.CheckBox_Genba_MiFlg.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(3, 185)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 12)
        Me.Label22.TabIndex = 194
        Me.Label22.Text = "日区分"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Day_Kubun
        '
        Me.ComboBox_Day_Kubun.BackColor = System.Drawing.Color.White
        Me.ComboBox_Day_Kubun.FormattingEnabled = True
        Me.ComboBox_Day_Kubun.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Day_Kubun.Location = New System.Drawing.Point(48, 182)
        Me.ComboBox_Day_Kubun.Name = "ComboBox_Day_Kubun"
        Me.ComboBox_Day_Kubun.Size = New System.Drawing.Size(92, 20)
        Me.ComboBox_Day_Kubun.TabIndex = 4
        '
        'MonthCalendar_Nit
        '
        Me.MonthCalendar_Nit.Dock = System.Windows.Forms.DockStyle.Top
        Me.MonthCalendar_Nit.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.MonthCalendar_Nit.Location = New System.Drawing.Point(3, 15)
        Me.MonthCalendar_Nit.MaxSelectionCount = 31
        Me.MonthCalendar_Nit.Name = "MonthCalendar_Nit"
        Me.MonthCalendar_Nit.TabIndex = 1
        '
        'GroupBox_VIEW_Area
        '
        Me.GroupBox_VIEW_Area.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Button_Data_Write)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.GroupBox1)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Button_Deb)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_SIHARAI_KINGAKU)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label105)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.GroupBox_Head)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label25)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox1)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label21)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label9)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.CheckBox_Sekyu_Flg)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Seikyu_Kingaku)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.CheckBox_Shime_Flg)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.CheckBox_Genba_End)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Tantou3)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Tantou2)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Tantou1)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label12)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label11)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Car_Cnt)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Ninzu)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_End)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Start)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Day_Class)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label10)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label40)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label8)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label6)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label5)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label1)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label3)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label4)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Set_Car)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Set_Ninzu)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.Label2)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Kaisya_Name)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Genba_Name)
        Me.GroupBox_VIEW_Area.Controls.Add(Me.TextBox_Bikou)
        Me.GroupBox_VIEW_Area.Location = New System.Drawing.Point(155, 3)
        Me.GroupBox_VIEW_Area.Name = "GroupBox_VIEW_Area"
        Me.GroupBox_VIEW_Area.Size = New System.Drawing.Size(830, 247)
        Me.GroupBox_VIEW_Area.TabIndex = 2
        Me.GroupBox_VIEW_Area.TabStop = False
        '
        'Button_Data_Write
        '
        Me.Button_Data_Write.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Data_Write.Location = New System.Drawing.Point(404, 57)
        Me.Button_Data_Write.Name = "Button_Data_Write"
        Me.Button_Data_Write.Size = New System.Drawing.Size(75, 27)
        Me.Button_Data_Write.TabIndex = 228
        Me.Button_Data_Write.Text = "　保存　"
        Me.Button_Data_Write.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel12)
        Me.GroupBox1.Controls.Add(Me.Panel_Uke)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 87)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(499, 138)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Button_Map_View2)
        Me.Panel12.Controls.Add(Me.TextBox_Jyusyo)
        Me.Panel12.Controls.Add(Me.Button_Map_View3)
        Me.Panel12.Controls.Add(Me.TextBox_Syugou)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 82)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(493, 53)
        Me.Panel12.TabIndex = 0
        '
        'Button_Map_View2
        '
        Me.Button_Map_View2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Map_View2.ForeColor = System.Drawing.Color.Blue
        Me.Button_Map_View2.Location = New System.Drawing.Point(207, 2)
        Me.Button_Map_View2.Name = "Button_Map_View2"
        Me.Button_Map_View2.Size = New System.Drawing.Size(40, 23)
        Me.Button_Map_View2.TabIndex = 3
        Me.Button_Map_View2.Text = "現場"
        Me.Button_Map_View2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Map_View2.UseVisualStyleBackColor = True
        '
        'TextBox_Jyusyo
        '
        Me.TextBox_Jyusyo.AcceptsReturn = True
        Me.TextBox_Jyusyo.AcceptsTab = True
        Me.TextBox_Jyusyo.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Jyusyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_GENBA_JYUSYO", True))
        Me.TextBox_Jyusyo.Dock = System.Windows.Forms.DockStyle.Left
        Me.TextBox_Jyusyo.Location = New System.Drawing.Point(0, 0)
        Me.TextBox_Jyusyo.MaxLength = 250
        Me.TextBox_Jyusyo.Multiline = True
        Me.TextBox_Jyusyo.Name = "TextBox_Jyusyo"
        Me.TextBox_Jyusyo.Size = New System.Drawing.Size(249, 53)
        Me.TextBox_Jyusyo.TabIndex = 2
        Me.TextBox_Jyusyo.TabStop = False
        Me.TextBox_Jyusyo.Text = "見本県見本市見本町1-2-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見本ビル前"
        '
        'BindingSource_NITEI_MST
        '
        Me.BindingSource_NITEI_MST.DataMember = "NITEI_MST"
        Me.BindingSource_NITEI_MST.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_NITEI_MST.Sort = "N_SET_DAY ASC, N_TIME_START ASC"
        '
        'Button_Map_View3
        '
        Me.Button_Map_View3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Map_View3.ForeColor = System.Drawing.Color.Blue
        Me.Button_Map_View3.Location = New System.Drawing.Point(451, 2)
        Me.Button_Map_View3.Name = "Button_Map_View3"
        Me.Button_Map_View3.Size = New System.Drawing.Size(40, 23)
        Me.Button_Map_View3.TabIndex = 5
        Me.Button_Map_View3.Text = "集合"
        Me.Button_Map_View3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Map_View3.UseVisualStyleBackColor = True
        '
        'TextBox_Syugou
        '
        Me.TextBox_Syugou.AcceptsReturn = True
        Me.TextBox_Syugou.AcceptsTab = True
        Me.TextBox_Syugou.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Syugou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_SYUGOU_JYUSYO", True))
        Me.TextBox_Syugou.Dock = System.Windows.Forms.DockStyle.Right
        Me.TextBox_Syugou.Location = New System.Drawing.Point(250, 0)
        Me.TextBox_Syugou.MaxLength = 250
        Me.TextBox_Syugou.Multiline = True
        Me.TextBox_Syugou.Name = "TextBox_Syugou"
        Me.TextBox_Syugou.Size = New System.Drawing.Size(243, 53)
        Me.TextBox_Syugou.TabIndex = 4
        Me.TextBox_Syugou.TabStop = False
        Me.TextBox_Syugou.Text = "見本県見本市見本町1-2-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見本ビル前"
        '
        'Panel_Uke
        '
        Me.Panel_Uke.Controls.Add(Me.DataGridView_Sitauke)
        Me.Panel_Uke.Controls.Add(Me.Panel11)
        Me.Panel_Uke.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Uke.Location = New System.Drawing.Point(3, 15)
        Me.Panel_Uke.Name = "Panel_Uke"
        Me.Panel_Uke.Size = New System.Drawing.Size(493, 67)
        Me.Panel_Uke.TabIndex = 218
        '
        'DataGridView_Sitauke
        '
        Me.DataGridView_Sitauke.AllowUserToAddRows = False
        Me.DataGridView_Sitauke.AllowUserToDeleteRows = False
        Me.DataGridView_Sitauke.AllowUserToOrderColumns = True
        Me.DataGridView_Sitauke.AutoGenerateColumns = False
        Me.DataGridView_Sitauke.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Sitauke.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Sitauke.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YU_ID, Me.NU_SET_DAY, Me.NU_DAY_CLASS, Me.NU_HISTORY_FLG, Me.NU_DIVISION_FLG, Me.NU_ENTRY_DAY, Me.YS_TORIHIKI_CODE, Me.DataGridViewTextBoxColumn9, Me.NU_GENBA_END_FLG, Me.NU_END_STATE, Me.SHIMEFLGDataGridViewCheckBoxColumn, Me.SYOHIN_NAME, Me.SAGYO_NAME, Me.SAGYO_NAME2, Me.SYASU, Me.NINZU, Me.JITU_KAI, Me.JITU_URI})
        Me.DataGridView_Sitauke.DataSource = Me.BindingSource_N_SITAUKE
        Me.DataGridView_Sitauke.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Sitauke.Location = New System.Drawing.Point(22, 0)
        Me.DataGridView_Sitauke.MultiSelect = False
        Me.DataGridView_Sitauke.Name = "DataGridView_Sitauke"
        Me.DataGridView_Sitauke.ReadOnly = True
        Me.DataGridView_Sitauke.RowHeadersWidth = 15
        Me.DataGridView_Sitauke.RowTemplate.Height = 21
        Me.DataGridView_Sitauke.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Sitauke.Size = New System.Drawing.Size(471, 67)
        Me.DataGridView_Sitauke.TabIndex = 1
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
        'NU_SET_DAY
        '
        Me.NU_SET_DAY.DataPropertyName = "SET_DAY"
        Me.NU_SET_DAY.HeaderText = "SET_DAY"
        Me.NU_SET_DAY.Name = "NU_SET_DAY"
        Me.NU_SET_DAY.ReadOnly = True
        Me.NU_SET_DAY.Visible = False
        Me.NU_SET_DAY.Width = 59
        '
        'NU_DAY_CLASS
        '
        Me.NU_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.NU_DAY_CLASS.HeaderText = "DAY_CLASS"
        Me.NU_DAY_CLASS.Name = "NU_DAY_CLASS"
        Me.NU_DAY_CLASS.ReadOnly = True
        Me.NU_DAY_CLASS.Visible = False
        Me.NU_DAY_CLASS.Width = 74
        '
        'NU_HISTORY_FLG
        '
        Me.NU_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NU_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NU_HISTORY_FLG.Name = "NU_HISTORY_FLG"
        Me.NU_HISTORY_FLG.ReadOnly = True
        Me.NU_HISTORY_FLG.Visible = False
        Me.NU_HISTORY_FLG.Width = 84
        '
        'NU_DIVISION_FLG
        '
        Me.NU_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NU_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NU_DIVISION_FLG.Name = "NU_DIVISION_FLG"
        Me.NU_DIVISION_FLG.ReadOnly = True
        Me.NU_DIVISION_FLG.Visible = False
        Me.NU_DIVISION_FLG.Width = 84
        '
        'NU_ENTRY_DAY
        '
        Me.NU_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.NU_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.NU_ENTRY_DAY.Name = "NU_ENTRY_DAY"
        Me.NU_ENTRY_DAY.ReadOnly = True
        Me.NU_ENTRY_DAY.Visible = False
        Me.NU_ENTRY_DAY.Width = 75
        '
        'YS_TORIHIKI_CODE
        '
        Me.YS_TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.YS_TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.YS_TORIHIKI_CODE.Name = "YS_TORIHIKI_CODE"
        Me.YS_TORIHIKI_CODE.ReadOnly = True
        Me.YS_TORIHIKI_CODE.Visible = False
        Me.YS_TORIHIKI_CODE.Width = 93
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "UKE_NAME"
        Me.DataGridViewTextBoxColumn9.HeaderText = "会社名"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 66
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
        'SHIMEFLGDataGridViewCheckBoxColumn
        '
        Me.SHIMEFLGDataGridViewCheckBoxColumn.DataPropertyName = "SHIME_FLG"
        Me.SHIMEFLGDataGridViewCheckBoxColumn.HeaderText = "SHIME_FLG"
        Me.SHIMEFLGDataGridViewCheckBoxColumn.Name = "SHIMEFLGDataGridViewCheckBoxColumn"
        Me.SHIMEFLGDataGridViewCheckBoxColumn.ReadOnly = True
        Me.SHIMEFLGDataGridViewCheckBoxColumn.Visible = False
        Me.SHIMEFLGDataGridViewCheckBoxColumn.Width = 70
        '
        'SYOHIN_NAME
        '
        Me.SYOHIN_NAME.DataPropertyName = "SYOHIN_NAME"
        Me.SYOHIN_NAME.HeaderText = "商品"
        Me.SYOHIN_NAME.Name = "SYOHIN_NAME"
        Me.SYOHIN_NAME.ReadOnly = True
        Me.SYOHIN_NAME.Width = 54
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
        Me.SAGYO_NAME2.HeaderText = "作業2"
        Me.SAGYO_NAME2.Name = "SAGYO_NAME2"
        Me.SAGYO_NAME2.ReadOnly = True
        Me.SAGYO_NAME2.Width = 60
        '
        'SYASU
        '
        Me.SYASU.DataPropertyName = "SYASU"
        Me.SYASU.HeaderText = "車"
        Me.SYASU.Name = "SYASU"
        Me.SYASU.ReadOnly = True
        Me.SYASU.Width = 42
        '
        'NINZU
        '
        Me.NINZU.DataPropertyName = "NINZU"
        Me.NINZU.HeaderText = "人"
        Me.NINZU.Name = "NINZU"
        Me.NINZU.ReadOnly = True
        Me.NINZU.Width = 42
        '
        'JITU_KAI
        '
        Me.JITU_KAI.DataPropertyName = "JITU_KAI"
        Me.JITU_KAI.HeaderText = "買"
        Me.JITU_KAI.Name = "JITU_KAI"
        Me.JITU_KAI.ReadOnly = True
        Me.JITU_KAI.Width = 42
        '
        'JITU_URI
        '
        Me.JITU_URI.DataPropertyName = "JITU_URI"
        Me.JITU_URI.HeaderText = "売"
        Me.JITU_URI.Name = "JITU_URI"
        Me.JITU_URI.ReadOnly = True
        Me.JITU_URI.Width = 42
        '
        'BindingSource_N_SITAUKE
        '
        Me.BindingSource_N_SITAUKE.DataMember = "N_SITAUKE"
        Me.BindingSource_N_SITAUKE.DataSource = Me.PriviVexDataSet1
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(22, 67)
        Me.Panel11.TabIndex = 218
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(1, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 30)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "下請"
        '
        'TextBox_SIHARAI_KINGAKU
        '
        Me.TextBox_SIHARAI_KINGAKU.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SIHARAI_KINGAKU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "SIHARAI_KINGAKU", True))
        Me.TextBox_SIHARAI_KINGAKU.Enabled = False
        Me.TextBox_SIHARAI_KINGAKU.Location = New System.Drawing.Point(451, 226)
        Me.TextBox_SIHARAI_KINGAKU.MaxLength = 7
        Me.TextBox_SIHARAI_KINGAKU.Name = "TextBox_SIHARAI_KINGAKU"
        Me.TextBox_SIHARAI_KINGAKU.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_SIHARAI_KINGAKU.Size = New System.Drawing.Size(54, 19)
        Me.TextBox_SIHARAI_KINGAKU.TabIndex = 21
        Me.TextBox_SIHARAI_KINGAKU.TabStop = False
        Me.TextBox_SIHARAI_KINGAKU.Text = "9999999"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(397, 230)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(53, 12)
        Me.Label105.TabIndex = 226
        Me.Label105.Text = "支払金額"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox_Head
        '
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Division_Flg)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Set_Day)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Torihiki_Code)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_History_Flg)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_Genba_Code)
        Me.GroupBox_Head.Controls.Add(Me.TextBox_NITEI_CODE)
        Me.GroupBox_Head.Location = New System.Drawing.Point(523, 36)
        Me.GroupBox_Head.Name = "GroupBox_Head"
        Me.GroupBox_Head.Size = New System.Drawing.Size(291, 33)
        Me.GroupBox_Head.TabIndex = 999
        Me.GroupBox_Head.TabStop = False
        Me.GroupBox_Head.Text = "デバッグ-日程MST"
        '
        'TextBox_Division_Flg
        '
        Me.TextBox_Division_Flg.BackColor = System.Drawing.Color.White
        Me.TextBox_Division_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "DIVISION_FLG", True))
        Me.TextBox_Division_Flg.Enabled = False
        Me.TextBox_Division_Flg.Location = New System.Drawing.Point(268, 10)
        Me.TextBox_Division_Flg.Name = "TextBox_Division_Flg"
        Me.TextBox_Division_Flg.Size = New System.Drawing.Size(18, 19)
        Me.TextBox_Division_Flg.TabIndex = 183
        Me.TextBox_Division_Flg.TabStop = False
        Me.TextBox_Division_Flg.Text = "0"
        '
        'TextBox_Set_Day
        '
        Me.TextBox_Set_Day.BackColor = System.Drawing.Color.White
        Me.TextBox_Set_Day.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_SET_DAY", True))
        Me.TextBox_Set_Day.Enabled = False
        Me.TextBox_Set_Day.Location = New System.Drawing.Point(6, 10)
        Me.TextBox_Set_Day.Name = "TextBox_Set_Day"
        Me.TextBox_Set_Day.Size = New System.Drawing.Size(66, 19)
        Me.TextBox_Set_Day.TabIndex = 108
        Me.TextBox_Set_Day.TabStop = False
        Me.TextBox_Set_Day.Text = "2008/11/15"
        '
        'TextBox_Torihiki_Code
        '
        Me.TextBox_Torihiki_Code.BackColor = System.Drawing.Color.White
        Me.TextBox_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_TORIHIKI_CODE", True))
        Me.TextBox_Torihiki_Code.Enabled = False
        Me.TextBox_Torihiki_Code.Location = New System.Drawing.Point(133, 10)
        Me.TextBox_Torihiki_Code.Name = "TextBox_Torihiki_Code"
        Me.TextBox_Torihiki_Code.Size = New System.Drawing.Size(55, 19)
        Me.TextBox_Torihiki_Code.TabIndex = 103
        Me.TextBox_Torihiki_Code.TabStop = False
        Me.TextBox_Torihiki_Code.Text = "T080001"
        '
        'TextBox_History_Flg
        '
        Me.TextBox_History_Flg.BackColor = System.Drawing.Color.White
        Me.TextBox_History_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "HISTORY_FLG", True))
        Me.TextBox_History_Flg.Enabled = False
        Me.TextBox_History_Flg.Location = New System.Drawing.Point(245, 10)
        Me.TextBox_History_Flg.Name = "TextBox_History_Flg"
        Me.TextBox_History_Flg.Size = New System.Drawing.Size(18, 19)
        Me.TextBox_History_Flg.TabIndex = 182
        Me.TextBox_History_Flg.TabStop = False
        Me.TextBox_History_Flg.Text = "0"
        '
        'TextBox_Genba_Code
        '
        Me.TextBox_Genba_Code.BackColor = System.Drawing.Color.White
        Me.TextBox_Genba_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_GENBA_CODE", True))
        Me.TextBox_Genba_Code.Enabled = False
        Me.TextBox_Genba_Code.Location = New System.Drawing.Point(189, 10)
        Me.TextBox_Genba_Code.Name = "TextBox_Genba_Code"
        Me.TextBox_Genba_Code.Size = New System.Drawing.Size(55, 19)
        Me.TextBox_Genba_Code.TabIndex = 105
        Me.TextBox_Genba_Code.TabStop = False
        Me.TextBox_Genba_Code.Text = "G080001"
        '
        'TextBox_NITEI_CODE
        '
        Me.TextBox_NITEI_CODE.BackColor = System.Drawing.Color.White
        Me.TextBox_NITEI_CODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "NITEI_CODE", True))
        Me.TextBox_NITEI_CODE.Enabled = False
        Me.TextBox_NITEI_CODE.Location = New System.Drawing.Point(76, 10)
        Me.TextBox_NITEI_CODE.Name = "TextBox_NITEI_CODE"
        Me.TextBox_NITEI_CODE.Size = New System.Drawing.Size(55, 19)
        Me.TextBox_NITEI_CODE.TabIndex = 107
        Me.TextBox_NITEI_CODE.TabStop = False
        Me.TextBox_NITEI_CODE.Text = "N080001"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(371, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 12)
        Me.Label25.TabIndex = 220
        Me.Label25.Text = "状況"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "END_STATE", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(404, 7)
        Me.TextBox1.MaxLength = 7
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(83, 19)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(13, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 12)
        Me.Label21.TabIndex = 218
        Me.Label21.Text = "事業所"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(279, 230)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 193
        Me.Label9.Text = "請求金額"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Sekyu_Flg
        '
        Me.CheckBox_Sekyu_Flg.AutoSize = True
        Me.CheckBox_Sekyu_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_NITEI_MST, "TORIHIKI_SEIKYU_FLG", True))
        Me.CheckBox_Sekyu_Flg.Enabled = False
        Me.CheckBox_Sekyu_Flg.Location = New System.Drawing.Point(150, 227)
        Me.CheckBox_Sekyu_Flg.Name = "CheckBox_Sekyu_Flg"
        Me.CheckBox_Sekyu_Flg.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Sekyu_Flg.TabIndex = 19
        Me.CheckBox_Sekyu_Flg.TabStop = False
        Me.CheckBox_Sekyu_Flg.Text = "請求書発送済"
        Me.CheckBox_Sekyu_Flg.UseVisualStyleBackColor = True
        '
        'TextBox_Seikyu_Kingaku
        '
        Me.TextBox_Seikyu_Kingaku.BackColor = System.Drawing.Color.White
        Me.TextBox_Seikyu_Kingaku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "SEIKYU_KINGAKU", True))
        Me.TextBox_Seikyu_Kingaku.Enabled = False
        Me.TextBox_Seikyu_Kingaku.Location = New System.Drawing.Point(338, 226)
        Me.TextBox_Seikyu_Kingaku.MaxLength = 7
        Me.TextBox_Seikyu_Kingaku.Name = "TextBox_Seikyu_Kingaku"
        Me.TextBox_Seikyu_Kingaku.Size = New System.Drawing.Size(54, 19)
        Me.TextBox_Seikyu_Kingaku.TabIndex = 20
        Me.TextBox_Seikyu_Kingaku.TabStop = False
        '
        'CheckBox_Shime_Flg
        '
        Me.CheckBox_Shime_Flg.AutoSize = True
        Me.CheckBox_Shime_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_NITEI_MST, "TORIHIKI_END_FLG", True))
        Me.CheckBox_Shime_Flg.Enabled = False
        Me.CheckBox_Shime_Flg.Location = New System.Drawing.Point(84, 227)
        Me.CheckBox_Shime_Flg.Name = "CheckBox_Shime_Flg"
        Me.CheckBox_Shime_Flg.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_Shime_Flg.TabIndex = 18
        Me.CheckBox_Shime_Flg.TabStop = False
        Me.CheckBox_Shime_Flg.Text = "請求〆"
        Me.CheckBox_Shime_Flg.UseVisualStyleBackColor = True
        '
        'CheckBox_Genba_End
        '
        Me.CheckBox_Genba_End.AutoSize = True
        Me.CheckBox_Genba_End.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_NITEI_MST, "GENBA_END_FLG", True))
        Me.CheckBox_Genba_End.Enabled = False
        Me.CheckBox_Genba_End.Location = New System.Drawing.Point(6, 227)
        Me.CheckBox_Genba_End.Name = "CheckBox_Genba_End"
        Me.CheckBox_Genba_End.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Genba_End.TabIndex = 17
        Me.CheckBox_Genba_End.TabStop = False
        Me.CheckBox_Genba_End.Text = "現場終了"
        Me.CheckBox_Genba_End.UseVisualStyleBackColor = True
        '
        'TextBox_Tantou3
        '
        Me.TextBox_Tantou3.BackColor = System.Drawing.Color.White
        Me.TextBox_Tantou3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox_Tantou3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "NG_TANTOU_NAME3", True))
        Me.TextBox_Tantou3.Location = New System.Drawing.Point(732, 8)
        Me.TextBox_Tantou3.MaxLength = 13
        Me.TextBox_Tantou3.Name = "TextBox_Tantou3"
        Me.TextBox_Tantou3.Size = New System.Drawing.Size(81, 19)
        Me.TextBox_Tantou3.TabIndex = 13
        Me.TextBox_Tantou3.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.詳細参照ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(119, 26)
        '
        '詳細参照ToolStripMenuItem
        '
        Me.詳細参照ToolStripMenuItem.Name = "詳細参照ToolStripMenuItem"
        Me.詳細参照ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.詳細参照ToolStripMenuItem.Text = "詳細参照"
        '
        'TextBox_Tantou2
        '
        Me.TextBox_Tantou2.BackColor = System.Drawing.Color.White
        Me.TextBox_Tantou2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox_Tantou2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "NG_TANTOU_NAME2", True))
        Me.TextBox_Tantou2.Location = New System.Drawing.Point(647, 8)
        Me.TextBox_Tantou2.MaxLength = 12
        Me.TextBox_Tantou2.Name = "TextBox_Tantou2"
        Me.TextBox_Tantou2.Size = New System.Drawing.Size(81, 19)
        Me.TextBox_Tantou2.TabIndex = 12
        Me.TextBox_Tantou2.TabStop = False
        '
        'TextBox_Tantou1
        '
        Me.TextBox_Tantou1.BackColor = System.Drawing.Color.White
        Me.TextBox_Tantou1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox_Tantou1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "NG_TANTOU_NAME1", True))
        Me.TextBox_Tantou1.Location = New System.Drawing.Point(564, 8)
        Me.TextBox_Tantou1.MaxLength = 11
        Me.TextBox_Tantou1.Name = "TextBox_Tantou1"
        Me.TextBox_Tantou1.Size = New System.Drawing.Size(81, 19)
        Me.TextBox_Tantou1.TabIndex = 11
        Me.TextBox_Tantou1.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 199
        Me.Label12.Text = "現場"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 198
        Me.Label11.Text = "社名"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Car_Cnt
        '
        Me.TextBox_Car_Cnt.BackColor = System.Drawing.Color.White
        Me.TextBox_Car_Cnt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_YOTEI_CAR_Cnt", True))
        Me.TextBox_Car_Cnt.Enabled = False
        Me.TextBox_Car_Cnt.Location = New System.Drawing.Point(356, 33)
        Me.TextBox_Car_Cnt.Name = "TextBox_Car_Cnt"
        Me.TextBox_Car_Cnt.Size = New System.Drawing.Size(27, 19)
        Me.TextBox_Car_Cnt.TabIndex = 8
        Me.TextBox_Car_Cnt.TabStop = False
        '
        'TextBox_Ninzu
        '
        Me.TextBox_Ninzu.BackColor = System.Drawing.Color.White
        Me.TextBox_Ninzu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_YOTEI_NINZU_Cnt", True))
        Me.TextBox_Ninzu.Enabled = False
        Me.TextBox_Ninzu.Location = New System.Drawing.Point(356, 54)
        Me.TextBox_Ninzu.Name = "TextBox_Ninzu"
        Me.TextBox_Ninzu.Size = New System.Drawing.Size(27, 19)
        Me.TextBox_Ninzu.TabIndex = 10
        Me.TextBox_Ninzu.TabStop = False
        '
        'TextBox_End
        '
        Me.TextBox_End.BackColor = System.Drawing.Color.White
        Me.TextBox_End.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_TIME_END", True))
        Me.TextBox_End.Enabled = False
        Me.TextBox_End.Location = New System.Drawing.Point(125, 7)
        Me.TextBox_End.MaxLength = 2
        Me.TextBox_End.Name = "TextBox_End"
        Me.TextBox_End.Size = New System.Drawing.Size(49, 19)
        Me.TextBox_End.TabIndex = 2
        Me.TextBox_End.TabStop = False
        '
        'TextBox_Start
        '
        Me.TextBox_Start.BackColor = System.Drawing.Color.White
        Me.TextBox_Start.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_TIME_START", True))
        Me.TextBox_Start.Enabled = False
        Me.TextBox_Start.Location = New System.Drawing.Point(57, 7)
        Me.TextBox_Start.Name = "TextBox_Start"
        Me.TextBox_Start.Size = New System.Drawing.Size(49, 19)
        Me.TextBox_Start.TabIndex = 1
        Me.TextBox_Start.TabStop = False
        '
        'TextBox_Day_Class
        '
        Me.TextBox_Day_Class.BackColor = System.Drawing.Color.White
        Me.TextBox_Day_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_DAY_CLASS", True))
        Me.TextBox_Day_Class.Enabled = False
        Me.TextBox_Day_Class.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Day_Class.Location = New System.Drawing.Point(235, 7)
        Me.TextBox_Day_Class.Name = "TextBox_Day_Class"
        Me.TextBox_Day_Class.Size = New System.Drawing.Size(81, 19)
        Me.TextBox_Day_Class.TabIndex = 3
        Me.TextBox_Day_Class.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 186
        Me.Label10.Text = "予定時間"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Window
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(793, 93)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(31, 12)
        Me.Label40.TabIndex = 147
        Me.Label40.Text = "備考"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(191, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 181
        Me.Label8.Text = "日区分"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(284, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 179
        Me.Label6.Text = "車両"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(284, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 178
        Me.Label5.Text = "人数"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(342, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "/"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(343, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 12)
        Me.Label3.TabIndex = 173
        Me.Label3.Text = "/"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(497, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "現場担当者"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Set_Car
        '
        Me.TextBox_Set_Car.BackColor = System.Drawing.Color.White
        Me.TextBox_Set_Car.Enabled = False
        Me.TextBox_Set_Car.Location = New System.Drawing.Point(314, 33)
        Me.TextBox_Set_Car.MaxLength = 2
        Me.TextBox_Set_Car.Name = "TextBox_Set_Car"
        Me.TextBox_Set_Car.Size = New System.Drawing.Size(27, 19)
        Me.TextBox_Set_Car.TabIndex = 7
        Me.TextBox_Set_Car.TabStop = False
        '
        'TextBox_Set_Ninzu
        '
        Me.TextBox_Set_Ninzu.BackColor = System.Drawing.Color.White
        Me.TextBox_Set_Ninzu.Enabled = False
        Me.TextBox_Set_Ninzu.Location = New System.Drawing.Point(314, 54)
        Me.TextBox_Set_Ninzu.MaxLength = 2
        Me.TextBox_Set_Ninzu.Name = "TextBox_Set_Ninzu"
        Me.TextBox_Set_Ninzu.Size = New System.Drawing.Size(27, 19)
        Me.TextBox_Set_Ninzu.TabIndex = 9
        Me.TextBox_Set_Ninzu.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(107, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = "～"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Kaisya_Name
        '
        Me.TextBox_Kaisya_Name.AcceptsReturn = True
        Me.TextBox_Kaisya_Name.AcceptsTab = True
        Me.TextBox_Kaisya_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_Kaisya_Name.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox_Kaisya_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "TORIHIKI_NAME", True))
        Me.TextBox_Kaisya_Name.ReadOnly = True
        Me.TextBox_Kaisya_Name.Location = New System.Drawing.Point(57, 32)
        Me.TextBox_Kaisya_Name.Multiline = True
        Me.TextBox_Kaisya_Name.Name = "TextBox_Kaisya_Name"
        Me.TextBox_Kaisya_Name.Size = New System.Drawing.Size(221, 33)
        Me.TextBox_Kaisya_Name.TabIndex = 5
        Me.TextBox_Kaisya_Name.TabStop = False
        '
        'TextBox_Genba_Name
        '
        Me.TextBox_Genba_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_Genba_Name.ContextMenuStrip = Me.ContextMenuStrip1
    End Sub

End Class
