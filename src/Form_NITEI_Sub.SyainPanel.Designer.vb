Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        'Panel_Syain
        '
        Me.Panel_Syain.Controls.Add(Me.CheckBox_S_End_Flg)
        Me.Panel_Syain.Controls.Add(Me.GroupBox_S_End)
        Me.Panel_Syain.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Syain.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Syain.Name = "Panel_Syain"
        Me.Panel_Syain.Size = New System.Drawing.Size(970, 138)
        Me.Panel_Syain.TabIndex = 1
        '
        'CheckBox_S_Meisai_Flg
        '
        Me.CheckBox_S_Meisai_Flg.AutoSize = True
        Me.CheckBox_S_Meisai_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_S_YOTEI, "SA_MEISAI_FLG", True))
        Me.CheckBox_S_Meisai_Flg.Enabled = False
        Me.CheckBox_S_Meisai_Flg.Location = New System.Drawing.Point(855, 76)
        Me.CheckBox_S_Meisai_Flg.Name = "CheckBox_S_Meisai_Flg"
        Me.CheckBox_S_Meisai_Flg.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_S_Meisai_Flg.TabIndex = 10
        Me.CheckBox_S_Meisai_Flg.Text = "給与〆"
        Me.CheckBox_S_Meisai_Flg.UseVisualStyleBackColor = True
        '
        'CheckBox_S_SIME_Flg
        '
        Me.CheckBox_S_SIME_Flg.AutoSize = True
        Me.CheckBox_S_SIME_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_S_YOTEI, "SYAIN_SHIME_FLG", True))
        Me.CheckBox_S_SIME_Flg.Enabled = False
        Me.CheckBox_S_SIME_Flg.Location = New System.Drawing.Point(800, 76)
        Me.CheckBox_S_SIME_Flg.Name = "CheckBox_S_SIME_Flg"
        Me.CheckBox_S_SIME_Flg.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_S_SIME_Flg.TabIndex = 9
        Me.CheckBox_S_SIME_Flg.Text = "請求〆"
        Me.CheckBox_S_SIME_Flg.UseVisualStyleBackColor = True
        '
        'Button_Sya_CyakuCyusi
        '
        Me.Button_Sya_CyakuCyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Sya_CyakuCyusi.Location = New System.Drawing.Point(869, 3)
        Me.Button_Sya_CyakuCyusi.Name = "Button_Sya_CyakuCyusi"
        Me.Button_Sya_CyakuCyusi.Size = New System.Drawing.Size(54, 23)
        Me.Button_Sya_CyakuCyusi.TabIndex = 5
        Me.Button_Sya_CyakuCyusi.Text = "現着中"
        Me.Button_Sya_CyakuCyusi.UseVisualStyleBackColor = False
        '
        'Button_Sya_Cyusi
        '
        Me.Button_Sya_Cyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Sya_Cyusi.Location = New System.Drawing.Point(811, 3)
        Me.Button_Sya_Cyusi.Name = "Button_Sya_Cyusi"
        Me.Button_Sya_Cyusi.Size = New System.Drawing.Size(54, 23)
        Me.Button_Sya_Cyusi.TabIndex = 4
        Me.Button_Sya_Cyusi.Text = "中止"
        Me.Button_Sya_Cyusi.UseVisualStyleBackColor = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(755, 58)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(29, 12)
        Me.Label78.TabIndex = 231
        Me.Label78.Text = "状況"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Sya_Cls
        '
        Me.Button_Sya_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Sya_Cls.Location = New System.Drawing.Point(753, 27)
        Me.Button_Sya_Cls.Name = "Button_Sya_Cls"
        Me.Button_Sya_Cls.Size = New System.Drawing.Size(54, 23)
        Me.Button_Sya_Cls.TabIndex = 6
        Me.Button_Sya_Cls.Text = "クリア"
        Me.Button_Sya_Cls.UseVisualStyleBackColor = False
        '
        'Button_Sya_End
        '
        Me.Button_Sya_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Sya_End.Location = New System.Drawing.Point(753, 3)
        Me.Button_Sya_End.Name = "Button_Sya_End"
        Me.Button_Sya_End.Size = New System.Drawing.Size(54, 23)
        Me.Button_Sya_End.TabIndex = 3
        Me.Button_Sya_End.Text = "終了"
        Me.Button_Sya_End.UseVisualStyleBackColor = False
        '
        'TextBox_Sya_End_State
        '
        Me.TextBox_Sya_End_State.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Sya_End_State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "END_STATE", True))
        Me.TextBox_Sya_End_State.Enabled = False
        Me.TextBox_Sya_End_State.Location = New System.Drawing.Point(785, 55)
        Me.TextBox_Sya_End_State.Name = "TextBox_Sya_End_State"
        Me.TextBox_Sya_End_State.ReadOnly = True
        Me.TextBox_Sya_End_State.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Sya_End_State.TabIndex = 7
        Me.TextBox_Sya_End_State.TabStop = False
        '
        'GroupBox_Sya_Yotei
        '
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.TextBox_Syain_Oya)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.Label97)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.ComboBox_S_End_Time)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.ComboBox_S_Start_Time)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.ComboBox_S_Sagyo2)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.Label74)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.Label17)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.Label19)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.Label12)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.ComboBox_S_Sagyo)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.Label9)
        Me.GroupBox_Sya_Yotei.Controls.Add(Me.ComboBox_S_Syohin)
        Me.GroupBox_Sya_Yotei.Location = New System.Drawing.Point(7, 4)
        Me.GroupBox_Sya_Yotei.Name = "GroupBox_Sya_Yotei"
        Me.GroupBox_Sya_Yotei.Size = New System.Drawing.Size(275, 101)
        Me.GroupBox_Sya_Yotei.TabIndex = 1
        Me.GroupBox_Sya_Yotei.TabStop = False
        Me.GroupBox_Sya_Yotei.Text = "予定/実作業"
        '
        'TextBox_Syain_Oya
        '
        Me.TextBox_Syain_Oya.BackColor = System.Drawing.Color.White
        Me.TextBox_Syain_Oya.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "OYA", True))
        Me.TextBox_Syain_Oya.Enabled = False
        Me.TextBox_Syain_Oya.Location = New System.Drawing.Point(37, 11)
        Me.TextBox_Syain_Oya.Name = "TextBox_Syain_Oya"
        Me.TextBox_Syain_Oya.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Syain_Oya.TabIndex = 1
        Me.TextBox_Syain_Oya.TabStop = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(2, 14)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(29, 12)
        Me.Label97.TabIndex = 259
        Me.Label97.Text = "分類"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_S_End_Time
        '
        Me.ComboBox_S_End_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_S_End_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "N_TIME_END", True))
        Me.ComboBox_S_End_Time.FormattingEnabled = True
        Me.ComboBox_S_End_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_S_End_Time.Location = New System.Drawing.Point(155, 75)
        Me.ComboBox_S_End_Time.MaxLength = 5
        Me.ComboBox_S_End_Time.Name = "ComboBox_S_End_Time"
        Me.ComboBox_S_End_Time.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_S_End_Time.TabIndex = 6
        Me.ComboBox_S_End_Time.Text = "17:00"
        '
        'ComboBox_S_Start_Time
        '
        Me.ComboBox_S_Start_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_S_Start_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "N_TIME_START", True))
        Me.ComboBox_S_Start_Time.FormattingEnabled = True
        Me.ComboBox_S_Start_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_S_Start_Time.Location = New System.Drawing.Point(76, 75)
        Me.ComboBox_S_Start_Time.MaxLength = 5
        Me.ComboBox_S_Start_Time.Name = "ComboBox_S_Start_Time"
        Me.ComboBox_S_Start_Time.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_S_Start_Time.TabIndex = 5
        Me.ComboBox_S_Start_Time.Text = "08:00"
        '
        'ComboBox_S_Sagyo2
        '
        Me.ComboBox_S_Sagyo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_SAGYO_NAME2", True))
        Me.ComboBox_S_Sagyo2.FormattingEnabled = True
        Me.ComboBox_S_Sagyo2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_S_Sagyo2.Location = New System.Drawing.Point(76, 54)
        Me.ComboBox_S_Sagyo2.Name = "ComboBox_S_Sagyo2"
        Me.ComboBox_S_Sagyo2.Size = New System.Drawing.Size(193, 20)
        Me.ComboBox_S_Sagyo2.TabIndex = 4
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(3, 57)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(67, 12)
        Me.Label74.TabIndex = 222
        Me.Label74.Text = "作業2(詳細)"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(17, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 203
        Me.Label17.Text = "予定時間"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(132, 79)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 202
        Me.Label19.Text = "～"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(108, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 199
        Me.Label12.Text = "商品"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_S_Sagyo
        '
        Me.ComboBox_S_Sagyo.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_S_Sagyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_SAGYO_NAME", True))
        Me.ComboBox_S_Sagyo.FormattingEnabled = True
        Me.ComboBox_S_Sagyo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_S_Sagyo.Items.AddRange(New Object() {""})
        Me.ComboBox_S_Sagyo.Location = New System.Drawing.Point(76, 32)
        Me.ComboBox_S_Sagyo.Name = "ComboBox_S_Sagyo"
        Me.ComboBox_S_Sagyo.Size = New System.Drawing.Size(193, 20)
        Me.ComboBox_S_Sagyo.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(41, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 197
        Me.Label9.Text = "作業"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_S_Syohin
        '
        Me.ComboBox_S_Syohin.BackColor = System.Drawing.Color.White
        Me.ComboBox_S_Syohin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_SYOHIN_NAME", True))
        Me.ComboBox_S_Syohin.FormattingEnabled = True
        Me.ComboBox_S_Syohin.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_S_Syohin.Items.AddRange(New Object() {""})
        Me.ComboBox_S_Syohin.Location = New System.Drawing.Point(139, 10)
        Me.ComboBox_S_Syohin.Name = "ComboBox_S_Syohin"
        Me.ComboBox_S_Syohin.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox_S_Syohin.TabIndex = 2
        '
        'CheckBox_S_End_Flg
        '
        Me.CheckBox_S_End_Flg.AutoSize = True
        Me.CheckBox_S_End_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_S_YOTEI, "SYAIN_END_FLG", True))
        Me.CheckBox_S_End_Flg.Enabled = False
        Me.CheckBox_S_End_Flg.Location = New System.Drawing.Point(755, 76)
        Me.CheckBox_S_End_Flg.Name = "CheckBox_S_End_Flg"
        Me.CheckBox_S_End_Flg.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_S_End_Flg.TabIndex = 8
        Me.CheckBox_S_End_Flg.Text = "終了"
        Me.CheckBox_S_End_Flg.UseVisualStyleBackColor = True
        '
        'GroupBox_S_End
        '
        Me.GroupBox_S_End.Controls.Add(Me.Button_Sya_Kei)
        Me.GroupBox_S_End.Controls.Add(Me.ComboBox_SA_Chikoku_Time)
        Me.GroupBox_S_End.Controls.Add(Me.ComboBox_SA_Zangyo_Time)
        Me.GroupBox_S_End.Controls.Add(Me.ComboBox_SA_JITU_TIME_KYUKEI)
        Me.GroupBox_S_End.Controls.Add(Me.ComboBox_SA_Jitu_Time_End)
        Me.GroupBox_S_End.Controls.Add(Me.ComboBox_SA_Jitu_Time_Start)
        Me.GroupBox_S_End.Controls.Add(Me.CheckBox_S_SeikuV)
        Me.GroupBox_S_End.Controls.Add(Me.Label21)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_Add_NAME)
        Me.GroupBox_S_End.Controls.Add(Me.Label16)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_URI_Add)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_KAI_Add)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_MONEY_KAI_Cikoku)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_MONEY_KAI_Zan)
        Me.GroupBox_S_End.Controls.Add(Me.Label18)
        Me.GroupBox_S_End.Controls.Add(Me.Label15)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_URI)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_URI_Cikoku)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_URI_Zan)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_MONEY_URI_Cikoku)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_KAI)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_MONEY_URI_Zan)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_KAI_Cikoku)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_JITU_KAI_Zan)
        Me.GroupBox_S_End.Controls.Add(Me.Label14)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_MONEY_KAI)
        Me.GroupBox_S_End.Controls.Add(Me.Label7)
        Me.GroupBox_S_End.Controls.Add(Me.Label6)
        Me.GroupBox_S_End.Controls.Add(Me.Label13)
        Me.GroupBox_S_End.Controls.Add(Me.Label4)
        Me.GroupBox_S_End.Controls.Add(Me.Label5)
        Me.GroupBox_S_End.Controls.Add(Me.TextBox_SA_MONEY_URI)
        Me.GroupBox_S_End.Enabled = False
        Me.GroupBox_S_End.Location = New System.Drawing.Point(290, 3)
        Me.GroupBox_S_End.Name = "GroupBox_S_End"
        Me.GroupBox_S_End.Size = New System.Drawing.Size(459, 131)
        Me.GroupBox_S_End.TabIndex = 2
        Me.GroupBox_S_End.TabStop = False
        Me.GroupBox_S_End.Text = "実働"
        '
        'Button_Sya_Kei
        '
        Me.Button_Sya_Kei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Sya_Kei.ForeColor = System.Drawing.Color.Blue
        Me.Button_Sya_Kei.Location = New System.Drawing.Point(222, 104)
        Me.Button_Sya_Kei.Name = "Button_Sya_Kei"
        Me.Button_Sya_Kei.Size = New System.Drawing.Size(45, 22)
        Me.Button_Sya_Kei.TabIndex = 20
        Me.Button_Sya_Kei.Text = "合計"
        Me.Button_Sya_Kei.UseVisualStyleBackColor = True
        '
        'ComboBox_SA_Chikoku_Time
        '
        Me.ComboBox_SA_Chikoku_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "CHIKOKU_TIME", True))
        Me.ComboBox_SA_Chikoku_Time.FormattingEnabled = True
        Me.ComboBox_SA_Chikoku_Time.Location = New System.Drawing.Point(36, 65)
        Me.ComboBox_SA_Chikoku_Time.Name = "ComboBox_SA_Chikoku_Time"
        Me.ComboBox_SA_Chikoku_Time.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_SA_Chikoku_Time.TabIndex = 11
        '
        'ComboBox_SA_Zangyo_Time
        '
        Me.ComboBox_SA_Zangyo_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "ZANGYO_TIME", True))
        Me.ComboBox_SA_Zangyo_Time.FormattingEnabled = True
        Me.ComboBox_SA_Zangyo_Time.Location = New System.Drawing.Point(36, 45)
        Me.ComboBox_SA_Zangyo_Time.Name = "ComboBox_SA_Zangyo_Time"
        Me.ComboBox_SA_Zangyo_Time.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_SA_Zangyo_Time.TabIndex = 6
        '
        'ComboBox_SA_JITU_TIME_KYUKEI
        '
        Me.ComboBox_SA_JITU_TIME_KYUKEI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "JITU_TIME_KYUKEI", True))
        Me.ComboBox_SA_JITU_TIME_KYUKEI.FormattingEnabled = True
        Me.ComboBox_SA_JITU_TIME_KYUKEI.Location = New System.Drawing.Point(161, 24)
        Me.ComboBox_SA_JITU_TIME_KYUKEI.Name = "ComboBox_SA_JITU_TIME_KYUKEI"
        Me.ComboBox_SA_JITU_TIME_KYUKEI.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_SA_JITU_TIME_KYUKEI.TabIndex = 3
        '
        'ComboBox_SA_Jitu_Time_End
        '
        Me.ComboBox_SA_Jitu_Time_End.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_SA_Jitu_Time_End.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "JITU_TIME_END", True))
        Me.ComboBox_SA_Jitu_Time_End.FormattingEnabled = True
        Me.ComboBox_SA_Jitu_Time_End.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_SA_Jitu_Time_End.Location = New System.Drawing.Point(105, 24)
        Me.ComboBox_SA_Jitu_Time_End.MaxLength = 5
        Me.ComboBox_SA_Jitu_Time_End.Name = "ComboBox_SA_Jitu_Time_End"
        Me.ComboBox_SA_Jitu_Time_End.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_SA_Jitu_Time_End.TabIndex = 2
        Me.ComboBox_SA_Jitu_Time_End.Text = "17:00"
        '
        'ComboBox_SA_Jitu_Time_Start
        '
        Me.ComboBox_SA_Jitu_Time_Start.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_SA_Jitu_Time_Start.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "JITU_TIME_START", True))
        Me.ComboBox_SA_Jitu_Time_Start.FormattingEnabled = True
        Me.ComboBox_SA_Jitu_Time_Start.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_SA_Jitu_Time_Start.Location = New System.Drawing.Point(36, 24)
        Me.ComboBox_SA_Jitu_Time_Start.MaxLength = 5
        Me.ComboBox_SA_Jitu_Time_Start.Name = "ComboBox_SA_Jitu_Time_Start"
        Me.ComboBox_SA_Jitu_Time_Start.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_SA_Jitu_Time_Start.TabIndex = 1
        Me.ComboBox_SA_Jitu_Time_Start.Text = "08:00"
        '
        'CheckBox_S_SeikuV
        '
        Me.CheckBox_S_SeikuV.AutoSize = True
        Me.CheckBox_S_SeikuV.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_S_SeikuV.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_S_YOTEI, "SA_SeikyuV_FLG", True))
        Me.CheckBox_S_SeikuV.Location = New System.Drawing.Point(5, 105)
        Me.CheckBox_S_SeikuV.Name = "CheckBox_S_SeikuV"
        Me.CheckBox_S_SeikuV.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox_S_SeikuV.TabIndex = 19
        Me.CheckBox_S_SeikuV.Text = "請求書に記載"
        Me.CheckBox_S_SeikuV.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(167, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 12)
        Me.Label21.TabIndex = 219
        Me.Label21.Text = "休憩"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_SA_JITU_Add_NAME
        '
        Me.TextBox_SA_JITU_Add_NAME.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_JITU_Add_NAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU__Add_NAME", True))
        Me.TextBox_SA_JITU_Add_NAME.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_SA_JITU_Add_NAME.Location = New System.Drawing.Point(36, 85)
        Me.TextBox_SA_JITU_Add_NAME.Name = "TextBox_SA_JITU_Add_NAME"
        Me.TextBox_SA_JITU_Add_NAME.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_SA_JITU_Add_NAME.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 216
        Me.Label16.Text = "追加"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_SA_JITU_URI_Add
        '
        Me.TextBox_SA_JITU_URI_Add.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_JITU_URI_Add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU_URI_Add", True))
        Me.TextBox_SA_JITU_URI_Add.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_JITU_URI_Add.Location = New System.Drawing.Point(268, 85)
        Me.TextBox_SA_JITU_URI_Add.Name = "TextBox_SA_JITU_URI_Add"
        Me.TextBox_SA_JITU_URI_Add.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_JITU_URI_Add.TabIndex = 17
        '
        'TextBox_SA_JITU_KAI_Add
        '
        Me.TextBox_SA_JITU_KAI_Add.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_JITU_KAI_Add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU_KAI_Add", True))
        Me.TextBox_SA_JITU_KAI_Add.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_JITU_KAI_Add.Location = New System.Drawing.Point(393, 85)
        Me.TextBox_SA_JITU_KAI_Add.Name = "TextBox_SA_JITU_KAI_Add"
        Me.TextBox_SA_JITU_KAI_Add.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_JITU_KAI_Add.TabIndex = 18
        '
        'TextBox_SA_MONEY_KAI_Cikoku
        '
        Me.TextBox_SA_MONEY_KAI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_MONEY_KAI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_MONEY_KAI_Cikoku", True))
        Me.TextBox_SA_MONEY_KAI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_MONEY_KAI_Cikoku.Location = New System.Drawing.Point(333, 65)
        Me.TextBox_SA_MONEY_KAI_Cikoku.Name = "TextBox_SA_MONEY_KAI_Cikoku"
        Me.TextBox_SA_MONEY_KAI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_MONEY_KAI_Cikoku.TabIndex = 14
        '
        'TextBox_SA_MONEY_KAI_Zan
        '
        Me.TextBox_SA_MONEY_KAI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_MONEY_KAI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_MONEY_KAI_Zan", True))
        Me.TextBox_SA_MONEY_KAI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_MONEY_KAI_Zan.Location = New System.Drawing.Point(333, 45)
        Me.TextBox_SA_MONEY_KAI_Zan.Name = "TextBox_SA_MONEY_KAI_Zan"
        Me.TextBox_SA_MONEY_KAI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_MONEY_KAI_Zan.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(400, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 12)
        Me.Label18.TabIndex = 211
        Me.Label18.Text = "買金額"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(275, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 12)
        Me.Label15.TabIndex = 210
        Me.Label15.Text = "売金額"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_SA_JITU_URI
        '
        Me.TextBox_SA_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_SA_JITU_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU_URI", True))
        Me.TextBox_SA_JITU_URI.Enabled = False
        Me.TextBox_SA_JITU_URI.Location = New System.Drawing.Point(268, 105)
        Me.TextBox_SA_JITU_URI.Name = "TextBox_SA_JITU_URI"
        Me.TextBox_SA_JITU_URI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_JITU_URI.TabIndex = 21
        Me.TextBox_SA_JITU_URI.TabStop = False
        '
        'TextBox_SA_JITU_URI_Cikoku
        '
        Me.TextBox_SA_JITU_URI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_JITU_URI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU_URI_Cikoku", True))
        Me.TextBox_SA_JITU_URI_Cikoku.Enabled = False
        Me.TextBox_SA_JITU_URI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_JITU_URI_Cikoku.Location = New System.Drawing.Point(268, 65)
        Me.TextBox_SA_JITU_URI_Cikoku.Name = "TextBox_SA_JITU_URI_Cikoku"
        Me.TextBox_SA_JITU_URI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_JITU_URI_Cikoku.TabIndex = 13
        '
        'TextBox_SA_JITU_URI_Zan
        '
        Me.TextBox_SA_JITU_URI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_JITU_URI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU_URI_Zan", True))
        Me.TextBox_SA_JITU_URI_Zan.Enabled = False
        Me.TextBox_SA_JITU_URI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_JITU_URI_Zan.Location = New System.Drawing.Point(268, 45)
        Me.TextBox_SA_JITU_URI_Zan.Name = "TextBox_SA_JITU_URI_Zan"
        Me.TextBox_SA_JITU_URI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_JITU_URI_Zan.TabIndex = 8
        '
        'TextBox_SA_MONEY_URI_Cikoku
        '
        Me.TextBox_SA_MONEY_URI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_MONEY_URI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_MONEY_URI_Cikoku", True))
        Me.TextBox_SA_MONEY_URI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_MONEY_URI_Cikoku.Location = New System.Drawing.Point(208, 65)
        Me.TextBox_SA_MONEY_URI_Cikoku.Name = "TextBox_SA_MONEY_URI_Cikoku"
        Me.TextBox_SA_MONEY_URI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_MONEY_URI_Cikoku.TabIndex = 12
        '
        'TextBox_SA_JITU_KAI
        '
        Me.TextBox_SA_JITU_KAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_SA_JITU_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU_KAI", True))
        Me.TextBox_SA_JITU_KAI.Enabled = False
        Me.TextBox_SA_JITU_KAI.Location = New System.Drawing.Point(393, 105)
        Me.TextBox_SA_JITU_KAI.Name = "TextBox_SA_JITU_KAI"
        Me.TextBox_SA_JITU_KAI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_JITU_KAI.TabIndex = 22
        Me.TextBox_SA_JITU_KAI.TabStop = False
        '
        'TextBox_SA_MONEY_URI_Zan
        '
        Me.TextBox_SA_MONEY_URI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_MONEY_URI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_MONEY_URI_Zan", True))
        Me.TextBox_SA_MONEY_URI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_MONEY_URI_Zan.Location = New System.Drawing.Point(208, 45)
        Me.TextBox_SA_MONEY_URI_Zan.Name = "TextBox_SA_MONEY_URI_Zan"
        Me.TextBox_SA_MONEY_URI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_MONEY_URI_Zan.TabIndex = 7
        '
        'TextBox_SA_JITU_KAI_Cikoku
        '
        Me.TextBox_SA_JITU_KAI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_JITU_KAI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU_KAI_Cikoku", True))
        Me.TextBox_SA_JITU_KAI_Cikoku.Enabled = False
        Me.TextBox_SA_JITU_KAI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_JITU_KAI_Cikoku.Location = New System.Drawing.Point(393, 65)
        Me.TextBox_SA_JITU_KAI_Cikoku.Name = "TextBox_SA_JITU_KAI_Cikoku"
        Me.TextBox_SA_JITU_KAI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_JITU_KAI_Cikoku.TabIndex = 15
        '
        'TextBox_SA_JITU_KAI_Zan
        '
        Me.TextBox_SA_JITU_KAI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_JITU_KAI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_JITU_KAI_Zan", True))
        Me.TextBox_SA_JITU_KAI_Zan.Enabled = False
        Me.TextBox_SA_JITU_KAI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_JITU_KAI_Zan.Location = New System.Drawing.Point(393, 45)
        Me.TextBox_SA_JITU_KAI_Zan.Name = "TextBox_SA_JITU_KAI_Zan"
        Me.TextBox_SA_JITU_KAI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_JITU_KAI_Zan.TabIndex = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(340, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 202
        Me.Label14.Text = "買単価"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_SA_MONEY_KAI
        '
        Me.TextBox_SA_MONEY_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_MONEY_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_MONEY_KAI", True))
        Me.TextBox_SA_MONEY_KAI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_MONEY_KAI.Location = New System.Drawing.Point(393, 25)
        Me.TextBox_SA_MONEY_KAI.Name = "TextBox_SA_MONEY_KAI"
        Me.TextBox_SA_MONEY_KAI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_MONEY_KAI.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 196
        Me.Label7.Text = "遅刻"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 195
        Me.Label6.Text = "残業"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(215, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 200
        Me.Label13.Text = "売単価"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 194
        Me.Label4.Text = "時間"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(87, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 193
        Me.Label5.Text = "～"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_SA_MONEY_URI
        '
        Me.TextBox_SA_MONEY_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SA_MONEY_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SA_MONEY_URI", True))
        Me.TextBox_SA_MONEY_URI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_SA_MONEY_URI.Location = New System.Drawing.Point(268, 25)
        Me.TextBox_SA_MONEY_URI.Name = "TextBox_SA_MONEY_URI"
        Me.TextBox_SA_MONEY_URI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_SA_MONEY_URI.TabIndex = 4
        Me.TextBox_SA_MONEY_URI.Text = "123456"
        '
        '備品
        '
        Me.備品.Controls.Add(Me.GroupBox_BIHI_Deb)
        Me.備品.Controls.Add(Me.DataGridView_B_Move)
        Me.備品.Controls.Add(Me.Panel5)
        Me.備品.Controls.Add(Me.Panel_Bihin)
        Me.備品.Location = New System.Drawing.Point(4, 21)
        Me.備品.Name = "備品"
        Me.備品.Size = New System.Drawing.Size(970, 269)
        Me.備品.TabIndex = 2
        Me.備品.Text = "備品"
        Me.備品.UseVisualStyleBackColor = True
        '
        'GroupBox_BIHI_Deb
        '
        Me.GroupBox_BIHI_Deb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_BIHI_Deb.Controls.Add(Me.TextBox_B_Day_Class)
        Me.GroupBox_BIHI_Deb.Controls.Add(Me.TextBox_B_NITEI_CODE)
        Me.GroupBox_BIHI_Deb.Controls.Add(Me.TextBox_B_Set_Day)
        Me.GroupBox_BIHI_Deb.Controls.Add(Me.TextBox_Bihin_Code)
        Me.GroupBox_BIHI_Deb.Location = New System.Drawing.Point(717, 192)
        Me.GroupBox_BIHI_Deb.Name = "GroupBox_BIHI_Deb"
        Me.GroupBox_BIHI_Deb.Size = New System.Drawing.Size(226, 71)
        Me.GroupBox_BIHI_Deb.TabIndex = 214
        Me.GroupBox_BIHI_Deb.TabStop = False
        Me.GroupBox_BIHI_Deb.Text = "備品"
        '
        'TextBox_B_Day_Class
        '
        Me.TextBox_B_Day_Class.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_B_Day_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "DAY_CLASS", True))
        Me.TextBox_B_Day_Class.Enabled = False
        Me.TextBox_B_Day_Class.Location = New System.Drawing.Point(150, 18)
        Me.TextBox_B_Day_Class.Name = "TextBox_B_Day_Class"
        Me.TextBox_B_Day_Class.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_B_Day_Class.TabIndex = 220
        Me.TextBox_B_Day_Class.TabStop = False
        '
        'BindingSource_B_Move
        '
        Me.BindingSource_B_Move.DataMember = "J_BIHIN_MOVE"
        Me.BindingSource_B_Move.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_B_Move.Filter = "HISTORY_FLG='0' And DIVISION_FLG='0'"
        '
        'TextBox_B_NITEI_CODE
        '
        Me.TextBox_B_NITEI_CODE.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_B_NITEI_CODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "USER_CODE", True))
        Me.TextBox_B_NITEI_CODE.Enabled = False
        Me.TextBox_B_NITEI_CODE.Location = New System.Drawing.Point(6, 18)
        Me.TextBox_B_NITEI_CODE.Name = "TextBox_B_NITEI_CODE"
        Me.TextBox_B_NITEI_CODE.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_B_NITEI_CODE.TabIndex = 218
        Me.TextBox_B_NITEI_CODE.TabStop = False
        '
        'TextBox_B_Set_Day
        '
        Me.TextBox_B_Set_Day.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_B_Set_Day.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "SET_DAY", True))
        Me.TextBox_B_Set_Day.Enabled = False
        Me.TextBox_B_Set_Day.Location = New System.Drawing.Point(78, 18)
        Me.TextBox_B_Set_Day.Name = "TextBox_B_Set_Day"
        Me.TextBox_B_Set_Day.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_B_Set_Day.TabIndex = 219
        Me.TextBox_B_Set_Day.TabStop = False
        '
        'TextBox_Bihin_Code
        '
        Me.TextBox_Bihin_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Bihin_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "BIHIN_CODE", True))
        Me.TextBox_Bihin_Code.Enabled = False
        Me.TextBox_Bihin_Code.Location = New System.Drawing.Point(6, 43)
        Me.TextBox_Bihin_Code.Name = "TextBox_Bihin_Code"
        Me.TextBox_Bihin_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_Bihin_Code.TabIndex = 213
        Me.TextBox_Bihin_Code.TabStop = False
        '
        'DataGridView_B_Move
        '
        Me.DataGridView_B_Move.AllowUserToAddRows = False
        Me.DataGridView_B_Move.AllowUserToOrderColumns = True
        Me.DataGridView_B_Move.AutoGenerateColumns = False
        Me.DataGridView_B_Move.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_B_Move.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_B_Move.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YBI_ID, Me.JISYACODEDataGridViewTextBoxColumn1, Me.BI_BIHIN_CODE, Me.NBM_HISTORY_FLG, Me.NBM_DIVISION_FLG, Me.NBM_ENTRY_DAY, Me.CHANGEDAYDataGridViewTextBoxColumn1, Me.BI_BIHIN_TYPE, Me.BI_BIHIN_NAME, Me.BI_BIHIN_NO, Me.BI_SET_DAY, Me.BI_DAY_CLASS, Me.BI_BIKOU, Me.USER_CODE, Me.BM_NITEI_CODE, Me.NBM_TORIHIKI_CODE, Me.NBM_GENBA_CODE, Me.BI_TIME_START, Me.BI_TIME_END, Me.BIHIN_END_FLG, Me.DataGridViewTextBoxColumn8, Me.BIHIN_SHIME_FLG, Me.BI_JITU_TIME_START, Me.BI_JITU_TIME_END, Me.B_MONEY_KAI, Me.B_MONEY_URI, Me.BI_JITU_KAI, Me.BI_JITU_URI, Me.BI_JITU__Add_NAME, Me.BI_JITU_KAI_Add, Me.BI_JITU_URI_Add, Me.RETURN_FLG, Me.RET_PLACE})
        Me.DataGridView_B_Move.ContextMenuStrip = Me.ContextMenuStrip_Del_San
        Me.DataGridView_B_Move.DataSource = Me.BindingSource_B_Move
        Me.DataGridView_B_Move.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_B_Move.Location = New System.Drawing.Point(0, 122)
        Me.DataGridView_B_Move.MultiSelect = False
        Me.DataGridView_B_Move.Name = "DataGridView_B_Move"
        Me.DataGridView_B_Move.ReadOnly = True
        Me.DataGridView_B_Move.RowHeadersWidth = 15
        Me.DataGridView_B_Move.RowTemplate.Height = 21
        Me.DataGridView_B_Move.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_B_Move.Size = New System.Drawing.Size(970, 117)
        Me.DataGridView_B_Move.TabIndex = 2
        '
        'YBI_ID
        '
        Me.YBI_ID.DataPropertyName = "ID"
        Me.YBI_ID.HeaderText = "ID"
        Me.YBI_ID.Name = "YBI_ID"
        Me.YBI_ID.ReadOnly = True
        Me.YBI_ID.Visible = False
        Me.YBI_ID.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn1
        '
        Me.JISYACODEDataGridViewTextBoxColumn1.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn1.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn1.Name = "JISYACODEDataGridViewTextBoxColumn1"
        Me.JISYACODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn1.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn1.Width = 78
        '
        'BI_BIHIN_CODE
        '
        Me.BI_BIHIN_CODE.DataPropertyName = "BIHIN_CODE"
        Me.BI_BIHIN_CODE.HeaderText = "コード"
        Me.BI_BIHIN_CODE.Name = "BI_BIHIN_CODE"
        Me.BI_BIHIN_CODE.ReadOnly = True
        Me.BI_BIHIN_CODE.Width = 57
        '
        'NBM_HISTORY_FLG
        '
        Me.NBM_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NBM_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NBM_HISTORY_FLG.Name = "NBM_HISTORY_FLG"
        Me.NBM_HISTORY_FLG.ReadOnly = True
        Me.NBM_HISTORY_FLG.Visible = False
        Me.NBM_HISTORY_FLG.Width = 103
        '
        'NBM_DIVISION_FLG
        '
        Me.NBM_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NBM_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NBM_DIVISION_FLG.Name = "NBM_DIVISION_FLG"
        Me.NBM_DIVISION_FLG.ReadOnly = True
        Me.NBM_DIVISION_FLG.Visible = False
        Me.NBM_DIVISION_FLG.Width = 103
        '
        'NBM_ENTRY_DAY
        '
        Me.NBM_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.NBM_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.NBM_ENTRY_DAY.Name = "NBM_ENTRY_DAY"
        Me.NBM_ENTRY_DAY.ReadOnly = True
        Me.NBM_ENTRY_DAY.Visible = False
        Me.NBM_ENTRY_DAY.Width = 94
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
        'BI_BIHIN_TYPE
        '
        Me.BI_BIHIN_TYPE.DataPropertyName = "BIHIN_TYPE"
        Me.BI_BIHIN_TYPE.HeaderText = "管理属性"
        Me.BI_BIHIN_TYPE.Name = "BI_BIHIN_TYPE"
        Me.BI_BIHIN_TYPE.ReadOnly = True
        Me.BI_BIHIN_TYPE.Width = 78
        '
        'BI_BIHIN_NAME
        '
        Me.BI_BIHIN_NAME.DataPropertyName = "BIHIN_NAME"
        Me.BI_BIHIN_NAME.HeaderText = "名称"
        Me.BI_BIHIN_NAME.Name = "BI_BIHIN_NAME"
        Me.BI_BIHIN_NAME.ReadOnly = True
        Me.BI_BIHIN_NAME.Width = 54
        '
        'BI_BIHIN_NO
        '
        Me.BI_BIHIN_NO.DataPropertyName = "BIHIN_NO"
        Me.BI_BIHIN_NO.HeaderText = "管理番号"
        Me.BI_BIHIN_NO.Name = "BI_BIHIN_NO"
        Me.BI_BIHIN_NO.ReadOnly = True
        Me.BI_BIHIN_NO.Width = 78
        '
        'BI_SET_DAY
        '
        Me.BI_SET_DAY.DataPropertyName = "SET_DAY"
        Me.BI_SET_DAY.HeaderText = "日付"
        Me.BI_SET_DAY.Name = "BI_SET_DAY"
        Me.BI_SET_DAY.ReadOnly = True
        Me.BI_SET_DAY.Width = 54
        '
        'BI_DAY_CLASS
        '
        Me.BI_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.BI_DAY_CLASS.HeaderText = "日区分"
        Me.BI_DAY_CLASS.Name = "BI_DAY_CLASS"
        Me.BI_DAY_CLASS.ReadOnly = True
        Me.BI_DAY_CLASS.Width = 66
        '
        'BI_BIKOU
        '
        Me.BI_BIKOU.DataPropertyName = "BIKOU"
        Me.BI_BIKOU.HeaderText = "備考"
        Me.BI_BIKOU.Name = "BI_BIKOU"
        Me.BI_BIKOU.ReadOnly = True
        Me.BI_BIKOU.Visible = False
        Me.BI_BIKOU.Width = 54
        '
        'USER_CODE
        '
        Me.USER_CODE.DataPropertyName = "USER_CODE"
        Me.USER_CODE.HeaderText = "所持者コード"
        Me.USER_CODE.Name = "USER_CODE"
        Me.USER_CODE.ReadOnly = True
        Me.USER_CODE.Width = 93
        '
        'BM_NITEI_CODE
        '
        Me.BM_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.BM_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.BM_NITEI_CODE.Name = "BM_NITEI_CODE"
        Me.BM_NITEI_CODE.ReadOnly = True
        Me.BM_NITEI_CODE.Visible = False
        Me.BM_NITEI_CODE.Width = 93
        '
        'NBM_TORIHIKI_CODE
        '
        Me.NBM_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NBM_TORIHIKI_CODE.HeaderText = "N_TORIHIKI_CODE"
        Me.NBM_TORIHIKI_CODE.Name = "NBM_TORIHIKI_CODE"
        Me.NBM_TORIHIKI_CODE.ReadOnly = True
        Me.NBM_TORIHIKI_CODE.Visible = False
        Me.NBM_TORIHIKI_CODE.Width = 124
        '
        'NBM_GENBA_CODE
        '
        Me.NBM_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.NBM_GENBA_CODE.HeaderText = "N_GENBA_CODE"
        Me.NBM_GENBA_CODE.Name = "NBM_GENBA_CODE"
        Me.NBM_GENBA_CODE.ReadOnly = True
        Me.NBM_GENBA_CODE.Visible = False
        Me.NBM_GENBA_CODE.Width = 116
        '
        'BI_TIME_START
        '
        Me.BI_TIME_START.DataPropertyName = "N_TIME_START"
        Me.BI_TIME_START.HeaderText = "開始予定"
        Me.BI_TIME_START.Name = "BI_TIME_START"
        Me.BI_TIME_START.ReadOnly = True
        Me.BI_TIME_START.Width = 78
        '
        'BI_TIME_END
        '
        Me.BI_TIME_END.DataPropertyName = "N_TIME_END"
        Me.BI_TIME_END.HeaderText = "終了予定"
        Me.BI_TIME_END.Name = "BI_TIME_END"
        Me.BI_TIME_END.ReadOnly = True
        Me.BI_TIME_END.Width = 78
        '
        'BIHIN_END_FLG
        '
        Me.BIHIN_END_FLG.DataPropertyName = "BIHIN_END_FLG"
        Me.BIHIN_END_FLG.HeaderText = "現場終了Flg"
        Me.BIHIN_END_FLG.Name = "BIHIN_END_FLG"
        Me.BIHIN_END_FLG.ReadOnly = True
        Me.BIHIN_END_FLG.Width = 75
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "END_STATE"
        Me.DataGridViewTextBoxColumn8.HeaderText = "終了状況"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 78
        '
        'BIHIN_SHIME_FLG
        '
        Me.BIHIN_SHIME_FLG.DataPropertyName = "BIHIN_SHIME_FLG"
        Me.BIHIN_SHIME_FLG.HeaderText = "請求〆"
        Me.BIHIN_SHIME_FLG.Name = "BIHIN_SHIME_FLG"
        Me.BIHIN_SHIME_FLG.ReadOnly = True
        Me.BIHIN_SHIME_FLG.Width = 47
        '
        'BI_JITU_TIME_START
        '
        Me.BI_JITU_TIME_START.DataPropertyName = "JITU_TIME_START"
        Me.BI_JITU_TIME_START.HeaderText = "開始時間"
        Me.BI_JITU_TIME_START.Name = "BI_JITU_TIME_START"
        Me.BI_JITU_TIME_START.ReadOnly = True
        Me.BI_JITU_TIME_START.Width = 78
        '
        'BI_JITU_TIME_END
        '
        Me.BI_JITU_TIME_END.DataPropertyName = "JITU_TIME_END"
        Me.BI_JITU_TIME_END.HeaderText = "終了時間"
        Me.BI_JITU_TIME_END.Name = "BI_JITU_TIME_END"
        Me.BI_JITU_TIME_END.ReadOnly = True
        Me.BI_JITU_TIME_END.Width = 78
        '
        'B_MONEY_KAI
        '
        Me.B_MONEY_KAI.DataPropertyName = "B_MONEY_KAI"
        Me.B_MONEY_KAI.HeaderText = "買単価"
        Me.B_MONEY_KAI.Name = "B_MONEY_KAI"
        Me.B_MONEY_KAI.ReadOnly = True
        Me.B_MONEY_KAI.Width = 66
        '
        'B_MONEY_URI
        '
        Me.B_MONEY_URI.DataPropertyName = "B_MONEY_URI"
        Me.B_MONEY_URI.HeaderText = "売単価"
        Me.B_MONEY_URI.Name = "B_MONEY_URI"
        Me.B_MONEY_URI.ReadOnly = True
        Me.B_MONEY_URI.Width = 66
        '
        'BI_JITU_KAI
        '
        Me.BI_JITU_KAI.DataPropertyName = "C_JITU_KAI"
        Me.BI_JITU_KAI.HeaderText = "買合計"
        Me.BI_JITU_KAI.Name = "BI_JITU_KAI"
        Me.BI_JITU_KAI.ReadOnly = True
        Me.BI_JITU_KAI.Width = 66
        '
        'BI_JITU_URI
        '
        Me.BI_JITU_URI.DataPropertyName = "C_JITU_URI"
        Me.BI_JITU_URI.HeaderText = "売合計"
        Me.BI_JITU_URI.Name = "BI_JITU_URI"
        Me.BI_JITU_URI.ReadOnly = True
        Me.BI_JITU_URI.Width = 66
        '
        'BI_JITU__Add_NAME
        '
        Me.BI_JITU__Add_NAME.DataPropertyName = "C_JITU__Add_NAME"
        Me.BI_JITU__Add_NAME.HeaderText = "追加名称"
        Me.BI_JITU__Add_NAME.Name = "BI_JITU__Add_NAME"
        Me.BI_JITU__Add_NAME.ReadOnly = True
        Me.BI_JITU__Add_NAME.Width = 78
        '
        'BI_JITU_KAI_Add
        '
        Me.BI_JITU_KAI_Add.DataPropertyName = "C_JITU_KAI_Add"
        Me.BI_JITU_KAI_Add.HeaderText = "追加買"
        Me.BI_JITU_KAI_Add.Name = "BI_JITU_KAI_Add"
        Me.BI_JITU_KAI_Add.ReadOnly = True
        Me.BI_JITU_KAI_Add.Width = 66
        '
        'BI_JITU_URI_Add
        '
        Me.BI_JITU_URI_Add.DataPropertyName = "C_JITU_URI_Add"
        Me.BI_JITU_URI_Add.HeaderText = "追加売"
        Me.BI_JITU_URI_Add.Name = "BI_JITU_URI_Add"
        Me.BI_JITU_URI_Add.ReadOnly = True
        Me.BI_JITU_URI_Add.Width = 66
        '
        'RETURN_FLG
        '
        Me.RETURN_FLG.DataPropertyName = "RETURN_FLG"
        Me.RETURN_FLG.HeaderText = "返却済"
        Me.RETURN_FLG.Name = "RETURN_FLG"
        Me.RETURN_FLG.ReadOnly = True
        Me.RETURN_FLG.Width = 47
        '
        'RET_PLACE
        '
        Me.RET_PLACE.DataPropertyName = "RET_PLACE"
        Me.RET_PLACE.HeaderText = "返却場所"
        Me.RET_PLACE.Name = "RET_PLACE"
        Me.RET_PLACE.ReadOnly = True
        Me.RET_PLACE.Width = 78
        '
        'ContextMenuStrip_Del_San
        '
        Me.ContextMenuStrip_Del_San.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem5})
        Me.ContextMenuStrip_Del_San.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip_Del_San.Size = New System.Drawing.Size(135, 48)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(134, 22)
        Me.ToolStripMenuItem3.Text = "予定から外す"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(134, 22)
        Me.ToolStripMenuItem5.Text = "詳細参照"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.TextBox_YBI_KAI)
    End Sub

End Class
