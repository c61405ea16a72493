Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Panel5.Controls.Add(Me.Label83)
        Me.Panel5.Controls.Add(Me.TextBox_YBI_URI)
        Me.Panel5.Controls.Add(Me.Label84)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 239)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(970, 30)
        Me.Panel5.TabIndex = 3
        '
        'TextBox_YBI_KAI
        '
        Me.TextBox_YBI_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YBI_KAI.Location = New System.Drawing.Point(225, 3)
        Me.TextBox_YBI_KAI.Name = "TextBox_YBI_KAI"
        Me.TextBox_YBI_KAI.ReadOnly = True
        Me.TextBox_YBI_KAI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YBI_KAI.TabIndex = 2
        Me.TextBox_YBI_KAI.TabStop = False
        Me.TextBox_YBI_KAI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_YBI_KAI.Visible = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(170, 6)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(149, 16)
        Me.Label83.TabIndex = 232
        Me.Label83.Text = "買合計               "
        Me.Label83.Visible = False
        '
        'TextBox_YBI_URI
        '
        Me.TextBox_YBI_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YBI_URI.Location = New System.Drawing.Point(67, 3)
        Me.TextBox_YBI_URI.Name = "TextBox_YBI_URI"
        Me.TextBox_YBI_URI.ReadOnly = True
        Me.TextBox_YBI_URI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YBI_URI.TabIndex = 1
        Me.TextBox_YBI_URI.TabStop = False
        Me.TextBox_YBI_URI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(12, 6)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(149, 16)
        Me.Label84.TabIndex = 228
        Me.Label84.Text = "売合計               "
        '
        'Panel_Bihin
        '
        Me.Panel_Bihin.Controls.Add(Me.Button_Bihin_Add)
        Me.Panel_Bihin.Controls.Add(Me.CheckBox_BI_SIME_Flg)
        Me.Panel_Bihin.Controls.Add(Me.Button_Bihi_Cls)
        Me.Panel_Bihin.Controls.Add(Me.Label69)
        Me.Panel_Bihin.Controls.Add(Me.Label20)
        Me.Panel_Bihin.Controls.Add(Me.Button_Bihi_CyakuCyusi)
        Me.Panel_Bihin.Controls.Add(Me.Button_Bihi_Cyusi)
        Me.Panel_Bihin.Controls.Add(Me.Button_Bihi_End)
        Me.Panel_Bihin.Controls.Add(Me.TextBox_BI_End_State)
        Me.Panel_Bihin.Controls.Add(Me.GroupBox5)
        Me.Panel_Bihin.Controls.Add(Me.GroupBox_BI_End)
        Me.Panel_Bihin.Controls.Add(Me.CheckBox_B_End_Flg)
        Me.Panel_Bihin.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Bihin.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Bihin.Name = "Panel_Bihin"
        Me.Panel_Bihin.Size = New System.Drawing.Size(970, 122)
        Me.Panel_Bihin.TabIndex = 1
        '
        'Button_Bihin_Add
        '
        Me.Button_Bihin_Add.BackColor = System.Drawing.Color.Yellow
        Me.Button_Bihin_Add.Location = New System.Drawing.Point(7, 90)
        Me.Button_Bihin_Add.Name = "Button_Bihin_Add"
        Me.Button_Bihin_Add.Size = New System.Drawing.Size(56, 23)
        Me.Button_Bihin_Add.TabIndex = 10
        Me.Button_Bihin_Add.Text = "追加"
        Me.Button_Bihin_Add.UseVisualStyleBackColor = False
        '
        'CheckBox_BI_SIME_Flg
        '
        Me.CheckBox_BI_SIME_Flg.AutoSize = True
        Me.CheckBox_BI_SIME_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_B_Move, "BIHIN_SHIME_FLG", True))
        Me.CheckBox_BI_SIME_Flg.Enabled = False
        Me.CheckBox_BI_SIME_Flg.Location = New System.Drawing.Point(843, 53)
        Me.CheckBox_BI_SIME_Flg.Name = "CheckBox_BI_SIME_Flg"
        Me.CheckBox_BI_SIME_Flg.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_BI_SIME_Flg.TabIndex = 9
        Me.CheckBox_BI_SIME_Flg.Text = "請求〆"
        Me.CheckBox_BI_SIME_Flg.UseVisualStyleBackColor = True
        '
        'Button_Bihi_Cls
        '
        Me.Button_Bihi_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Bihi_Cls.Location = New System.Drawing.Point(667, 26)
        Me.Button_Bihi_Cls.Name = "Button_Bihi_Cls"
        Me.Button_Bihi_Cls.Size = New System.Drawing.Size(54, 23)
        Me.Button_Bihi_Cls.TabIndex = 6
        Me.Button_Bihi_Cls.Text = "クリア"
        Me.Button_Bihi_Cls.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(677, 94)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(192, 24)
        Me.Label69.TabIndex = 221
        Me.Label69.Text = "※右列をダブルクリックで予定に追加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　左列を右" & _
            "クリックで解除"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(665, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 238
        Me.Label20.Text = "状況"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Bihi_CyakuCyusi
        '
        Me.Button_Bihi_CyakuCyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Bihi_CyakuCyusi.Location = New System.Drawing.Point(783, 3)
        Me.Button_Bihi_CyakuCyusi.Name = "Button_Bihi_CyakuCyusi"
        Me.Button_Bihi_CyakuCyusi.Size = New System.Drawing.Size(54, 23)
        Me.Button_Bihi_CyakuCyusi.TabIndex = 5
        Me.Button_Bihi_CyakuCyusi.Text = "現着中"
        Me.Button_Bihi_CyakuCyusi.UseVisualStyleBackColor = False
        '
        'Button_Bihi_Cyusi
        '
        Me.Button_Bihi_Cyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Bihi_Cyusi.Location = New System.Drawing.Point(725, 3)
        Me.Button_Bihi_Cyusi.Name = "Button_Bihi_Cyusi"
        Me.Button_Bihi_Cyusi.Size = New System.Drawing.Size(54, 23)
        Me.Button_Bihi_Cyusi.TabIndex = 4
        Me.Button_Bihi_Cyusi.Text = "中止"
        Me.Button_Bihi_Cyusi.UseVisualStyleBackColor = False
        '
        'Button_Bihi_End
        '
        Me.Button_Bihi_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Bihi_End.Location = New System.Drawing.Point(667, 3)
        Me.Button_Bihi_End.Name = "Button_Bihi_End"
        Me.Button_Bihi_End.Size = New System.Drawing.Size(54, 23)
        Me.Button_Bihi_End.TabIndex = 3
        Me.Button_Bihi_End.Text = "終了"
        Me.Button_Bihi_End.UseVisualStyleBackColor = False
        '
        'TextBox_BI_End_State
        '
        Me.TextBox_BI_End_State.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_BI_End_State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "END_STATE", True))
        Me.TextBox_BI_End_State.Enabled = False
        Me.TextBox_BI_End_State.Location = New System.Drawing.Point(698, 51)
        Me.TextBox_BI_End_State.Name = "TextBox_BI_End_State"
        Me.TextBox_BI_End_State.ReadOnly = True
        Me.TextBox_BI_End_State.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_BI_End_State.TabIndex = 7
        Me.TextBox_BI_End_State.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox_BI_TIME_END)
        Me.GroupBox5.Controls.Add(Me.TextBox_BIHIN_NAME)
        Me.GroupBox5.Controls.Add(Me.ComboBox_BI_TIME_START)
        Me.GroupBox5.Controls.Add(Me.TextBox_BIHIN_TYPE)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 80)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "予定/実作業"
        '
        'ComboBox_BI_TIME_END
        '
        Me.ComboBox_BI_TIME_END.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_BI_TIME_END.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "N_TIME_END", True))
        Me.ComboBox_BI_TIME_END.FormattingEnabled = True
        Me.ComboBox_BI_TIME_END.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_BI_TIME_END.Location = New System.Drawing.Point(109, 54)
        Me.ComboBox_BI_TIME_END.MaxLength = 5
        Me.ComboBox_BI_TIME_END.Name = "ComboBox_BI_TIME_END"
        Me.ComboBox_BI_TIME_END.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_BI_TIME_END.TabIndex = 4
        Me.ComboBox_BI_TIME_END.Text = "17:00"
        '
        'TextBox_BIHIN_NAME
        '
        Me.TextBox_BIHIN_NAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BIHIN_NAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "BIHIN_NAME", True))
        Me.TextBox_BIHIN_NAME.Enabled = False
        Me.TextBox_BIHIN_NAME.Location = New System.Drawing.Point(36, 33)
        Me.TextBox_BIHIN_NAME.Name = "TextBox_BIHIN_NAME"
        Me.TextBox_BIHIN_NAME.Size = New System.Drawing.Size(154, 19)
        Me.TextBox_BIHIN_NAME.TabIndex = 2
        Me.TextBox_BIHIN_NAME.TabStop = False
        '
        'ComboBox_BI_TIME_START
        '
        Me.ComboBox_BI_TIME_START.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_BI_TIME_START.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "N_TIME_START", True))
        Me.ComboBox_BI_TIME_START.FormattingEnabled = True
        Me.ComboBox_BI_TIME_START.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_BI_TIME_START.Location = New System.Drawing.Point(37, 54)
        Me.ComboBox_BI_TIME_START.MaxLength = 5
        Me.ComboBox_BI_TIME_START.Name = "ComboBox_BI_TIME_START"
        Me.ComboBox_BI_TIME_START.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_BI_TIME_START.TabIndex = 3
        Me.ComboBox_BI_TIME_START.Text = "08:00"
        '
        'TextBox_BIHIN_TYPE
        '
        Me.TextBox_BIHIN_TYPE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BIHIN_TYPE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "BIHIN_TYPE", True))
        Me.TextBox_BIHIN_TYPE.Enabled = False
        Me.TextBox_BIHIN_TYPE.Location = New System.Drawing.Point(37, 11)
        Me.TextBox_BIHIN_TYPE.Name = "TextBox_BIHIN_TYPE"
        Me.TextBox_BIHIN_TYPE.Size = New System.Drawing.Size(154, 19)
        Me.TextBox_BIHIN_TYPE.TabIndex = 1
        Me.TextBox_BIHIN_TYPE.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(3, 57)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 12)
        Me.Label37.TabIndex = 203
        Me.Label37.Text = "時間"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(91, 57)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 202
        Me.Label38.Text = "～"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(3, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 12)
        Me.Label39.TabIndex = 199
        Me.Label39.Text = "属性"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(3, 36)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 197
        Me.Label40.Text = "名称"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_BI_End
        '
        Me.GroupBox_BI_End.Controls.Add(Me.Button_Bi_Kei)
        Me.GroupBox_BI_End.Controls.Add(Me.ComboBox_BI_Jitu_Time_End)
        Me.GroupBox_BI_End.Controls.Add(Me.ComboBox_BI_Jitu_Time_Start)
        Me.GroupBox_BI_End.Controls.Add(Me.CheckBox_BI_SeikuV)
        Me.GroupBox_BI_End.Controls.Add(Me.TextBox_RET_PLACE)
        Me.GroupBox_BI_End.Controls.Add(Me.Label41)
        Me.GroupBox_BI_End.Controls.Add(Me.CheckBox_RETURN_FLG)
        Me.GroupBox_BI_End.Controls.Add(Me.TextBox_JITU_Add_NAME)
        Me.GroupBox_BI_End.Controls.Add(Me.Label43)
        Me.GroupBox_BI_End.Controls.Add(Me.TextBox_BI_JITU_URI_Add)
        Me.GroupBox_BI_End.Controls.Add(Me.TextBox_BI_JITU_KAI_Add)
        Me.GroupBox_BI_End.Controls.Add(Me.Label44)
        Me.GroupBox_BI_End.Controls.Add(Me.Label45)
        Me.GroupBox_BI_End.Controls.Add(Me.TextBox_BI_JITU_URI)
        Me.GroupBox_BI_End.Controls.Add(Me.TextBox_BI_JITU_KAI)
        Me.GroupBox_BI_End.Controls.Add(Me.TextBox_BI_MONEY_KAI)
        Me.GroupBox_BI_End.Controls.Add(Me.Label50)
        Me.GroupBox_BI_End.Controls.Add(Me.Label51)
        Me.GroupBox_BI_End.Controls.Add(Me.TextBox_BI_MONEY_URI)
        Me.GroupBox_BI_End.Enabled = False
        Me.GroupBox_BI_End.Location = New System.Drawing.Point(213, 3)
        Me.GroupBox_BI_End.Name = "GroupBox_BI_End"
        Me.GroupBox_BI_End.Size = New System.Drawing.Size(435, 117)
        Me.GroupBox_BI_End.TabIndex = 2
        Me.GroupBox_BI_End.TabStop = False
        Me.GroupBox_BI_End.Text = "実働"
        '
        'Button_Bi_Kei
        '
        Me.Button_Bi_Kei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Bi_Kei.ForeColor = System.Drawing.Color.Blue
        Me.Button_Bi_Kei.Location = New System.Drawing.Point(199, 64)
        Me.Button_Bi_Kei.Name = "Button_Bi_Kei"
        Me.Button_Bi_Kei.Size = New System.Drawing.Size(45, 22)
        Me.Button_Bi_Kei.TabIndex = 9
        Me.Button_Bi_Kei.Text = "合計"
        Me.Button_Bi_Kei.UseVisualStyleBackColor = True
        '
        'ComboBox_BI_Jitu_Time_End
        '
        Me.ComboBox_BI_Jitu_Time_End.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_BI_Jitu_Time_End.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "JITU_TIME_END", True))
        Me.ComboBox_BI_Jitu_Time_End.FormattingEnabled = True
        Me.ComboBox_BI_Jitu_Time_End.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_BI_Jitu_Time_End.Location = New System.Drawing.Point(115, 24)
        Me.ComboBox_BI_Jitu_Time_End.MaxLength = 5
        Me.ComboBox_BI_Jitu_Time_End.Name = "ComboBox_BI_Jitu_Time_End"
        Me.ComboBox_BI_Jitu_Time_End.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_BI_Jitu_Time_End.TabIndex = 2
        Me.ComboBox_BI_Jitu_Time_End.Text = "17:00"
        '
        'ComboBox_BI_Jitu_Time_Start
        '
        Me.ComboBox_BI_Jitu_Time_Start.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_BI_Jitu_Time_Start.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "JITU_TIME_START", True))
        Me.ComboBox_BI_Jitu_Time_Start.FormattingEnabled = True
        Me.ComboBox_BI_Jitu_Time_Start.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_BI_Jitu_Time_Start.Location = New System.Drawing.Point(36, 24)
        Me.ComboBox_BI_Jitu_Time_Start.MaxLength = 5
        Me.ComboBox_BI_Jitu_Time_Start.Name = "ComboBox_BI_Jitu_Time_Start"
        Me.ComboBox_BI_Jitu_Time_Start.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_BI_Jitu_Time_Start.TabIndex = 1
        Me.ComboBox_BI_Jitu_Time_Start.Text = "08:00"
        '
        'CheckBox_BI_SeikuV
        '
        Me.CheckBox_BI_SeikuV.AutoSize = True
        Me.CheckBox_BI_SeikuV.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_BI_SeikuV.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_B_Move, "B_SeikyuV_FLG", True))
        Me.CheckBox_BI_SeikuV.Location = New System.Drawing.Point(4, 68)
        Me.CheckBox_BI_SeikuV.Name = "CheckBox_BI_SeikuV"
        Me.CheckBox_BI_SeikuV.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox_BI_SeikuV.TabIndex = 8
        Me.CheckBox_BI_SeikuV.Text = "請求書に記載"
        Me.CheckBox_BI_SeikuV.UseVisualStyleBackColor = True
        '
        'TextBox_RET_PLACE
        '
        Me.TextBox_RET_PLACE.BackColor = System.Drawing.Color.White
        Me.TextBox_RET_PLACE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "RET_PLACE", True))
        Me.TextBox_RET_PLACE.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_RET_PLACE.Location = New System.Drawing.Point(127, 89)
        Me.TextBox_RET_PLACE.Name = "TextBox_RET_PLACE"
        Me.TextBox_RET_PLACE.Size = New System.Drawing.Size(302, 19)
        Me.TextBox_RET_PLACE.TabIndex = 13
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(73, 92)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 12)
        Me.Label41.TabIndex = 220
        Me.Label41.Text = "返却場所"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_RETURN_FLG
        '
        Me.CheckBox_RETURN_FLG.AutoSize = True
        Me.CheckBox_RETURN_FLG.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_B_Move, "RETURN_FLG", True))
        Me.CheckBox_RETURN_FLG.Location = New System.Drawing.Point(7, 91)
        Me.CheckBox_RETURN_FLG.Name = "CheckBox_RETURN_FLG"
        Me.CheckBox_RETURN_FLG.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_RETURN_FLG.TabIndex = 12
        Me.CheckBox_RETURN_FLG.Text = "返却済"
        Me.CheckBox_RETURN_FLG.UseVisualStyleBackColor = True
        '
        'TextBox_JITU_Add_NAME
        '
        Me.TextBox_JITU_Add_NAME.BackColor = System.Drawing.Color.White
        Me.TextBox_JITU_Add_NAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "C_JITU__Add_NAME", True))
        Me.TextBox_JITU_Add_NAME.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_JITU_Add_NAME.Location = New System.Drawing.Point(36, 45)
        Me.TextBox_JITU_Add_NAME.Name = "TextBox_JITU_Add_NAME"
        Me.TextBox_JITU_Add_NAME.Size = New System.Drawing.Size(208, 19)
        Me.TextBox_JITU_Add_NAME.TabIndex = 5
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(5, 48)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 12)
        Me.Label43.TabIndex = 216
        Me.Label43.Text = "追加"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BI_JITU_URI_Add
        '
        Me.TextBox_BI_JITU_URI_Add.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_BI_JITU_URI_Add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "C_JITU_URI_Add", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox_BI_JITU_URI_Add.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_BI_JITU_URI_Add.Location = New System.Drawing.Point(245, 45)
        Me.TextBox_BI_JITU_URI_Add.Name = "TextBox_BI_JITU_URI_Add"
        Me.TextBox_BI_JITU_URI_Add.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_BI_JITU_URI_Add.TabIndex = 6
        '
        'TextBox_BI_JITU_KAI_Add
        '
        Me.TextBox_BI_JITU_KAI_Add.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_BI_JITU_KAI_Add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "C_JITU_KAI_Add", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox_BI_JITU_KAI_Add.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_BI_JITU_KAI_Add.Location = New System.Drawing.Point(370, 45)
        Me.TextBox_BI_JITU_KAI_Add.Name = "TextBox_BI_JITU_KAI_Add"
        Me.TextBox_BI_JITU_KAI_Add.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_BI_JITU_KAI_Add.TabIndex = 7
        Me.TextBox_BI_JITU_KAI_Add.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(377, 10)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 12)
        Me.Label44.TabIndex = 211
        Me.Label44.Text = "買金額"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(252, 10)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 12)
        Me.Label45.TabIndex = 210
        Me.Label45.Text = "売金額"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BI_JITU_URI
        '
        Me.TextBox_BI_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_BI_JITU_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "C_JITU_URI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox_BI_JITU_URI.Enabled = False
        Me.TextBox_BI_JITU_URI.Location = New System.Drawing.Point(245, 65)
        Me.TextBox_BI_JITU_URI.Name = "TextBox_BI_JITU_URI"
        Me.TextBox_BI_JITU_URI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_BI_JITU_URI.TabIndex = 10
        Me.TextBox_BI_JITU_URI.TabStop = False
        '
        'TextBox_BI_JITU_KAI
        '
        Me.TextBox_BI_JITU_KAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_BI_JITU_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "C_JITU_KAI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox_BI_JITU_KAI.Enabled = False
        Me.TextBox_BI_JITU_KAI.Location = New System.Drawing.Point(370, 65)
        Me.TextBox_BI_JITU_KAI.Name = "TextBox_BI_JITU_KAI"
        Me.TextBox_BI_JITU_KAI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_BI_JITU_KAI.TabIndex = 11
        Me.TextBox_BI_JITU_KAI.TabStop = False
        Me.TextBox_BI_JITU_KAI.Visible = False
        '
        'TextBox_BI_MONEY_KAI
        '
        Me.TextBox_BI_MONEY_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_BI_MONEY_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "B_MONEY_KAI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox_BI_MONEY_KAI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_BI_MONEY_KAI.Location = New System.Drawing.Point(370, 25)
        Me.TextBox_BI_MONEY_KAI.Name = "TextBox_BI_MONEY_KAI"
        Me.TextBox_BI_MONEY_KAI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_BI_MONEY_KAI.TabIndex = 4
        Me.TextBox_BI_MONEY_KAI.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(5, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 12)
        Me.Label50.TabIndex = 194
        Me.Label50.Text = "時間"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(92, 28)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 12)
        Me.Label51.TabIndex = 193
        Me.Label51.Text = "～"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_BI_MONEY_URI
        '
        Me.TextBox_BI_MONEY_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_BI_MONEY_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_B_Move, "B_MONEY_URI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox_BI_MONEY_URI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_BI_MONEY_URI.Location = New System.Drawing.Point(245, 25)
        Me.TextBox_BI_MONEY_URI.Name = "TextBox_BI_MONEY_URI"
        Me.TextBox_BI_MONEY_URI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_BI_MONEY_URI.TabIndex = 3
        Me.TextBox_BI_MONEY_URI.Text = "123456"
        '
        'CheckBox_B_End_Flg
        '
        Me.CheckBox_B_End_Flg.AutoSize = True
        Me.CheckBox_B_End_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_B_Move, "BIHIN_END_FLG", True))
        Me.CheckBox_B_End_Flg.Enabled = False
        Me.CheckBox_B_End_Flg.Location = New System.Drawing.Point(797, 53)
        Me.CheckBox_B_End_Flg.Name = "CheckBox_B_End_Flg"
        Me.CheckBox_B_End_Flg.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_B_End_Flg.TabIndex = 8
        Me.CheckBox_B_End_Flg.Text = "終了"
        Me.CheckBox_B_End_Flg.UseVisualStyleBackColor = True
        '
        'その他
        '
        Me.その他.Controls.Add(Me.GroupBox_Oth_Deb)
        Me.その他.Controls.Add(Me.DataGridView_Other)
        Me.その他.Controls.Add(Me.Panel_Oth_Add)
        Me.その他.Controls.Add(Me.Panel_Other)
        Me.その他.Location = New System.Drawing.Point(4, 21)
        Me.その他.Name = "その他"
        Me.その他.Size = New System.Drawing.Size(970, 269)
        Me.その他.TabIndex = 3
        Me.その他.Text = "その他"
        Me.その他.UseVisualStyleBackColor = True
        '
        'GroupBox_Oth_Deb
        '
        Me.GroupBox_Oth_Deb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Oth_Deb.Controls.Add(Me.TextBox_NO_DivisionFlg)
        Me.GroupBox_Oth_Deb.Controls.Add(Me.TextBox_NO_HistoryFlg)
        Me.GroupBox_Oth_Deb.Location = New System.Drawing.Point(799, 229)
        Me.GroupBox_Oth_Deb.Name = "GroupBox_Oth_Deb"
        Me.GroupBox_Oth_Deb.Size = New System.Drawing.Size(166, 37)
        Me.GroupBox_Oth_Deb.TabIndex = 232
        Me.GroupBox_Oth_Deb.TabStop = False
        Me.GroupBox_Oth_Deb.Text = "デバッグ"
        '
        'TextBox_NO_DivisionFlg
        '
        Me.TextBox_NO_DivisionFlg.BackColor = System.Drawing.Color.White
        Me.TextBox_NO_DivisionFlg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "DIVISION_FLG", True))
        Me.TextBox_NO_DivisionFlg.Location = New System.Drawing.Point(38, 12)
        Me.TextBox_NO_DivisionFlg.Name = "TextBox_NO_DivisionFlg"
        Me.TextBox_NO_DivisionFlg.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_NO_DivisionFlg.TabIndex = 221
        Me.TextBox_NO_DivisionFlg.TabStop = False
        '
        'BindingSource_N_Other
        '
        Me.BindingSource_N_Other.DataMember = "N_OTHER"
        Me.BindingSource_N_Other.DataSource = Me.PriviVexDataSet1
        '
        'TextBox_NO_HistoryFlg
        '
        Me.TextBox_NO_HistoryFlg.BackColor = System.Drawing.Color.White
        Me.TextBox_NO_HistoryFlg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "HISTORY_FLG", True))
        Me.TextBox_NO_HistoryFlg.Location = New System.Drawing.Point(6, 12)
        Me.TextBox_NO_HistoryFlg.Name = "TextBox_NO_HistoryFlg"
        Me.TextBox_NO_HistoryFlg.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_NO_HistoryFlg.TabIndex = 220
        Me.TextBox_NO_HistoryFlg.TabStop = False
        '
        'DataGridView_Other
        '
        Me.DataGridView_Other.AllowUserToAddRows = False
        Me.DataGridView_Other.AllowUserToOrderColumns = True
        Me.DataGridView_Other.AutoGenerateColumns = False
        Me.DataGridView_Other.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Other.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Other.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YO_ID, Me.NO_HISTORY_FLG, Me.NO_DIVISION_FLG, Me.NO_ENTRY_DAY, Me.NO_DAY_CLASS, Me.OT_TORIHIKI_CODE, Me.OT_GENBA_CODE, Me.NO_SET_DAY, Me.GENBA_END_FLG, Me.OT_SHIME_FLG, Me.JISYACODEDataGridViewTextBoxColumn3, Me.NOTHER_SERIAL, Me.CHANGEDAYDataGridViewTextBoxColumn3, Me.NOTHER_NAME1, Me.NOTHER_NAME2, Me.NOTHER_BIKOU, Me.NOTHER_TANKA, Me.NOTHER_KOSU, Me.NOTHER_GOUKEI, Me.NOTHER_TANKA_KAI, Me.NOTHER_GOUKEI_KAI})
        Me.DataGridView_Other.ContextMenuStrip = Me.ContextMenuStrip4
        Me.DataGridView_Other.DataSource = Me.BindingSource_N_Other
        Me.DataGridView_Other.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Other.Location = New System.Drawing.Point(0, 97)
        Me.DataGridView_Other.MultiSelect = False
        Me.DataGridView_Other.Name = "DataGridView_Other"
        Me.DataGridView_Other.ReadOnly = True
        Me.DataGridView_Other.RowHeadersWidth = 15
        Me.DataGridView_Other.RowTemplate.Height = 21
        Me.DataGridView_Other.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Other.Size = New System.Drawing.Size(970, 172)
        Me.DataGridView_Other.TabIndex = 3
        '
        'YO_ID
        '
        Me.YO_ID.DataPropertyName = "ID"
        Me.YO_ID.HeaderText = "ID"
        Me.YO_ID.Name = "YO_ID"
        Me.YO_ID.ReadOnly = True
        Me.YO_ID.Visible = False
        Me.YO_ID.Width = 22
        '
        'NO_HISTORY_FLG
        '
        Me.NO_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NO_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NO_HISTORY_FLG.Name = "NO_HISTORY_FLG"
        Me.NO_HISTORY_FLG.ReadOnly = True
        Me.NO_HISTORY_FLG.Visible = False
        Me.NO_HISTORY_FLG.Width = 84
        '
        'NO_DIVISION_FLG
        '
        Me.NO_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NO_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NO_DIVISION_FLG.Name = "NO_DIVISION_FLG"
        Me.NO_DIVISION_FLG.ReadOnly = True
        Me.NO_DIVISION_FLG.Visible = False
        Me.NO_DIVISION_FLG.Width = 84
        '
        'NO_ENTRY_DAY
        '
        Me.NO_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.NO_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.NO_ENTRY_DAY.Name = "NO_ENTRY_DAY"
        Me.NO_ENTRY_DAY.ReadOnly = True
        Me.NO_ENTRY_DAY.Visible = False
        Me.NO_ENTRY_DAY.Width = 75
        '
        'NO_DAY_CLASS
        '
        Me.NO_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.NO_DAY_CLASS.HeaderText = "DAY_CLASS"
        Me.NO_DAY_CLASS.Name = "NO_DAY_CLASS"
        Me.NO_DAY_CLASS.ReadOnly = True
        Me.NO_DAY_CLASS.Width = 93
        '
        'OT_TORIHIKI_CODE
        '
        Me.OT_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.OT_TORIHIKI_CODE.HeaderText = "N_TORIHIKI_CODE"
        Me.OT_TORIHIKI_CODE.Name = "OT_TORIHIKI_CODE"
        Me.OT_TORIHIKI_CODE.ReadOnly = True
        Me.OT_TORIHIKI_CODE.Visible = False
        Me.OT_TORIHIKI_CODE.Width = 124
        '
        'OT_GENBA_CODE
        '
        Me.OT_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.OT_GENBA_CODE.HeaderText = "N_GENBA_CODE"
        Me.OT_GENBA_CODE.Name = "OT_GENBA_CODE"
        Me.OT_GENBA_CODE.ReadOnly = True
        Me.OT_GENBA_CODE.Visible = False
        Me.OT_GENBA_CODE.Width = 116
        '
        'NO_SET_DAY
        '
        Me.NO_SET_DAY.DataPropertyName = "SET_DAY"
        Me.NO_SET_DAY.HeaderText = "SET_DAY"
        Me.NO_SET_DAY.Name = "NO_SET_DAY"
        Me.NO_SET_DAY.ReadOnly = True
        Me.NO_SET_DAY.Width = 78
        '
        'GENBA_END_FLG
        '
        Me.GENBA_END_FLG.DataPropertyName = "GENBA_END_FLG"
        Me.GENBA_END_FLG.HeaderText = "現場〆"
        Me.GENBA_END_FLG.Name = "GENBA_END_FLG"
        Me.GENBA_END_FLG.ReadOnly = True
        Me.GENBA_END_FLG.Width = 47
        '
        'OT_SHIME_FLG
        '
        Me.OT_SHIME_FLG.DataPropertyName = "SHIME_FLG"
        Me.OT_SHIME_FLG.HeaderText = "請求〆"
        Me.OT_SHIME_FLG.Name = "OT_SHIME_FLG"
        Me.OT_SHIME_FLG.ReadOnly = True
        Me.OT_SHIME_FLG.Width = 47
        '
        'JISYACODEDataGridViewTextBoxColumn3
        '
        Me.JISYACODEDataGridViewTextBoxColumn3.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn3.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn3.Name = "JISYACODEDataGridViewTextBoxColumn3"
        Me.JISYACODEDataGridViewTextBoxColumn3.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn3.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn3.Width = 97
        '
        'NOTHER_SERIAL
        '
        Me.NOTHER_SERIAL.DataPropertyName = "NOTHER_SERIAL"
        Me.NOTHER_SERIAL.HeaderText = "ｼﾘｱﾙ"
        Me.NOTHER_SERIAL.Name = "NOTHER_SERIAL"
        Me.NOTHER_SERIAL.ReadOnly = True
        Me.NOTHER_SERIAL.Width = 58
        '
        'CHANGEDAYDataGridViewTextBoxColumn3
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn3.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn3.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn3.Name = "CHANGEDAYDataGridViewTextBoxColumn3"
        Me.CHANGEDAYDataGridViewTextBoxColumn3.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn3.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn3.Width = 104
        '
        'NOTHER_NAME1
        '
        Me.NOTHER_NAME1.DataPropertyName = "NOTHER_NAME1"
        Me.NOTHER_NAME1.HeaderText = "名称1"
        Me.NOTHER_NAME1.Name = "NOTHER_NAME1"
        Me.NOTHER_NAME1.ReadOnly = True
        Me.NOTHER_NAME1.Width = 60
        '
        'NOTHER_NAME2
        '
        Me.NOTHER_NAME2.DataPropertyName = "NOTHER_NAME2"
        Me.NOTHER_NAME2.HeaderText = "名称2"
        Me.NOTHER_NAME2.Name = "NOTHER_NAME2"
        Me.NOTHER_NAME2.ReadOnly = True
        Me.NOTHER_NAME2.Width = 60
        '
        'NOTHER_BIKOU
        '
        Me.NOTHER_BIKOU.DataPropertyName = "NOTHER_BIKOU"
        Me.NOTHER_BIKOU.HeaderText = "コメント"
        Me.NOTHER_BIKOU.Name = "NOTHER_BIKOU"
        Me.NOTHER_BIKOU.ReadOnly = True
        Me.NOTHER_BIKOU.Visible = False
        Me.NOTHER_BIKOU.Width = 63
        '
        'NOTHER_TANKA
        '
        Me.NOTHER_TANKA.DataPropertyName = "NOTHER_TANKA"
        Me.NOTHER_TANKA.HeaderText = "売単価"
        Me.NOTHER_TANKA.Name = "NOTHER_TANKA"
        Me.NOTHER_TANKA.ReadOnly = True
        Me.NOTHER_TANKA.Width = 66
        '
        'NOTHER_KOSU
        '
        Me.NOTHER_KOSU.DataPropertyName = "NOTHER_KOSU"
        Me.NOTHER_KOSU.HeaderText = "数量"
        Me.NOTHER_KOSU.Name = "NOTHER_KOSU"
        Me.NOTHER_KOSU.ReadOnly = True
        Me.NOTHER_KOSU.Width = 54
        '
        'NOTHER_GOUKEI
        '
        Me.NOTHER_GOUKEI.DataPropertyName = "NOTHER_GOUKEI"
        Me.NOTHER_GOUKEI.HeaderText = "売合計"
        Me.NOTHER_GOUKEI.Name = "NOTHER_GOUKEI"
        Me.NOTHER_GOUKEI.ReadOnly = True
        Me.NOTHER_GOUKEI.Width = 66
        '
        'NOTHER_TANKA_KAI
        '
        Me.NOTHER_TANKA_KAI.DataPropertyName = "NOTHER_TANKA_KAI"
        Me.NOTHER_TANKA_KAI.HeaderText = "買単価"
        Me.NOTHER_TANKA_KAI.Name = "NOTHER_TANKA_KAI"
        Me.NOTHER_TANKA_KAI.ReadOnly = True
        Me.NOTHER_TANKA_KAI.Width = 66
        '
        'NOTHER_GOUKEI_KAI
        '
        Me.NOTHER_GOUKEI_KAI.DataPropertyName = "NOTHER_GOUKEI_KAI"
        Me.NOTHER_GOUKEI_KAI.HeaderText = "買合計"
        Me.NOTHER_GOUKEI_KAI.Name = "NOTHER_GOUKEI_KAI"
        Me.NOTHER_GOUKEI_KAI.ReadOnly = True
        Me.NOTHER_GOUKEI_KAI.Width = 66
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(135, 26)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(134, 22)
        Me.ToolStripMenuItem4.Text = "予定から外す"
        '
        'Panel_Oth_Add
        '
        Me.Panel_Oth_Add.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Oth_Add.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Oth_Add.Controls.Add(Me.TextBox_YO_KAI)
        Me.Panel_Oth_Add.Controls.Add(Me.Label107)
        Me.Panel_Oth_Add.Controls.Add(Me.Button_Oth_Add)
        Me.Panel_Oth_Add.Controls.Add(Me.TextBox_YO_URI)
        Me.Panel_Oth_Add.Controls.Add(Me.Label86)
        Me.Panel_Oth_Add.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Oth_Add.Location = New System.Drawing.Point(0, 67)
        Me.Panel_Oth_Add.Name = "Panel_Oth_Add"
        Me.Panel_Oth_Add.Size = New System.Drawing.Size(970, 30)
        Me.Panel_Oth_Add.TabIndex = 2
        '
        'TextBox_YO_KAI
        '
        Me.TextBox_YO_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YO_KAI.Enabled = False
        Me.TextBox_YO_KAI.Location = New System.Drawing.Point(316, 2)
        Me.TextBox_YO_KAI.Name = "TextBox_YO_KAI"
        Me.TextBox_YO_KAI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YO_KAI.TabIndex = 3
        Me.TextBox_YO_KAI.TabStop = False
        Me.TextBox_YO_KAI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(260, 5)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(149, 16)
        Me.Label107.TabIndex = 237
        Me.Label107.Text = "買合計               "
        '
        'Button_Oth_Add
        '
        Me.Button_Oth_Add.BackColor = System.Drawing.Color.Yellow
        Me.Button_Oth_Add.Location = New System.Drawing.Point(6, 2)
        Me.Button_Oth_Add.Name = "Button_Oth_Add"
        Me.Button_Oth_Add.Size = New System.Drawing.Size(56, 23)
        Me.Button_Oth_Add.TabIndex = 1
        Me.Button_Oth_Add.Text = "追加"
        Me.Button_Oth_Add.UseVisualStyleBackColor = False
        '
        'TextBox_YO_URI
        '
        Me.TextBox_YO_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YO_URI.Enabled = False
        Me.TextBox_YO_URI.Location = New System.Drawing.Point(146, 3)
        Me.TextBox_YO_URI.Name = "TextBox_YO_URI"
        Me.TextBox_YO_URI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YO_URI.TabIndex = 2
        Me.TextBox_YO_URI.TabStop = False
        Me.TextBox_YO_URI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(91, 6)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(149, 16)
        Me.Label86.TabIndex = 228
        Me.Label86.Text = "売合計               "
        '
        'Panel_Other
        '
        Me.Panel_Other.Controls.Add(Me.Label103)
        Me.Panel_Other.Controls.Add(Me.TextBox_NO_GOUKEI_KAI)
        Me.Panel_Other.Controls.Add(Me.Label104)
        Me.Panel_Other.Controls.Add(Me.TextBox_NO_TANKA_KAI)
        Me.Panel_Other.Controls.Add(Me.Button_NO_TANKA)
        Me.Panel_Other.Controls.Add(Me.Label27)
        Me.Panel_Other.Controls.Add(Me.TextBox_Oth_End_State)
        Me.Panel_Other.Controls.Add(Me.Button_Oth_End)
        Me.Panel_Other.Controls.Add(Me.CheckBox_OTH_SeikuV)
        Me.Panel_Other.Controls.Add(Me.CheckBox_OT_End_Flg)
        Me.Panel_Other.Controls.Add(Me.TextBox_NO_SERIAL)
        Me.Panel_Other.Controls.Add(Me.Label59)
        Me.Panel_Other.Controls.Add(Me.TextBox_NO_BIKOU)
        Me.Panel_Other.Controls.Add(Me.Label60)
        Me.Panel_Other.Controls.Add(Me.ComboBox_NO_NAME2)
        Me.Panel_Other.Controls.Add(Me.ComboBox_NO_NAME1)
        Me.Panel_Other.Controls.Add(Me.TextBox_NO_GOUKEI)
        Me.Panel_Other.Controls.Add(Me.Label54)
        Me.Panel_Other.Controls.Add(Me.TextBox_NO_KOSU)
        Me.Panel_Other.Controls.Add(Me.Label55)
        Me.Panel_Other.Controls.Add(Me.TextBox_NO_TANKA)
        Me.Panel_Other.Controls.Add(Me.Label57)
        Me.Panel_Other.Controls.Add(Me.Label58)
        Me.Panel_Other.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Other.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Other.Name = "Panel_Other"
        Me.Panel_Other.Size = New System.Drawing.Size(970, 67)
        Me.Panel_Other.TabIndex = 1
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(691, 29)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(73, 12)
        Me.Label103.TabIndex = 251
        Me.Label103.Text = "買単価(下請)"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NO_GOUKEI_KAI
        '
        Me.TextBox_NO_GOUKEI_KAI.BackColor = System.Drawing.Color.White
        Me.TextBox_NO_GOUKEI_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_GOUKEI_KAI", True))
        Me.TextBox_NO_GOUKEI_KAI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NO_GOUKEI_KAI.Location = New System.Drawing.Point(778, 44)
        Me.TextBox_NO_GOUKEI_KAI.Name = "TextBox_NO_GOUKEI_KAI"
        Me.TextBox_NO_GOUKEI_KAI.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NO_GOUKEI_KAI.TabIndex = 14
        Me.TextBox_NO_GOUKEI_KAI.TabStop = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(776, 29)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(73, 12)
        Me.Label104.TabIndex = 249
        Me.Label104.Text = "買金額(下請)"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_NO_TANKA_KAI
        '
        Me.TextBox_NO_TANKA_KAI.BackColor = System.Drawing.Color.White
        Me.TextBox_NO_TANKA_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_TANKA_KAI", True))
        Me.TextBox_NO_TANKA_KAI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_NO_TANKA_KAI.Location = New System.Drawing.Point(692, 44)
        Me.TextBox_NO_TANKA_KAI.Name = "TextBox_NO_TANKA_KAI"
        Me.TextBox_NO_TANKA_KAI.Size = New System.Drawing.Size(80, 19)
        Me.TextBox_NO_TANKA_KAI.TabIndex = 13
        '
        'Button_NO_TANKA
        '
        Me.Button_NO_TANKA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_NO_TANKA.ForeColor = System.Drawing.Color.Blue
        Me.Button_NO_TANKA.Location = New System.Drawing.Point(435, 25)
        Me.Button_NO_TANKA.Name = "Button_NO_TANKA"
        Me.Button_NO_TANKA.Size = New System.Drawing.Size(40, 19)
        Me.Button_NO_TANKA.TabIndex = 9
        Me.Button_NO_TANKA.Text = "単価"
        Me.Button_NO_TANKA.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(309, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 240
        Me.Label27.Text = "状況"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Oth_End_State
        '
        Me.TextBox_Oth_End_State.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Oth_End_State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "END_STATE", True))
        Me.TextBox_Oth_End_State.Enabled = False
        Me.TextBox_Oth_End_State.Location = New System.Drawing.Point(344, 3)
        Me.TextBox_Oth_End_State.Name = "TextBox_Oth_End_State"
        Me.TextBox_Oth_End_State.ReadOnly = True
        Me.TextBox_Oth_End_State.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_Oth_End_State.TabIndex = 3
        Me.TextBox_Oth_End_State.TabStop = False
        '
        'Button_Oth_End
        '
        Me.Button_Oth_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Oth_End.Location = New System.Drawing.Point(243, 2)
        Me.Button_Oth_End.Name = "Button_Oth_End"
        Me.Button_Oth_End.Size = New System.Drawing.Size(54, 23)
        Me.Button_Oth_End.TabIndex = 2
        Me.Button_Oth_End.TabStop = False
        Me.Button_Oth_End.Text = "終了"
        Me.Button_Oth_End.UseVisualStyleBackColor = False
        '
        'CheckBox_OTH_SeikuV
        '
        Me.CheckBox_OTH_SeikuV.AutoSize = True
        Me.CheckBox_OTH_SeikuV.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_OTH_SeikuV.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_N_Other, "NO_SeikyuV_FLG", True))
        Me.CheckBox_OTH_SeikuV.Location = New System.Drawing.Point(521, 7)
        Me.CheckBox_OTH_SeikuV.Name = "CheckBox_OTH_SeikuV"
        Me.CheckBox_OTH_SeikuV.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox_OTH_SeikuV.TabIndex = 5
        Me.CheckBox_OTH_SeikuV.Text = "請求書に記載"
        Me.CheckBox_OTH_SeikuV.UseVisualStyleBackColor = True
        '
        'CheckBox_OT_End_Flg
        '
        Me.CheckBox_OT_End_Flg.AutoSize = True
        Me.CheckBox_OT_End_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_N_Other, "GENBA_END_FLG", True))
        Me.CheckBox_OT_End_Flg.Location = New System.Drawing.Point(455, 6)
        Me.CheckBox_OT_End_Flg.Name = "CheckBox_OT_End_Flg"
        Me.CheckBox_OT_End_Flg.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_OT_End_Flg.TabIndex = 4
        Me.CheckBox_OT_End_Flg.Text = "終了"
        Me.CheckBox_OT_End_Flg.UseVisualStyleBackColor = True
        '
        'TextBox_NO_SERIAL
        '
        Me.TextBox_NO_SERIAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_NO_SERIAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_Other, "NOTHER_SERIAL", True))
        Me.TextBox_NO_SERIAL.Enabled = False
        Me.TextBox_NO_SERIAL.Location = New System.Drawing.Point(41, 4)
        Me.TextBox_NO_SERIAL.Name = "TextBox_NO_SERIAL"
        Me.TextBox_NO_SERIAL.Size = New System.Drawing.Size(85, 19)
        Me.TextBox_NO_SERIAL.TabIndex = 1
        Me.TextBox_NO_SERIAL.TabStop = False
    End Sub

End Class
