Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'YU_MONEY_KAI
        '
        Me.YU_MONEY_KAI.HeaderText = "MONEY_KAI"
        Me.YU_MONEY_KAI.Name = "YU_MONEY_KAI"
        Me.YU_MONEY_KAI.ReadOnly = True
        Me.YU_MONEY_KAI.Width = 91
        '
        'YU_MONEY_URI
        '
        Me.YU_MONEY_URI.DataPropertyName = "MONEY_URI"
        Me.YU_MONEY_URI.HeaderText = "MONEY_URI"
        Me.YU_MONEY_URI.Name = "YU_MONEY_URI"
        Me.YU_MONEY_URI.ReadOnly = True
        Me.YU_MONEY_URI.Width = 92
        '
        'YU_JITU_KAI
        '
        Me.YU_JITU_KAI.DataPropertyName = "JITU_KAI"
        Me.YU_JITU_KAI.HeaderText = "JITU_KAI"
        Me.YU_JITU_KAI.Name = "YU_JITU_KAI"
        Me.YU_JITU_KAI.ReadOnly = True
        Me.YU_JITU_KAI.Width = 77
        '
        'YU_JITU_URI
        '
        Me.YU_JITU_URI.DataPropertyName = "JITU_URI"
        Me.YU_JITU_URI.HeaderText = "JITU_URI"
        Me.YU_JITU_URI.Name = "YU_JITU_URI"
        Me.YU_JITU_URI.ReadOnly = True
        Me.YU_JITU_URI.Width = 78
        '
        'NU_TIME_ZANGYO
        '
        Me.NU_TIME_ZANGYO.DataPropertyName = "TIME_ZANGYO"
        Me.NU_TIME_ZANGYO.HeaderText = "TIME_ZANGYO"
        Me.NU_TIME_ZANGYO.Name = "NU_TIME_ZANGYO"
        Me.NU_TIME_ZANGYO.ReadOnly = True
        Me.NU_TIME_ZANGYO.Width = 106
        '
        'NU_JITU_KAI_Zan
        '
        Me.NU_JITU_KAI_Zan.DataPropertyName = "JITU_KAI_Zan"
        Me.NU_JITU_KAI_Zan.HeaderText = "JITU_KAI_Zan"
        Me.NU_JITU_KAI_Zan.Name = "NU_JITU_KAI_Zan"
        Me.NU_JITU_KAI_Zan.ReadOnly = True
        '
        'NU_TIME_CHIKOKU
        '
        Me.NU_TIME_CHIKOKU.DataPropertyName = "TIME_CHIKOKU"
        Me.NU_TIME_CHIKOKU.HeaderText = "TIME_CHIKOKU"
        Me.NU_TIME_CHIKOKU.Name = "NU_TIME_CHIKOKU"
        Me.NU_TIME_CHIKOKU.ReadOnly = True
        Me.NU_TIME_CHIKOKU.Width = 109
        '
        'NU_JITU_KAI_Cikoku
        '
        Me.NU_JITU_KAI_Cikoku.DataPropertyName = "JITU_KAI_Cikoku"
        Me.NU_JITU_KAI_Cikoku.HeaderText = "JITU_KAI_Cikoku"
        Me.NU_JITU_KAI_Cikoku.Name = "NU_JITU_KAI_Cikoku"
        Me.NU_JITU_KAI_Cikoku.ReadOnly = True
        Me.NU_JITU_KAI_Cikoku.Width = 116
        '
        'NU_JITU__Add_NAME
        '
        Me.NU_JITU__Add_NAME.DataPropertyName = "JITU__Add_NAME"
        Me.NU_JITU__Add_NAME.HeaderText = "JITU__Add_NAME"
        Me.NU_JITU__Add_NAME.Name = "NU_JITU__Add_NAME"
        Me.NU_JITU__Add_NAME.ReadOnly = True
        Me.NU_JITU__Add_NAME.Width = 119
        '
        'NU_JITU_KAI_Add
        '
        Me.NU_JITU_KAI_Add.DataPropertyName = "JITU_KAI_Add"
        Me.NU_JITU_KAI_Add.HeaderText = "JITU_KAI_Add"
        Me.NU_JITU_KAI_Add.Name = "NU_JITU_KAI_Add"
        Me.NU_JITU_KAI_Add.ReadOnly = True
        Me.NU_JITU_KAI_Add.Width = 101
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.TextBox_YU_KAI)
        Me.Panel8.Controls.Add(Me.Label72)
        Me.Panel8.Controls.Add(Me.TextBox_YU_URI)
        Me.Panel8.Controls.Add(Me.Label85)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 239)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(970, 30)
        Me.Panel8.TabIndex = 3
        '
        'TextBox_YU_KAI
        '
        Me.TextBox_YU_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YU_KAI.Location = New System.Drawing.Point(225, 3)
        Me.TextBox_YU_KAI.Name = "TextBox_YU_KAI"
        Me.TextBox_YU_KAI.ReadOnly = True
        Me.TextBox_YU_KAI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YU_KAI.TabIndex = 2
        Me.TextBox_YU_KAI.TabStop = False
        Me.TextBox_YU_KAI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(170, 6)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(149, 16)
        Me.Label72.TabIndex = 232
        Me.Label72.Text = "買合計               "
        '
        'TextBox_YU_URI
        '
        Me.TextBox_YU_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YU_URI.Location = New System.Drawing.Point(67, 3)
        Me.TextBox_YU_URI.Name = "TextBox_YU_URI"
        Me.TextBox_YU_URI.ReadOnly = True
        Me.TextBox_YU_URI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YU_URI.TabIndex = 1
        Me.TextBox_YU_URI.TabStop = False
        Me.TextBox_YU_URI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(12, 6)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(149, 16)
        Me.Label85.TabIndex = 228
        Me.Label85.Text = "売合計               "
        '
        'Panel_SITAUKE
        '
        Me.Panel_SITAUKE.Controls.Add(Me.Label11)
        Me.Panel_SITAUKE.Controls.Add(Me.CheckBox_Uke_SIME_Flg)
        Me.Panel_SITAUKE.Controls.Add(Me.Button_Uke_CyakuCyusi)
        Me.Panel_SITAUKE.Controls.Add(Me.Button_Uke_Cyusi)
        Me.Panel_SITAUKE.Controls.Add(Me.Label111)
        Me.Panel_SITAUKE.Controls.Add(Me.Button_Uke_Cls)
        Me.Panel_SITAUKE.Controls.Add(Me.Button_Uke_End)
        Me.Panel_SITAUKE.Controls.Add(Me.TextBox_Uke_End_State)
        Me.Panel_SITAUKE.Controls.Add(Me.CheckBox_UKE_End_Flg)
        Me.Panel_SITAUKE.Controls.Add(Me.GroupBox_Uke_Sagyo)
        Me.Panel_SITAUKE.Controls.Add(Me.GroupBox_Uke_End)
        Me.Panel_SITAUKE.Controls.Add(Me.TextBox_U_Bikou)
        Me.Panel_SITAUKE.Controls.Add(Me.Label71)
        Me.Panel_SITAUKE.Controls.Add(Me.TextBox_Sitauke_Name)
        Me.Panel_SITAUKE.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_SITAUKE.Location = New System.Drawing.Point(0, 0)
        Me.Panel_SITAUKE.Name = "Panel_SITAUKE"
        Me.Panel_SITAUKE.Size = New System.Drawing.Size(970, 163)
        Me.Panel_SITAUKE.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 12)
        Me.Label11.TabIndex = 254
        Me.Label11.Text = "会社名"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Uke_SIME_Flg
        '
        Me.CheckBox_Uke_SIME_Flg.AutoSize = True
        Me.CheckBox_Uke_SIME_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_N_SITAUKE, "SHIME_FLG", True))
        Me.CheckBox_Uke_SIME_Flg.Enabled = False
        Me.CheckBox_Uke_SIME_Flg.Location = New System.Drawing.Point(628, 7)
        Me.CheckBox_Uke_SIME_Flg.Name = "CheckBox_Uke_SIME_Flg"
        Me.CheckBox_Uke_SIME_Flg.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_Uke_SIME_Flg.TabIndex = 10
        Me.CheckBox_Uke_SIME_Flg.Text = "明細〆"
        Me.CheckBox_Uke_SIME_Flg.UseVisualStyleBackColor = True
        '
        'Button_Uke_CyakuCyusi
        '
        Me.Button_Uke_CyakuCyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Uke_CyakuCyusi.Location = New System.Drawing.Point(404, 3)
        Me.Button_Uke_CyakuCyusi.Name = "Button_Uke_CyakuCyusi"
        Me.Button_Uke_CyakuCyusi.Size = New System.Drawing.Size(54, 23)
        Me.Button_Uke_CyakuCyusi.TabIndex = 7
        Me.Button_Uke_CyakuCyusi.Text = "現着中"
        Me.Button_Uke_CyakuCyusi.UseVisualStyleBackColor = False
        '
        'Button_Uke_Cyusi
        '
        Me.Button_Uke_Cyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Uke_Cyusi.Location = New System.Drawing.Point(346, 3)
        Me.Button_Uke_Cyusi.Name = "Button_Uke_Cyusi"
        Me.Button_Uke_Cyusi.Size = New System.Drawing.Size(54, 23)
        Me.Button_Uke_Cyusi.TabIndex = 6
        Me.Button_Uke_Cyusi.Text = "中止"
        Me.Button_Uke_Cyusi.UseVisualStyleBackColor = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(459, 8)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(29, 12)
        Me.Label111.TabIndex = 250
        Me.Label111.Text = "状況"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Uke_Cls
        '
        Me.Button_Uke_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Uke_Cls.Location = New System.Drawing.Point(693, 3)
        Me.Button_Uke_Cls.Name = "Button_Uke_Cls"
        Me.Button_Uke_Cls.Size = New System.Drawing.Size(54, 23)
        Me.Button_Uke_Cls.TabIndex = 11
        Me.Button_Uke_Cls.Text = "クリア"
        Me.Button_Uke_Cls.UseVisualStyleBackColor = False
        '
        'Button_Uke_End
        '
        Me.Button_Uke_End.AccessibleDescription = "作業終了時の時間と金額を設定します。"
        Me.Button_Uke_End.AccessibleRole = System.Windows.Forms.AccessibleRole.Client
        Me.Button_Uke_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Uke_End.Location = New System.Drawing.Point(288, 3)
        Me.Button_Uke_End.Name = "Button_Uke_End"
        Me.Button_Uke_End.Size = New System.Drawing.Size(54, 23)
        Me.Button_Uke_End.TabIndex = 5
        Me.Button_Uke_End.Text = "終了"
        Me.Button_Uke_End.UseVisualStyleBackColor = False
        '
        'TextBox_Uke_End_State
        '
        Me.TextBox_Uke_End_State.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_End_State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "END_STATE", True))
        Me.TextBox_Uke_End_State.Enabled = False
        Me.TextBox_Uke_End_State.Location = New System.Drawing.Point(489, 5)
        Me.TextBox_Uke_End_State.Name = "TextBox_Uke_End_State"
        Me.TextBox_Uke_End_State.ReadOnly = True
        Me.TextBox_Uke_End_State.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Uke_End_State.TabIndex = 8
        Me.TextBox_Uke_End_State.TabStop = False
        '
        'CheckBox_UKE_End_Flg
        '
        Me.CheckBox_UKE_End_Flg.AutoSize = True
        Me.CheckBox_UKE_End_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_N_SITAUKE, "GENBA_END_FLG", True))
        Me.CheckBox_UKE_End_Flg.Enabled = False
        Me.CheckBox_UKE_End_Flg.Location = New System.Drawing.Point(583, 7)
        Me.CheckBox_UKE_End_Flg.Name = "CheckBox_UKE_End_Flg"
        Me.CheckBox_UKE_End_Flg.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_UKE_End_Flg.TabIndex = 9
        Me.CheckBox_UKE_End_Flg.Text = "終了"
        Me.CheckBox_UKE_End_Flg.UseVisualStyleBackColor = True
        '
        'GroupBox_Uke_Sagyo
        '
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.TextBox_Uke_Bihi_Cnt)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.TextBox_Uke_Sya_Cnt)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.TextBox_Uke_Car_Cnt)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.TextBox_Uke_Sagyo2)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.TextBox_Uke_Sagyo)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.TextBox_Uke_Syohin)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.TextBox_Uke_Oya)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.Label112)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.Label109)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.Label125)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.Label110)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.Label113)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.Label126)
        Me.GroupBox_Uke_Sagyo.Controls.Add(Me.Label114)
        Me.GroupBox_Uke_Sagyo.Location = New System.Drawing.Point(9, 42)
        Me.GroupBox_Uke_Sagyo.Name = "GroupBox_Uke_Sagyo"
        Me.GroupBox_Uke_Sagyo.Size = New System.Drawing.Size(257, 115)
        Me.GroupBox_Uke_Sagyo.TabIndex = 2
        Me.GroupBox_Uke_Sagyo.TabStop = False
        Me.GroupBox_Uke_Sagyo.Text = "作業"
        '
        'TextBox_Uke_Bihi_Cnt
        '
        Me.TextBox_Uke_Bihi_Cnt.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_Bihi_Cnt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "KOSU", True))
        Me.TextBox_Uke_Bihi_Cnt.Enabled = False
        Me.TextBox_Uke_Bihi_Cnt.Location = New System.Drawing.Point(175, 94)
        Me.TextBox_Uke_Bihi_Cnt.Name = "TextBox_Uke_Bihi_Cnt"
        Me.TextBox_Uke_Bihi_Cnt.ReadOnly = True
        Me.TextBox_Uke_Bihi_Cnt.Size = New System.Drawing.Size(32, 19)
        Me.TextBox_Uke_Bihi_Cnt.TabIndex = 7
        '
        'TextBox_Uke_Sya_Cnt
        '
        Me.TextBox_Uke_Sya_Cnt.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_Sya_Cnt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "NINZU", True))
        Me.TextBox_Uke_Sya_Cnt.Enabled = False
        Me.TextBox_Uke_Sya_Cnt.Location = New System.Drawing.Point(124, 94)
        Me.TextBox_Uke_Sya_Cnt.Name = "TextBox_Uke_Sya_Cnt"
        Me.TextBox_Uke_Sya_Cnt.ReadOnly = True
        Me.TextBox_Uke_Sya_Cnt.Size = New System.Drawing.Size(32, 19)
        Me.TextBox_Uke_Sya_Cnt.TabIndex = 6
        '
        'TextBox_Uke_Car_Cnt
        '
        Me.TextBox_Uke_Car_Cnt.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_Car_Cnt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "SYASU", True))
        Me.TextBox_Uke_Car_Cnt.Enabled = False
        Me.TextBox_Uke_Car_Cnt.Location = New System.Drawing.Point(73, 94)
        Me.TextBox_Uke_Car_Cnt.Name = "TextBox_Uke_Car_Cnt"
        Me.TextBox_Uke_Car_Cnt.ReadOnly = True
        Me.TextBox_Uke_Car_Cnt.Size = New System.Drawing.Size(32, 19)
        Me.TextBox_Uke_Car_Cnt.TabIndex = 5
        '
        'TextBox_Uke_Sagyo2
        '
        Me.TextBox_Uke_Sagyo2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_Sagyo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "SAGYO_NAME2", True))
        Me.TextBox_Uke_Sagyo2.Enabled = False
        Me.TextBox_Uke_Sagyo2.Location = New System.Drawing.Point(73, 73)
        Me.TextBox_Uke_Sagyo2.Name = "TextBox_Uke_Sagyo2"
        Me.TextBox_Uke_Sagyo2.ReadOnly = True
        Me.TextBox_Uke_Sagyo2.Size = New System.Drawing.Size(170, 19)
        Me.TextBox_Uke_Sagyo2.TabIndex = 4
        '
        'TextBox_Uke_Sagyo
        '
        Me.TextBox_Uke_Sagyo.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_Sagyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "SAGYO_NAME", True))
        Me.TextBox_Uke_Sagyo.Enabled = False
        Me.TextBox_Uke_Sagyo.Location = New System.Drawing.Point(73, 52)
        Me.TextBox_Uke_Sagyo.Name = "TextBox_Uke_Sagyo"
        Me.TextBox_Uke_Sagyo.ReadOnly = True
        Me.TextBox_Uke_Sagyo.Size = New System.Drawing.Size(170, 19)
        Me.TextBox_Uke_Sagyo.TabIndex = 3
        '
        'TextBox_Uke_Syohin
        '
        Me.TextBox_Uke_Syohin.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_Syohin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "SYOHIN_NAME", True))
        Me.TextBox_Uke_Syohin.Enabled = False
        Me.TextBox_Uke_Syohin.Location = New System.Drawing.Point(73, 31)
        Me.TextBox_Uke_Syohin.Name = "TextBox_Uke_Syohin"
        Me.TextBox_Uke_Syohin.ReadOnly = True
        Me.TextBox_Uke_Syohin.Size = New System.Drawing.Size(170, 19)
        Me.TextBox_Uke_Syohin.TabIndex = 2
        '
        'TextBox_Uke_Oya
        '
        Me.TextBox_Uke_Oya.BackColor = System.Drawing.Color.White
        Me.TextBox_Uke_Oya.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "OYA", True))
        Me.TextBox_Uke_Oya.Enabled = False
        Me.TextBox_Uke_Oya.Location = New System.Drawing.Point(73, 10)
        Me.TextBox_Uke_Oya.Name = "TextBox_Uke_Oya"
        Me.TextBox_Uke_Oya.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Uke_Oya.TabIndex = 1
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(159, 97)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(17, 12)
        Me.Label112.TabIndex = 276
        Me.Label112.Text = "個"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(38, 13)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(29, 12)
        Me.Label109.TabIndex = 259
        Me.Label109.Text = "分類"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(108, 97)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(17, 12)
        Me.Label125.TabIndex = 274
        Me.Label125.Text = "人"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(0, 77)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(67, 12)
        Me.Label110.TabIndex = 222
        Me.Label110.Text = "作業2(詳細)"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(38, 31)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(29, 12)
        Me.Label113.TabIndex = 199
        Me.Label113.Text = "商品"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(57, 97)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(17, 12)
        Me.Label126.TabIndex = 272
        Me.Label126.Text = "車"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(38, 55)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(29, 12)
        Me.Label114.TabIndex = 197
        Me.Label114.Text = "作業"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_Uke_End
        '
        Me.GroupBox_Uke_End.Controls.Add(Me.Button_Uke_Kei)
        Me.GroupBox_Uke_End.Controls.Add(Me.ComboBox_Uke_Chikoku_Time)
        Me.GroupBox_Uke_End.Controls.Add(Me.ComboBox_Uke_Zangyo_Time)
        Me.GroupBox_Uke_End.Controls.Add(Me.ComboBox_Uke_JITU_TIME_KYUKEI)
        Me.GroupBox_Uke_End.Controls.Add(Me.ComboBox_Uke_Jitu_Time_End)
        Me.GroupBox_Uke_End.Controls.Add(Me.ComboBox_Uke_Jitu_Time_Start)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label115)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_Add_NAME)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label116)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_URI_Add)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_KAI_Add)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_MONEY_KAI_Cikoku)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_MONEY_KAI_Zan)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label117)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label118)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_URI)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_URI_Cikoku)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_URI_Zan)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_MONEY_URI_Cikoku)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_KAI)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_MONEY_URI_Zan)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_KAI_Cikoku)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_JITU_KAI_Zan)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label119)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_MONEY_KAI)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label120)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label121)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label122)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label123)
        Me.GroupBox_Uke_End.Controls.Add(Me.Label124)
        Me.GroupBox_Uke_End.Controls.Add(Me.TextBox_Uke_MONEY_URI)
        Me.GroupBox_Uke_End.Enabled = False
        Me.GroupBox_Uke_End.Location = New System.Drawing.Point(272, 29)
        Me.GroupBox_Uke_End.Name = "GroupBox_Uke_End"
        Me.GroupBox_Uke_End.Size = New System.Drawing.Size(459, 128)
        Me.GroupBox_Uke_End.TabIndex = 3
        Me.GroupBox_Uke_End.TabStop = False
        Me.GroupBox_Uke_End.Text = "実働"
        '
        'Button_Uke_Kei
        '
        Me.Button_Uke_Kei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Uke_Kei.ForeColor = System.Drawing.Color.Blue
        Me.Button_Uke_Kei.Location = New System.Drawing.Point(222, 104)
        Me.Button_Uke_Kei.Name = "Button_Uke_Kei"
        Me.Button_Uke_Kei.Size = New System.Drawing.Size(45, 22)
        Me.Button_Uke_Kei.TabIndex = 19
        Me.Button_Uke_Kei.Text = "合計"
        Me.Button_Uke_Kei.UseVisualStyleBackColor = True
        '
        'ComboBox_Uke_Chikoku_Time
        '
        Me.ComboBox_Uke_Chikoku_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "TIME_CHIKOKU", True))
        Me.ComboBox_Uke_Chikoku_Time.FormattingEnabled = True
        Me.ComboBox_Uke_Chikoku_Time.Location = New System.Drawing.Point(36, 65)
        Me.ComboBox_Uke_Chikoku_Time.Name = "ComboBox_Uke_Chikoku_Time"
        Me.ComboBox_Uke_Chikoku_Time.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_Uke_Chikoku_Time.TabIndex = 11
        '
        'ComboBox_Uke_Zangyo_Time
        '
        Me.ComboBox_Uke_Zangyo_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "TIME_ZANGYO", True))
        Me.ComboBox_Uke_Zangyo_Time.FormattingEnabled = True
        Me.ComboBox_Uke_Zangyo_Time.Location = New System.Drawing.Point(36, 45)
        Me.ComboBox_Uke_Zangyo_Time.Name = "ComboBox_Uke_Zangyo_Time"
        Me.ComboBox_Uke_Zangyo_Time.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_Uke_Zangyo_Time.TabIndex = 6
        '
        'ComboBox_Uke_JITU_TIME_KYUKEI
        '
        Me.ComboBox_Uke_JITU_TIME_KYUKEI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "TIME_KYUKEI", True))
        Me.ComboBox_Uke_JITU_TIME_KYUKEI.FormattingEnabled = True
        Me.ComboBox_Uke_JITU_TIME_KYUKEI.Location = New System.Drawing.Point(161, 24)
        Me.ComboBox_Uke_JITU_TIME_KYUKEI.Name = "ComboBox_Uke_JITU_TIME_KYUKEI"
        Me.ComboBox_Uke_JITU_TIME_KYUKEI.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_Uke_JITU_TIME_KYUKEI.TabIndex = 3
        '
        'ComboBox_Uke_Jitu_Time_End
        '
        Me.ComboBox_Uke_Jitu_Time_End.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Uke_Jitu_Time_End.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "TIME_END", True))
        Me.ComboBox_Uke_Jitu_Time_End.FormattingEnabled = True
        Me.ComboBox_Uke_Jitu_Time_End.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Uke_Jitu_Time_End.Location = New System.Drawing.Point(105, 24)
        Me.ComboBox_Uke_Jitu_Time_End.MaxLength = 5
        Me.ComboBox_Uke_Jitu_Time_End.Name = "ComboBox_Uke_Jitu_Time_End"
        Me.ComboBox_Uke_Jitu_Time_End.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_Uke_Jitu_Time_End.TabIndex = 2
        Me.ComboBox_Uke_Jitu_Time_End.Text = "17:00"
        '
        'ComboBox_Uke_Jitu_Time_Start
        '
        Me.ComboBox_Uke_Jitu_Time_Start.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Uke_Jitu_Time_Start.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "TIME_START", True))
        Me.ComboBox_Uke_Jitu_Time_Start.FormattingEnabled = True
        Me.ComboBox_Uke_Jitu_Time_Start.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Uke_Jitu_Time_Start.Location = New System.Drawing.Point(36, 24)
        Me.ComboBox_Uke_Jitu_Time_Start.MaxLength = 5
        Me.ComboBox_Uke_Jitu_Time_Start.Name = "ComboBox_Uke_Jitu_Time_Start"
        Me.ComboBox_Uke_Jitu_Time_Start.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_Uke_Jitu_Time_Start.TabIndex = 1
        Me.ComboBox_Uke_Jitu_Time_Start.Text = "08:00"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(167, 10)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(29, 12)
        Me.Label115.TabIndex = 219
        Me.Label115.Text = "休憩"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Uke_JITU_Add_NAME
        '
        Me.TextBox_Uke_JITU_Add_NAME.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_JITU_Add_NAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU__Add_NAME", True))
        Me.TextBox_Uke_JITU_Add_NAME.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Uke_JITU_Add_NAME.Location = New System.Drawing.Point(36, 85)
        Me.TextBox_Uke_JITU_Add_NAME.Name = "TextBox_Uke_JITU_Add_NAME"
        Me.TextBox_Uke_JITU_Add_NAME.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Uke_JITU_Add_NAME.TabIndex = 16
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(5, 88)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(29, 12)
        Me.Label116.TabIndex = 216
        Me.Label116.Text = "追加"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Uke_JITU_URI_Add
        '
        Me.TextBox_Uke_JITU_URI_Add.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_JITU_URI_Add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU_URI_Add", True))
        Me.TextBox_Uke_JITU_URI_Add.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_JITU_URI_Add.Location = New System.Drawing.Point(268, 85)
        Me.TextBox_Uke_JITU_URI_Add.Name = "TextBox_Uke_JITU_URI_Add"
        Me.TextBox_Uke_JITU_URI_Add.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_JITU_URI_Add.TabIndex = 17
        '
        'TextBox_Uke_JITU_KAI_Add
        '
        Me.TextBox_Uke_JITU_KAI_Add.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_JITU_KAI_Add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU_KAI_Add", True))
        Me.TextBox_Uke_JITU_KAI_Add.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_JITU_KAI_Add.Location = New System.Drawing.Point(393, 85)
        Me.TextBox_Uke_JITU_KAI_Add.Name = "TextBox_Uke_JITU_KAI_Add"
        Me.TextBox_Uke_JITU_KAI_Add.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_JITU_KAI_Add.TabIndex = 18
        '
        'TextBox_Uke_MONEY_KAI_Cikoku
        '
        Me.TextBox_Uke_MONEY_KAI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_MONEY_KAI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "MONEY_KAI_Cikoku", True))
        Me.TextBox_Uke_MONEY_KAI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_MONEY_KAI_Cikoku.Location = New System.Drawing.Point(333, 65)
        Me.TextBox_Uke_MONEY_KAI_Cikoku.Name = "TextBox_Uke_MONEY_KAI_Cikoku"
        Me.TextBox_Uke_MONEY_KAI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_MONEY_KAI_Cikoku.TabIndex = 14
        '
        'TextBox_Uke_MONEY_KAI_Zan
        '
        Me.TextBox_Uke_MONEY_KAI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_MONEY_KAI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "MONEY_KAI_Zan", True))
        Me.TextBox_Uke_MONEY_KAI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_MONEY_KAI_Zan.Location = New System.Drawing.Point(333, 45)
        Me.TextBox_Uke_MONEY_KAI_Zan.Name = "TextBox_Uke_MONEY_KAI_Zan"
        Me.TextBox_Uke_MONEY_KAI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_MONEY_KAI_Zan.TabIndex = 9
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(400, 10)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(41, 12)
        Me.Label117.TabIndex = 211
        Me.Label117.Text = "買金額"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(275, 10)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(41, 12)
        Me.Label118.TabIndex = 210
        Me.Label118.Text = "売金額"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Uke_JITU_URI
        '
        Me.TextBox_Uke_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_Uke_JITU_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU_URI", True))
        Me.TextBox_Uke_JITU_URI.Enabled = False
        Me.TextBox_Uke_JITU_URI.Location = New System.Drawing.Point(268, 105)
        Me.TextBox_Uke_JITU_URI.Name = "TextBox_Uke_JITU_URI"
        Me.TextBox_Uke_JITU_URI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_JITU_URI.TabIndex = 20
        Me.TextBox_Uke_JITU_URI.TabStop = False
        '
        'TextBox_Uke_JITU_URI_Cikoku
        '
        Me.TextBox_Uke_JITU_URI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_JITU_URI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU_URI_Cikoku", True))
        Me.TextBox_Uke_JITU_URI_Cikoku.Enabled = False
        Me.TextBox_Uke_JITU_URI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_JITU_URI_Cikoku.Location = New System.Drawing.Point(268, 65)
        Me.TextBox_Uke_JITU_URI_Cikoku.Name = "TextBox_Uke_JITU_URI_Cikoku"
        Me.TextBox_Uke_JITU_URI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_JITU_URI_Cikoku.TabIndex = 13
        '
        'TextBox_Uke_JITU_URI_Zan
        '
        Me.TextBox_Uke_JITU_URI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_JITU_URI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU_URI_Zan", True))
        Me.TextBox_Uke_JITU_URI_Zan.Enabled = False
        Me.TextBox_Uke_JITU_URI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_JITU_URI_Zan.Location = New System.Drawing.Point(268, 45)
        Me.TextBox_Uke_JITU_URI_Zan.Name = "TextBox_Uke_JITU_URI_Zan"
        Me.TextBox_Uke_JITU_URI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_JITU_URI_Zan.TabIndex = 8
        '
        'TextBox_Uke_MONEY_URI_Cikoku
        '
        Me.TextBox_Uke_MONEY_URI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_MONEY_URI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "MONEY_URI_Cikoku", True))
        Me.TextBox_Uke_MONEY_URI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_MONEY_URI_Cikoku.Location = New System.Drawing.Point(208, 65)
        Me.TextBox_Uke_MONEY_URI_Cikoku.Name = "TextBox_Uke_MONEY_URI_Cikoku"
        Me.TextBox_Uke_MONEY_URI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_MONEY_URI_Cikoku.TabIndex = 12
        '
        'TextBox_Uke_JITU_KAI
        '
        Me.TextBox_Uke_JITU_KAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_Uke_JITU_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU_KAI", True))
        Me.TextBox_Uke_JITU_KAI.Enabled = False
        Me.TextBox_Uke_JITU_KAI.Location = New System.Drawing.Point(393, 105)
        Me.TextBox_Uke_JITU_KAI.Name = "TextBox_Uke_JITU_KAI"
        Me.TextBox_Uke_JITU_KAI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_JITU_KAI.TabIndex = 21
        Me.TextBox_Uke_JITU_KAI.TabStop = False
        '
        'TextBox_Uke_MONEY_URI_Zan
        '
        Me.TextBox_Uke_MONEY_URI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_MONEY_URI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "MONEY_URI_Zan", True))
        Me.TextBox_Uke_MONEY_URI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_MONEY_URI_Zan.Location = New System.Drawing.Point(208, 45)
        Me.TextBox_Uke_MONEY_URI_Zan.Name = "TextBox_Uke_MONEY_URI_Zan"
        Me.TextBox_Uke_MONEY_URI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_MONEY_URI_Zan.TabIndex = 7
        '
        'TextBox_Uke_JITU_KAI_Cikoku
        '
        Me.TextBox_Uke_JITU_KAI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_JITU_KAI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU_KAI_Cikoku", True))
        Me.TextBox_Uke_JITU_KAI_Cikoku.Enabled = False
        Me.TextBox_Uke_JITU_KAI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_JITU_KAI_Cikoku.Location = New System.Drawing.Point(393, 65)
        Me.TextBox_Uke_JITU_KAI_Cikoku.Name = "TextBox_Uke_JITU_KAI_Cikoku"
        Me.TextBox_Uke_JITU_KAI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_JITU_KAI_Cikoku.TabIndex = 15
        '
        'TextBox_Uke_JITU_KAI_Zan
        '
        Me.TextBox_Uke_JITU_KAI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_JITU_KAI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "JITU_KAI_Zan", True))
        Me.TextBox_Uke_JITU_KAI_Zan.Enabled = False
        Me.TextBox_Uke_JITU_KAI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_JITU_KAI_Zan.Location = New System.Drawing.Point(393, 45)
        Me.TextBox_Uke_JITU_KAI_Zan.Name = "TextBox_Uke_JITU_KAI_Zan"
        Me.TextBox_Uke_JITU_KAI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_JITU_KAI_Zan.TabIndex = 10
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(340, 10)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(41, 12)
        Me.Label119.TabIndex = 202
        Me.Label119.Text = "買単価"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Uke_MONEY_KAI
        '
        Me.TextBox_Uke_MONEY_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_MONEY_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "MONEY_KAI", True))
        Me.TextBox_Uke_MONEY_KAI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_MONEY_KAI.Location = New System.Drawing.Point(393, 25)
        Me.TextBox_Uke_MONEY_KAI.Name = "TextBox_Uke_MONEY_KAI"
        Me.TextBox_Uke_MONEY_KAI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_MONEY_KAI.TabIndex = 5
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(5, 68)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(29, 12)
        Me.Label120.TabIndex = 196
        Me.Label120.Text = "遅刻"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(5, 48)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(29, 12)
        Me.Label121.TabIndex = 195
        Me.Label121.Text = "残業"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(215, 10)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(41, 12)
        Me.Label122.TabIndex = 200
        Me.Label122.Text = "売単価"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(5, 28)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(29, 12)
        Me.Label123.TabIndex = 194
        Me.Label123.Text = "時間"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(87, 28)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(17, 12)
        Me.Label124.TabIndex = 193
        Me.Label124.Text = "～"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Uke_MONEY_URI
        '
        Me.TextBox_Uke_MONEY_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Uke_MONEY_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "MONEY_URI", True))
        Me.TextBox_Uke_MONEY_URI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Uke_MONEY_URI.Location = New System.Drawing.Point(268, 25)
        Me.TextBox_Uke_MONEY_URI.Name = "TextBox_Uke_MONEY_URI"
        Me.TextBox_Uke_MONEY_URI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_Uke_MONEY_URI.TabIndex = 4
        Me.TextBox_Uke_MONEY_URI.Text = "123456"
        '
        'TextBox_U_Bikou
        '
        Me.TextBox_U_Bikou.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_U_Bikou.BackColor = System.Drawing.Color.White
        Me.TextBox_U_Bikou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "UKE_BIKOU", True))
        Me.TextBox_U_Bikou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_U_Bikou.Location = New System.Drawing.Point(737, 26)
        Me.TextBox_U_Bikou.Multiline = True
        Me.TextBox_U_Bikou.Name = "TextBox_U_Bikou"
        Me.TextBox_U_Bikou.Size = New System.Drawing.Size(230, 131)
        Me.TextBox_U_Bikou.TabIndex = 4
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(753, 11)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(38, 12)
        Me.Label71.TabIndex = 238
        Me.Label71.Text = "コメント"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Sitauke_Name
        '
        Me.TextBox_Sitauke_Name.AcceptsReturn = True
        Me.TextBox_Sitauke_Name.AcceptsTab = True
        Me.TextBox_Sitauke_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Sitauke_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SITAUKE, "UKE_NAME", True))
        Me.TextBox_Sitauke_Name.Enabled = False
        Me.TextBox_Sitauke_Name.Location = New System.Drawing.Point(52, 5)
        Me.TextBox_Sitauke_Name.Multiline = True
        Me.TextBox_Sitauke_Name.Name = "TextBox_Sitauke_Name"
        Me.TextBox_Sitauke_Name.Size = New System.Drawing.Size(214, 33)
        Me.TextBox_Sitauke_Name.TabIndex = 1
        Me.TextBox_Sitauke_Name.TabStop = False
        '
        '請求データ
        '
        Me.請求データ.Controls.Add(Me.DataGridView_Seikyu)
        Me.請求データ.Controls.Add(Me.Panel3)
        Me.請求データ.Location = New System.Drawing.Point(4, 21)
        Me.請求データ.Name = "請求データ"
        Me.請求データ.Size = New System.Drawing.Size(970, 269)
        Me.請求データ.TabIndex = 10
        Me.請求データ.Text = "請求データ"
        Me.請求データ.UseVisualStyleBackColor = True
        '
        'DataGridView_Seikyu
        '
        Me.DataGridView_Seikyu.AllowUserToAddRows = False
        Me.DataGridView_Seikyu.AllowUserToDeleteRows = False
        Me.DataGridView_Seikyu.AutoGenerateColumns = False
        Me.DataGridView_Seikyu.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Seikyu.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Seikyu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Seikyu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SE_TORIHIKI_NAME, Me.SE_GENBA_NAME, Me.SE_SET_DAY, Me.SE_DAY_CLASS, Me.SE_TIME_START, Me.SE_TIME_END, Me.SE_BUNRUI, Me.SE_HIN_NAME, Me.SE_SAGYO, Me.SE_SAGYO2, Me.SE_TANKA, Me.SE_KOSU, Me.SE_GOUKEI, Me.SE_ENTRY_DAY, Me.SE_ID, Me.SE_MAIN_KEY, Me.SE_RENBAN, Me.SE_NITEI_CODE, Me.SE_TORIHIKI_CODE, Me.SE_GENBA_CODE, Me.SE_MOTO_CODE, Me.SE_Sort1, Me.SE_Sort2})
        Me.DataGridView_Seikyu.DataSource = Me.BindingSource_SEIKYU
        Me.DataGridView_Seikyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Seikyu.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Seikyu.Name = "DataGridView_Seikyu"
        Me.DataGridView_Seikyu.ReadOnly = True
        Me.DataGridView_Seikyu.RowHeadersVisible = False
        Me.DataGridView_Seikyu.RowHeadersWidth = 15
        Me.DataGridView_Seikyu.RowTemplate.Height = 21
        Me.DataGridView_Seikyu.Size = New System.Drawing.Size(970, 239)
        Me.DataGridView_Seikyu.TabIndex = 1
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
        'SE_SAGYO2
        '
        Me.SE_SAGYO2.DataPropertyName = "SAGYO2"
        Me.SE_SAGYO2.HeaderText = "作業2"
        Me.SE_SAGYO2.Name = "SE_SAGYO2"
        Me.SE_SAGYO2.ReadOnly = True
        Me.SE_SAGYO2.Width = 60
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
    End Sub

End Class
