Partial Class Form_SYAIN
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'GroupBox_Status
        '
        Me.GroupBox_Status.Location = New System.Drawing.Point(562, 7)
        Me.GroupBox_Status.Name = "GroupBox_Status"
        Me.GroupBox_Status.Size = New System.Drawing.Size(194, 149)
        Me.GroupBox_Status.TabIndex = 14
        Me.GroupBox_Status.TabStop = False
        Me.GroupBox_Status.Text = "社員ステータス"
        Me.GroupBox_Status.Visible = False
        '
        'FS_KadouKubun_CheckedListBox
        '
        Me.FS_KadouKubun_CheckedListBox.BackColor = System.Drawing.Color.White
        Me.FS_KadouKubun_CheckedListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FS_KadouKubun_CheckedListBox.FormattingEnabled = True
        Me.FS_KadouKubun_CheckedListBox.Items.AddRange(New Object() {"日勤", "夜勤"})
        Me.FS_KadouKubun_CheckedListBox.Location = New System.Drawing.Point(3, 15)
        Me.FS_KadouKubun_CheckedListBox.Name = "FS_KadouKubun_CheckedListBox"
        Me.FS_KadouKubun_CheckedListBox.Size = New System.Drawing.Size(188, 130)
        Me.FS_KadouKubun_CheckedListBox.TabIndex = 15
        '
        'Button_Mail
        '
        Me.Button_Mail.Location = New System.Drawing.Point(483, 88)
        Me.Button_Mail.Name = "Button_Mail"
        Me.Button_Mail.Size = New System.Drawing.Size(75, 23)
        Me.Button_Mail.TabIndex = 9
        Me.Button_Mail.Text = "メール連絡"
        Me.Button_Mail.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(164, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 12)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "携帯メール"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KEITAI_MAIL", True))
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.TextBox7.Location = New System.Drawing.Point(225, 91)
        Me.TextBox7.MaxLength = 50
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(252, 19)
        Me.TextBox7.TabIndex = 8
        '
        'TextBox_Name
        '
        Me.TextBox_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_NAME", True))
        Me.TextBox_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Name.Location = New System.Drawing.Point(225, 25)
        Me.TextBox_Name.MaxLength = 20
        Me.TextBox_Name.Name = "TextBox_Name"
        Me.TextBox_Name.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Name.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(346, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 12)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "TEL"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Keitai
        '
        Me.TextBox_Keitai.BackColor = System.Drawing.Color.White
        Me.TextBox_Keitai.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KEITAI", True))
        Me.TextBox_Keitai.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Keitai.Location = New System.Drawing.Point(225, 69)
        Me.TextBox_Keitai.MaxLength = 20
        Me.TextBox_Keitai.Name = "TextBox_Keitai"
        Me.TextBox_Keitai.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Keitai.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(192, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "携帯"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tel
        '
        Me.TextBox_Tel.BackColor = System.Drawing.Color.White
        Me.TextBox_Tel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_TEL", True))
        Me.TextBox_Tel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Tel.Location = New System.Drawing.Point(377, 69)
        Me.TextBox_Tel.MaxLength = 20
        Me.TextBox_Tel.Name = "TextBox_Tel"
        Me.TextBox_Tel.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Tel.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(181, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "フリガナ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(192, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "名前"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(413, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "印刷敬称"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Name_Furi
        '
        Me.TextBox_Name_Furi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Name_Furi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_FURI", True))
        Me.TextBox_Name_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Name_Furi.Location = New System.Drawing.Point(225, 47)
        Me.TextBox_Name_Furi.MaxLength = 20
        Me.TextBox_Name_Furi.Name = "TextBox_Name_Furi"
        Me.TextBox_Name_Furi.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Name_Furi.TabIndex = 4
        '
        'Button_Del
        '
        Me.Button_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Del.Location = New System.Drawing.Point(500, 1)
        Me.Button_Del.Name = "Button_Del"
        Me.Button_Del.Size = New System.Drawing.Size(70, 23)
        Me.Button_Del.TabIndex = 212
        Me.Button_Del.TabStop = False
        Me.Button_Del.Text = "削除"
        Me.Button_Del.UseVisualStyleBackColor = False
        '
        'TextBox_SYain_Code
        '
        Me.TextBox_SYain_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SYain_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_CODE", True))
        Me.TextBox_SYain_Code.Enabled = False
        Me.TextBox_SYain_Code.Location = New System.Drawing.Point(701, 3)
        Me.TextBox_SYain_Code.Name = "TextBox_SYain_Code"
        Me.TextBox_SYain_Code.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_SYain_Code.TabIndex = 35
        Me.TextBox_SYain_Code.TabStop = False
        Me.TextBox_SYain_Code.Text = "S080001"
        '
        'Panel_Tab
        '
        Me.Panel_Tab.Controls.Add(Me.TabControl_F_SYAIN_DATA)
        Me.Panel_Tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Tab.Location = New System.Drawing.Point(0, 183)
        Me.Panel_Tab.Name = "Panel_Tab"
        Me.Panel_Tab.Size = New System.Drawing.Size(761, 363)
        Me.Panel_Tab.TabIndex = 51
        '
        'TabControl_F_SYAIN_DATA
        '
        Me.TabControl_F_SYAIN_DATA.Controls.Add(Me.住所)
        Me.TabControl_F_SYAIN_DATA.Controls.Add(Me.個人情報)
        Me.TabControl_F_SYAIN_DATA.Controls.Add(Me.連絡先)
        Me.TabControl_F_SYAIN_DATA.Controls.Add(Me.予定)
        Me.TabControl_F_SYAIN_DATA.Controls.Add(Me.社員ｽｷﾙ)
        Me.TabControl_F_SYAIN_DATA.Controls.Add(Me.社員単価)
        Me.TabControl_F_SYAIN_DATA.Controls.Add(Me.家族)
        Me.TabControl_F_SYAIN_DATA.Controls.Add(Me.デバッグ)
        Me.TabControl_F_SYAIN_DATA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_F_SYAIN_DATA.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_F_SYAIN_DATA.Name = "TabControl_F_SYAIN_DATA"
        Me.TabControl_F_SYAIN_DATA.SelectedIndex = 0
        Me.TabControl_F_SYAIN_DATA.Size = New System.Drawing.Size(761, 363)
        Me.TabControl_F_SYAIN_DATA.TabIndex = 2
        '
        '住所
        '
        Me.住所.Controls.Add(Me.Panel_Adless)
        Me.住所.Location = New System.Drawing.Point(4, 21)
        Me.住所.Name = "住所"
        Me.住所.Padding = New System.Windows.Forms.Padding(3)
        Me.住所.Size = New System.Drawing.Size(753, 338)
        Me.住所.TabIndex = 1
        Me.住所.Text = "住所/期間"
        Me.住所.UseVisualStyleBackColor = True
        '
        'Panel_Adless
        '
        Me.Panel_Adless.Controls.Add(Me.Button_Map_View2)
        Me.Panel_Adless.Controls.Add(Me.GroupBox3)
        Me.Panel_Adless.Controls.Add(Me.GroupBox2)
        Me.Panel_Adless.Controls.Add(Me.Label15)
        Me.Panel_Adless.Controls.Add(Me.TextBox_tukin_min)
        Me.Panel_Adless.Controls.Add(Me.Label14)
        Me.Panel_Adless.Controls.Add(Me.Label13)
        Me.Panel_Adless.Controls.Add(Me.TextBox_tukin_time)
        Me.Panel_Adless.Controls.Add(Me.Label12)
        Me.Panel_Adless.Controls.Add(Me.TextBox_Jyusho_Furi)
        Me.Panel_Adless.Controls.Add(Me.Label11)
        Me.Panel_Adless.Controls.Add(Me.TextBox_Jyusho2)
        Me.Panel_Adless.Controls.Add(Me.Label10)
        Me.Panel_Adless.Controls.Add(Me.TextBox_Jyusho1)
        Me.Panel_Adless.Controls.Add(Me.Label9)
        Me.Panel_Adless.Controls.Add(Me.TextBox_Yubin)
        Me.Panel_Adless.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Adless.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Adless.Name = "Panel_Adless"
        Me.Panel_Adless.Size = New System.Drawing.Size(747, 332)
        Me.Panel_Adless.TabIndex = 0
        '
        'Button_Map_View2
        '
        Me.Button_Map_View2.Location = New System.Drawing.Point(425, 26)
        Me.Button_Map_View2.Name = "Button_Map_View2"
        Me.Button_Map_View2.Size = New System.Drawing.Size(75, 23)
        Me.Button_Map_View2.TabIndex = 3
        Me.Button_Map_View2.Text = "地図表示"
        Me.Button_Map_View2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.TextBox_kikan_e)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Nyusya)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TextBox_kikan_week)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.TextBox_kikan_s)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Location = New System.Drawing.Point(228, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(252, 93)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "期間"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(41, 71)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 79
        Me.Label23.Text = "週"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(144, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 77
        Me.Label22.Text = "～"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kikan_e
        '
        Me.TextBox_kikan_e.BackColor = System.Drawing.Color.White
        Me.TextBox_kikan_e.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KIKAN_END", True))
        Me.TextBox_kikan_e.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_kikan_e.Location = New System.Drawing.Point(167, 43)
        Me.TextBox_kikan_e.MaxLength = 10
        Me.TextBox_kikan_e.Name = "TextBox_kikan_e"
        Me.TextBox_kikan_e.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_kikan_e.TabIndex = 13
        Me.TextBox_kikan_e.Text = "2008/05/15"
        '
        'ComboBox_Nyusya
        '
        Me.ComboBox_Nyusya.BackColor = System.Drawing.Color.White
        Me.ComboBox_Nyusya.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_NYUSYA_KUBUN", True))
        Me.ComboBox_Nyusya.FormattingEnabled = True
        Me.ComboBox_Nyusya.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Nyusya.Location = New System.Drawing.Point(64, 17)
        Me.ComboBox_Nyusya.MaxLength = 30
        Me.ComboBox_Nyusya.Name = "ComboBox_Nyusya"
        Me.ComboBox_Nyusya.Size = New System.Drawing.Size(127, 20)
        Me.ComboBox_Nyusya.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(98, 71)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 74
        Me.Label19.Text = "日"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kikan_week
        '
        Me.TextBox_kikan_week.BackColor = System.Drawing.Color.White
        Me.TextBox_kikan_week.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYU_KANOU_DAY", True))
        Me.TextBox_kikan_week.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_kikan_week.Location = New System.Drawing.Point(64, 68)
        Me.TextBox_kikan_week.MaxLength = 1
        Me.TextBox_kikan_week.Name = "TextBox_kikan_week"
        Me.TextBox_kikan_week.Size = New System.Drawing.Size(28, 19)
        Me.TextBox_kikan_week.TabIndex = 14
        Me.TextBox_kikan_week.Text = "30"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(29, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 72
        Me.Label20.Text = "期間"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_kikan_s
        '
        Me.TextBox_kikan_s.BackColor = System.Drawing.Color.White
        Me.TextBox_kikan_s.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_KIKAN_START", True))
        Me.TextBox_kikan_s.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_kikan_s.Location = New System.Drawing.Point(64, 43)
        Me.TextBox_kikan_s.MaxLength = 10
        Me.TextBox_kikan_s.Name = "TextBox_kikan_s"
        Me.TextBox_kikan_s.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_kikan_s.TabIndex = 12
        Me.TextBox_kikan_s.Text = "2008/05/12"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(5, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 70
        Me.Label21.Text = "入社区分"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TextBox_moyori_fun)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(202, 93)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "最寄駅"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(43, 71)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 74
        Me.Label18.Text = "分"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_moyori_fun
        '
        Me.TextBox_moyori_fun.BackColor = System.Drawing.Color.White
        Me.TextBox_moyori_fun.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_MOYORI_TIME", True))
        Me.TextBox_moyori_fun.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_moyori_fun.Location = New System.Drawing.Point(9, 68)
        Me.TextBox_moyori_fun.MaxLength = 3
        Me.TextBox_moyori_fun.Name = "TextBox_moyori_fun"
        Me.TextBox_moyori_fun.Size = New System.Drawing.Size(28, 19)
        Me.TextBox_moyori_fun.TabIndex = 10
        Me.TextBox_moyori_fun.Text = "30"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(177, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 12)
        Me.Label17.TabIndex = 72
        Me.Label17.Text = "駅"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_MOYORI_EKI", True))
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox14.Location = New System.Drawing.Point(9, 43)
        Me.TextBox14.MaxLength = 30
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(161, 19)
        Me.TextBox14.TabIndex = 9
        Me.TextBox14.Text = "茅ヶ崎"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(177, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "線"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_MOYORI_LINE", True))
        Me.TextBox13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox13.Location = New System.Drawing.Point(9, 18)
        Me.TextBox13.MaxLength = 30
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(161, 19)
        Me.TextBox13.TabIndex = 8
        Me.TextBox13.Text = "東海道本線"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(177, 106)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "分"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_tukin_min
        '
        Me.TextBox_tukin_min.BackColor = System.Drawing.Color.White
        Me.TextBox_tukin_min.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_TUKIN_MIN", True))
        Me.TextBox_tukin_min.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_tukin_min.Location = New System.Drawing.Point(141, 103)
        Me.TextBox_tukin_min.MaxLength = 2
        Me.TextBox_tukin_min.Name = "TextBox_tukin_min"
        Me.TextBox_tukin_min.Size = New System.Drawing.Size(30, 19)
        Me.TextBox_tukin_min.TabIndex = 7
        Me.TextBox_tukin_min.Text = "01"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(106, 106)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "時間"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(35, 106)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "通勤"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_tukin_time
        '
        Me.TextBox_tukin_time.BackColor = System.Drawing.Color.White
        Me.TextBox_tukin_time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_TUKIN_TIME", True))
        Me.TextBox_tukin_time.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_tukin_time.Location = New System.Drawing.Point(70, 103)
        Me.TextBox_tukin_time.MaxLength = 2
        Me.TextBox_tukin_time.Name = "TextBox_tukin_time"
        Me.TextBox_tukin_time.Size = New System.Drawing.Size(30, 19)
        Me.TextBox_tukin_time.TabIndex = 6
        Me.TextBox_tukin_time.Text = "01"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 81)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 12)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "住所ﾌﾘｶﾞﾅ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Jyusho_Furi
        '
        Me.TextBox_Jyusho_Furi.BackColor = System.Drawing.Color.White
        Me.TextBox_Jyusho_Furi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_JYUSYO_FURI", True))
        Me.TextBox_Jyusho_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Jyusho_Furi.Location = New System.Drawing.Point(70, 78)
        Me.TextBox_Jyusho_Furi.MaxLength = 50
        Me.TextBox_Jyusho_Furi.Name = "TextBox_Jyusho_Furi"
        Me.TextBox_Jyusho_Furi.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Jyusho_Furi.TabIndex = 5
        Me.TextBox_Jyusho_Furi.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(29, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 12)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "住所2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Jyusho2
        '
        Me.TextBox_Jyusho2.BackColor = System.Drawing.Color.White
        Me.TextBox_Jyusho2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_JYUSYO2", True))
        Me.TextBox_Jyusho2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusho2.Location = New System.Drawing.Point(70, 53)
        Me.TextBox_Jyusho2.MaxLength = 50
        Me.TextBox_Jyusho2.Name = "TextBox_Jyusho2"
        Me.TextBox_Jyusho2.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Jyusho2.TabIndex = 4
        Me.TextBox_Jyusho2.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(29, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "住所1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Jyusho1
        '
        Me.TextBox_Jyusho1.BackColor = System.Drawing.Color.White
        Me.TextBox_Jyusho1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_JYUSYO1", True))
        Me.TextBox_Jyusho1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusho1.Location = New System.Drawing.Point(70, 28)
        Me.TextBox_Jyusho1.MaxLength = 50
        Me.TextBox_Jyusho1.Name = "TextBox_Jyusho1"
        Me.TextBox_Jyusho1.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Jyusho1.TabIndex = 2
        Me.TextBox_Jyusho1.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(29, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 12)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "〒7桁"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Yubin
        '
        Me.TextBox_Yubin.BackColor = System.Drawing.Color.White
        Me.TextBox_Yubin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_YUBIN", True))
        Me.TextBox_Yubin.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Yubin.Location = New System.Drawing.Point(70, 3)
        Me.TextBox_Yubin.MaxLength = 8
        Me.TextBox_Yubin.Name = "TextBox_Yubin"
        Me.TextBox_Yubin.Size = New System.Drawing.Size(51, 19)
        Me.TextBox_Yubin.TabIndex = 1
        Me.TextBox_Yubin.Text = "1234567"
        '
        '個人情報
        '
        Me.個人情報.BackColor = System.Drawing.Color.Transparent
        Me.個人情報.Controls.Add(Me.Panel_Kojin)
        Me.個人情報.Location = New System.Drawing.Point(4, 21)
        Me.個人情報.Name = "個人情報"
        Me.個人情報.Size = New System.Drawing.Size(753, 338)
        Me.個人情報.TabIndex = 3
        Me.個人情報.Text = "個人情報"
        Me.個人情報.UseVisualStyleBackColor = True
        '
        'Panel_Kojin
        '
        Me.Panel_Kojin.Controls.Add(Me.GroupBox8)
        Me.Panel_Kojin.Controls.Add(Me.TextBox_ketuatu_H)
        Me.Panel_Kojin.Controls.Add(Me.Label45)
        Me.Panel_Kojin.Controls.Add(Me.Label46)
        Me.Panel_Kojin.Controls.Add(Me.TextBox_ketuatu_L)
        Me.Panel_Kojin.Controls.Add(Me.Label43)
        Me.Panel_Kojin.Controls.Add(Me.Label44)
        Me.Panel_Kojin.Controls.Add(Me.TextBox_taijyu)
        Me.Panel_Kojin.Controls.Add(Me.Label42)
        Me.Panel_Kojin.Controls.Add(Me.Label41)
        Me.Panel_Kojin.Controls.Add(Me.TextBox_sincyo)
        Me.Panel_Kojin.Controls.Add(Me.RichTextBox1)
        Me.Panel_Kojin.Controls.Add(Me.Label40)
        Me.Panel_Kojin.Controls.Add(Me.GroupBox_PH)
        Me.Panel_Kojin.Controls.Add(Me.Label39)
        Me.Panel_Kojin.Controls.Add(Me.TextBox34)
        Me.Panel_Kojin.Controls.Add(Me.Label38)
        Me.Panel_Kojin.Controls.Add(Me.TextBox33)
        Me.Panel_Kojin.Controls.Add(Me.Label37)
        Me.Panel_Kojin.Controls.Add(Me.TextBox32)
        Me.Panel_Kojin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Kojin.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Kojin.Name = "Panel_Kojin"
        Me.Panel_Kojin.Size = New System.Drawing.Size(753, 338)
        Me.Panel_Kojin.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.TextBox_siryoku_L)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.TextBox_siryoku_R)
        Me.GroupBox8.Location = New System.Drawing.Point(587, 9)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(74, 69)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "視力"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(7, 42)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(17, 12)
        Me.Label48.TabIndex = 86
        Me.Label48.Text = "左"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_siryoku_L
        '
        Me.TextBox_siryoku_L.BackColor = System.Drawing.Color.White
        Me.TextBox_siryoku_L.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "EYE_L", True))
        Me.TextBox_siryoku_L.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_siryoku_L.Location = New System.Drawing.Point(25, 39)
        Me.TextBox_siryoku_L.MaxLength = 4
        Me.TextBox_siryoku_L.Name = "TextBox_siryoku_L"
        Me.TextBox_siryoku_L.Size = New System.Drawing.Size(30, 19)
        Me.TextBox_siryoku_L.TabIndex = 2
        Me.TextBox_siryoku_L.Text = "1.5"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(7, 18)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 12)
        Me.Label47.TabIndex = 84
        Me.Label47.Text = "右"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_siryoku_R
        '
        Me.TextBox_siryoku_R.BackColor = System.Drawing.Color.White
        Me.TextBox_siryoku_R.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "EYE_R", True))
        Me.TextBox_siryoku_R.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_siryoku_R.Location = New System.Drawing.Point(25, 15)
        Me.TextBox_siryoku_R.MaxLength = 4
        Me.TextBox_siryoku_R.Name = "TextBox_siryoku_R"
        Me.TextBox_siryoku_R.Size = New System.Drawing.Size(30, 19)
        Me.TextBox_siryoku_R.TabIndex = 1
        Me.TextBox_siryoku_R.Text = "1.5"
        '
        'TextBox_ketuatu_H
        '
        Me.TextBox_ketuatu_H.BackColor = System.Drawing.Color.White
        Me.TextBox_ketuatu_H.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "ATU_TOP", True))
        Me.TextBox_ketuatu_H.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_ketuatu_H.Location = New System.Drawing.Point(540, 59)
        Me.TextBox_ketuatu_H.MaxLength = 3
        Me.TextBox_ketuatu_H.Name = "TextBox_ketuatu_H"
        Me.TextBox_ketuatu_H.Size = New System.Drawing.Size(29, 19)
        Me.TextBox_ketuatu_H.TabIndex = 9
        Me.TextBox_ketuatu_H.Text = "110"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(521, 62)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 12)
        Me.Label45.TabIndex = 101
        Me.Label45.Text = "～"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(455, 62)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 12)
        Me.Label46.TabIndex = 100
        Me.Label46.Text = "血圧"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_ketuatu_L
        '
        Me.TextBox_ketuatu_L.BackColor = System.Drawing.Color.White
        Me.TextBox_ketuatu_L.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "ATU_LOW", True))
        Me.TextBox_ketuatu_L.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_ketuatu_L.Location = New System.Drawing.Point(490, 59)
        Me.TextBox_ketuatu_L.MaxLength = 3
        Me.TextBox_ketuatu_L.Name = "TextBox_ketuatu_L"
        Me.TextBox_ketuatu_L.Size = New System.Drawing.Size(29, 19)
        Me.TextBox_ketuatu_L.TabIndex = 8
        Me.TextBox_ketuatu_L.Text = "60"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(545, 37)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(18, 12)
        Me.Label43.TabIndex = 98
        Me.Label43.Text = "Kg"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(455, 37)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 12)
        Me.Label44.TabIndex = 97
        Me.Label44.Text = "体重"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_taijyu
        '
        Me.TextBox_taijyu.BackColor = System.Drawing.Color.White
        Me.TextBox_taijyu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "TAIJYU", True))
        Me.TextBox_taijyu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_taijyu.Location = New System.Drawing.Point(490, 34)
        Me.TextBox_taijyu.MaxLength = 3
        Me.TextBox_taijyu.Name = "TextBox_taijyu"
        Me.TextBox_taijyu.Size = New System.Drawing.Size(49, 19)
        Me.TextBox_taijyu.TabIndex = 7
        Me.TextBox_taijyu.Text = "60"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(545, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 12)
        Me.Label42.TabIndex = 95
        Me.Label42.Text = "cm"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(455, 12)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 12)
        Me.Label41.TabIndex = 94
        Me.Label41.Text = "身長"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_sincyo
        '
        Me.TextBox_sincyo.BackColor = System.Drawing.Color.White
        Me.TextBox_sincyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SINCYOU", True))
        Me.TextBox_sincyo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_sincyo.Location = New System.Drawing.Point(490, 9)
        Me.TextBox_sincyo.MaxLength = 3
        Me.TextBox_sincyo.Name = "TextBox_sincyo"
        Me.TextBox_sincyo.Size = New System.Drawing.Size(49, 19)
        Me.TextBox_sincyo.TabIndex = 6
        Me.TextBox_sincyo.Text = "60"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_BIKOU", True))
        Me.RichTextBox1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox1.Location = New System.Drawing.Point(70, 84)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(671, 245)
        Me.RichTextBox1.TabIndex = 11
        Me.RichTextBox1.Text = ""
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(35, 87)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 91
        Me.Label40.Text = "備考"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox_PH
        '
        Me.GroupBox_PH.Controls.Add(Me.ComboBox_BLAD_AB)
        Me.GroupBox_PH.Controls.Add(Me.ComboBox_BLAD_PH)
        Me.GroupBox_PH.Location = New System.Drawing.Point(326, 9)
        Me.GroupBox_PH.Name = "GroupBox_PH"
        Me.GroupBox_PH.Size = New System.Drawing.Size(114, 44)
        Me.GroupBox_PH.TabIndex = 4
        Me.GroupBox_PH.TabStop = False
        Me.GroupBox_PH.Text = "血液型"
        '
        'ComboBox_BLAD_AB
        '
        Me.ComboBox_BLAD_AB.BackColor = System.Drawing.Color.White
        Me.ComboBox_BLAD_AB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "AB", True))
        Me.ComboBox_BLAD_AB.FormattingEnabled = True
        Me.ComboBox_BLAD_AB.Location = New System.Drawing.Point(69, 15)
        Me.ComboBox_BLAD_AB.MaxLength = 10
        Me.ComboBox_BLAD_AB.Name = "ComboBox_BLAD_AB"
        Me.ComboBox_BLAD_AB.Size = New System.Drawing.Size(39, 20)
        Me.ComboBox_BLAD_AB.TabIndex = 2
        '
        'ComboBox_BLAD_PH
        '
        Me.ComboBox_BLAD_PH.BackColor = System.Drawing.Color.White
        Me.ComboBox_BLAD_PH.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "PH", True))
        Me.ComboBox_BLAD_PH.FormattingEnabled = True
        Me.ComboBox_BLAD_PH.Location = New System.Drawing.Point(6, 15)
        Me.ComboBox_BLAD_PH.MaxLength = 10
        Me.ComboBox_BLAD_PH.Name = "ComboBox_BLAD_PH"
        Me.ComboBox_BLAD_PH.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox_BLAD_PH.TabIndex = 1
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(12, 62)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 12)
        Me.Label39.TabIndex = 88
        Me.Label39.Text = "最終職歴"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_SYOKUREKI", True))
        Me.TextBox34.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox34.Location = New System.Drawing.Point(70, 59)
        Me.TextBox34.MaxLength = 50
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(241, 19)
        Me.TextBox34.TabIndex = 3
        Me.TextBox34.Text = "さーー？"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(12, 37)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 12)
        Me.Label38.TabIndex = 86
        Me.Label38.Text = "最終学歴"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_GAKUREKI", True))
        Me.TextBox33.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox33.Location = New System.Drawing.Point(70, 34)
        Me.TextBox33.MaxLength = 50
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(241, 19)
        Me.TextBox33.TabIndex = 2
        Me.TextBox33.Text = "目黒高校"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(24, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
        Me.Label37.TabIndex = 84
        Me.Label37.Text = "本籍地"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.White
        Me.TextBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_HONSEKI", True))
        Me.TextBox32.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox32.Location = New System.Drawing.Point(70, 9)
        Me.TextBox32.MaxLength = 50
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(241, 19)
        Me.TextBox32.TabIndex = 1
        Me.TextBox32.Text = "東京都"
        '
        '連絡先
        '
        Me.連絡先.Controls.Add(Me.Panel_Renraku)
        Me.連絡先.Location = New System.Drawing.Point(4, 21)
        Me.連絡先.Name = "連絡先"
        Me.連絡先.Size = New System.Drawing.Size(753, 338)
        Me.連絡先.TabIndex = 2
        Me.連絡先.Text = "連絡先"
        Me.連絡先.UseVisualStyleBackColor = True
        '
        'Panel_Renraku
        '
        Me.Panel_Renraku.Controls.Add(Me.GroupBox5)
        Me.Panel_Renraku.Controls.Add(Me.GroupBox4)
        Me.Panel_Renraku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Renraku.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Renraku.Name = "Panel_Renraku"
        Me.Panel_Renraku.Size = New System.Drawing.Size(753, 338)
        Me.Panel_Renraku.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.TextBox31)
        Me.GroupBox5.Controls.Add(Me.TextBox26)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.TextBox27)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.TextBox28)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.TextBox25)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.TextBox22)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.TextBox23)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.TextBox24)
        Me.GroupBox5.Location = New System.Drawing.Point(4, 81)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(691, 166)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "両親"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(183, 21)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 79
        Me.Label36.Text = "携帯"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(4, 146)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 12)
        Me.Label31.TabIndex = 73
        Me.Label31.Text = "住所ﾌﾘｶﾞﾅ"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_OYA_KEITAI", True))
        Me.TextBox31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox31.Location = New System.Drawing.Point(214, 18)
        Me.TextBox31.MaxLength = 20
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(97, 19)
        Me.TextBox31.TabIndex = 8
        Me.TextBox31.Text = "0467-12-3456"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_OYA_JYUSYO_FURI", True))
        Me.TextBox26.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox26.Location = New System.Drawing.Point(70, 143)
        Me.TextBox26.MaxLength = 50
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(349, 19)
        Me.TextBox26.TabIndex = 13
        Me.TextBox26.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(29, 121)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 12)
        Me.Label32.TabIndex = 71
        Me.Label32.Text = "住所2"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_OYA_JYUSYO2", True))
        Me.TextBox27.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox27.Location = New System.Drawing.Point(70, 118)
        Me.TextBox27.MaxLength = 50
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(349, 19)
        Me.TextBox27.TabIndex = 12
        Me.TextBox27.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(29, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 12)
        Me.Label33.TabIndex = 69
        Me.Label33.Text = "住所1"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_OYA_JYUSYO1", True))
        Me.TextBox28.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox28.Location = New System.Drawing.Point(70, 93)
        Me.TextBox28.MaxLength = 50
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(349, 19)
        Me.TextBox28.TabIndex = 11
        Me.TextBox28.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(29, 71)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 12)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "〒7桁"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_OYA_YUBIN", True))
        Me.TextBox25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox25.Location = New System.Drawing.Point(70, 68)
        Me.TextBox25.MaxLength = 8
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(83, 19)
        Me.TextBox25.TabIndex = 10
        Me.TextBox25.Text = "1234567"
        '
    End Sub

End Class
