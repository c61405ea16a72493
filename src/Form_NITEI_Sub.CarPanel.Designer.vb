Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Button_Car_End
        '
        Me.Button_Car_End.Size = New System.Drawing.Size(54, 23)
        Me.Button_Car_End.TabIndex = 3
        Me.Button_Car_End.Text = "終了"
        Me.Button_Car_End.UseVisualStyleBackColor = False
        '
        'GroupBox_Car_Yotei
        '
        Me.GroupBox_Car_Yotei.Controls.Add(Me.ComboBox_C_End_Time)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.ComboBox_C_Start_Time)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.ComboBox_C_Sagyo2)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.Label73)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.TextBox_C_Syohin)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.Label22)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.Label23)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.Label24)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.ComboBox_C_Sagyo)
        Me.GroupBox_Car_Yotei.Controls.Add(Me.Label25)
        Me.GroupBox_Car_Yotei.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox_Car_Yotei.Name = "GroupBox_Car_Yotei"
        Me.GroupBox_Car_Yotei.Size = New System.Drawing.Size(275, 100)
        Me.GroupBox_Car_Yotei.TabIndex = 1
        Me.GroupBox_Car_Yotei.TabStop = False
        Me.GroupBox_Car_Yotei.Text = "予定/実作業"
        '
        'ComboBox_C_End_Time
        '
        Me.ComboBox_C_End_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_C_End_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "N_TIME_END", True))
        Me.ComboBox_C_End_Time.FormattingEnabled = True
        Me.ComboBox_C_End_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_C_End_Time.Location = New System.Drawing.Point(155, 75)
        Me.ComboBox_C_End_Time.MaxLength = 5
        Me.ComboBox_C_End_Time.Name = "ComboBox_C_End_Time"
        Me.ComboBox_C_End_Time.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_C_End_Time.TabIndex = 5
        Me.ComboBox_C_End_Time.Text = "17:00"
        '
        'ComboBox_C_Start_Time
        '
        Me.ComboBox_C_Start_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_C_Start_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "N_TIME_START", True))
        Me.ComboBox_C_Start_Time.FormattingEnabled = True
        Me.ComboBox_C_Start_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_C_Start_Time.Location = New System.Drawing.Point(76, 75)
        Me.ComboBox_C_Start_Time.MaxLength = 5
        Me.ComboBox_C_Start_Time.Name = "ComboBox_C_Start_Time"
        Me.ComboBox_C_Start_Time.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_C_Start_Time.TabIndex = 4
        Me.ComboBox_C_Start_Time.Text = "08:00"
        '
        'ComboBox_C_Sagyo2
        '
        Me.ComboBox_C_Sagyo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "SAGYO_NAME2", True))
        Me.ComboBox_C_Sagyo2.FormattingEnabled = True
        Me.ComboBox_C_Sagyo2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_C_Sagyo2.Location = New System.Drawing.Point(76, 54)
        Me.ComboBox_C_Sagyo2.Name = "ComboBox_C_Sagyo2"
        Me.ComboBox_C_Sagyo2.Size = New System.Drawing.Size(193, 20)
        Me.ComboBox_C_Sagyo2.TabIndex = 3
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(3, 57)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(67, 12)
        Me.Label73.TabIndex = 220
        Me.Label73.Text = "作業2(詳細)"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_C_Syohin
        '
        Me.TextBox_C_Syohin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_C_Syohin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "CAR_TYPE", True))
        Me.TextBox_C_Syohin.Enabled = False
        Me.TextBox_C_Syohin.Location = New System.Drawing.Point(76, 11)
        Me.TextBox_C_Syohin.Name = "TextBox_C_Syohin"
        Me.TextBox_C_Syohin.Size = New System.Drawing.Size(193, 19)
        Me.TextBox_C_Syohin.TabIndex = 1
        Me.TextBox_C_Syohin.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(17, 79)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 203
        Me.Label22.Text = "予定時間"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(132, 79)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 202
        Me.Label23.Text = "～"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(41, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 199
        Me.Label24.Text = "車種"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_C_Sagyo
        '
        Me.ComboBox_C_Sagyo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "CAR_NAME", True))
        Me.ComboBox_C_Sagyo.FormattingEnabled = True
        Me.ComboBox_C_Sagyo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_C_Sagyo.Location = New System.Drawing.Point(76, 32)
        Me.ComboBox_C_Sagyo.Name = "ComboBox_C_Sagyo"
        Me.ComboBox_C_Sagyo.Size = New System.Drawing.Size(193, 20)
        Me.ComboBox_C_Sagyo.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(41, 35)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 12)
        Me.Label25.TabIndex = 197
        Me.Label25.Text = "作業"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_C_End
        '
        Me.GroupBox_C_End.Controls.Add(Me.Button_Car_Kei)
        Me.GroupBox_C_End.Controls.Add(Me.Label10)
        Me.GroupBox_C_End.Controls.Add(Me.ComboBox_C_Chikoku_Time)
        Me.GroupBox_C_End.Controls.Add(Me.ComboBox_C_Zangyo_Time)
        Me.GroupBox_C_End.Controls.Add(Me.ComboBox_C_Jitu_Time_KYUKEI)
        Me.GroupBox_C_End.Controls.Add(Me.Label36)
        Me.GroupBox_C_End.Controls.Add(Me.ComboBox_C_Jitu_Time_End)
        Me.GroupBox_C_End.Controls.Add(Me.ComboBox_C_Jitu_Time_Start)
        Me.GroupBox_C_End.Controls.Add(Me.CheckBox_C_SeikuV)
        Me.GroupBox_C_End.Controls.Add(Me.Label26)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_Add_NAME)
        Me.GroupBox_C_End.Controls.Add(Me.Label28)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_URI_Add)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_KAI_Add)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_MONEY_KAI_Cikoku)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_MONEY_KAI_Zan)
        Me.GroupBox_C_End.Controls.Add(Me.Label29)
        Me.GroupBox_C_End.Controls.Add(Me.Label30)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_URI)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_URI_Cikoku)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_URI_Zan)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_MONEY_URI_Cikoku)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_KAI)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_MONEY_URI_Zan)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_KAI_Cikoku)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_JITU_KAI_Zan)
        Me.GroupBox_C_End.Controls.Add(Me.Label31)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_MONEY_KAI)
        Me.GroupBox_C_End.Controls.Add(Me.Label32)
        Me.GroupBox_C_End.Controls.Add(Me.Label33)
        Me.GroupBox_C_End.Controls.Add(Me.Label34)
        Me.GroupBox_C_End.Controls.Add(Me.TextBox_C_MONEY_URI)
        Me.GroupBox_C_End.Location = New System.Drawing.Point(290, 3)
        Me.GroupBox_C_End.Name = "GroupBox_C_End"
        Me.GroupBox_C_End.Size = New System.Drawing.Size(459, 127)
        Me.GroupBox_C_End.TabIndex = 2
        Me.GroupBox_C_End.TabStop = False
        Me.GroupBox_C_End.Text = "実働"
        '
        'Button_Car_Kei
        '
        Me.Button_Car_Kei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Car_Kei.ForeColor = System.Drawing.Color.Blue
        Me.Button_Car_Kei.Location = New System.Drawing.Point(222, 104)
        Me.Button_Car_Kei.Name = "Button_Car_Kei"
        Me.Button_Car_Kei.Size = New System.Drawing.Size(45, 22)
        Me.Button_Car_Kei.TabIndex = 20
        Me.Button_Car_Kei.Text = "合計"
        Me.Button_Car_Kei.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 229
        Me.Label10.Text = "時間"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_C_Chikoku_Time
        '
        Me.ComboBox_C_Chikoku_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "CHIKOKU_TIME", True))
        Me.ComboBox_C_Chikoku_Time.FormattingEnabled = True
        Me.ComboBox_C_Chikoku_Time.Location = New System.Drawing.Point(36, 65)
        Me.ComboBox_C_Chikoku_Time.Name = "ComboBox_C_Chikoku_Time"
        Me.ComboBox_C_Chikoku_Time.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_C_Chikoku_Time.TabIndex = 11
        '
        'ComboBox_C_Zangyo_Time
        '
        Me.ComboBox_C_Zangyo_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "ZANGYO_TIME", True))
        Me.ComboBox_C_Zangyo_Time.FormattingEnabled = True
        Me.ComboBox_C_Zangyo_Time.Location = New System.Drawing.Point(36, 45)
        Me.ComboBox_C_Zangyo_Time.Name = "ComboBox_C_Zangyo_Time"
        Me.ComboBox_C_Zangyo_Time.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_C_Zangyo_Time.TabIndex = 6
        '
        'ComboBox_C_Jitu_Time_KYUKEI
        '
        Me.ComboBox_C_Jitu_Time_KYUKEI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "JITU_TIME_KYUKEI", True))
        Me.ComboBox_C_Jitu_Time_KYUKEI.FormattingEnabled = True
        Me.ComboBox_C_Jitu_Time_KYUKEI.Location = New System.Drawing.Point(161, 24)
        Me.ComboBox_C_Jitu_Time_KYUKEI.Name = "ComboBox_C_Jitu_Time_KYUKEI"
        Me.ComboBox_C_Jitu_Time_KYUKEI.Size = New System.Drawing.Size(45, 20)
        Me.ComboBox_C_Jitu_Time_KYUKEI.TabIndex = 3
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(87, 28)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(17, 12)
        Me.Label36.TabIndex = 225
        Me.Label36.Text = "～"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_C_Jitu_Time_End
        '
        Me.ComboBox_C_Jitu_Time_End.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_C_Jitu_Time_End.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "JITU_TIME_END", True))
        Me.ComboBox_C_Jitu_Time_End.FormattingEnabled = True
        Me.ComboBox_C_Jitu_Time_End.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_C_Jitu_Time_End.Location = New System.Drawing.Point(105, 24)
        Me.ComboBox_C_Jitu_Time_End.MaxLength = 5
        Me.ComboBox_C_Jitu_Time_End.Name = "ComboBox_C_Jitu_Time_End"
        Me.ComboBox_C_Jitu_Time_End.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_C_Jitu_Time_End.TabIndex = 2
        Me.ComboBox_C_Jitu_Time_End.Text = "17:00"
        '
        'ComboBox_C_Jitu_Time_Start
        '
        Me.ComboBox_C_Jitu_Time_Start.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_C_Jitu_Time_Start.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "JITU_TIME_START", True))
        Me.ComboBox_C_Jitu_Time_Start.FormattingEnabled = True
        Me.ComboBox_C_Jitu_Time_Start.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_C_Jitu_Time_Start.Location = New System.Drawing.Point(36, 24)
        Me.ComboBox_C_Jitu_Time_Start.MaxLength = 5
        Me.ComboBox_C_Jitu_Time_Start.Name = "ComboBox_C_Jitu_Time_Start"
        Me.ComboBox_C_Jitu_Time_Start.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_C_Jitu_Time_Start.TabIndex = 1
        Me.ComboBox_C_Jitu_Time_Start.Text = "08:00"
        '
        'CheckBox_C_SeikuV
        '
        Me.CheckBox_C_SeikuV.AutoSize = True
        Me.CheckBox_C_SeikuV.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_C_SeikuV.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_C_YOTEI, "C_SeikyuV_FLG", True))
        Me.CheckBox_C_SeikuV.Location = New System.Drawing.Point(5, 105)
        Me.CheckBox_C_SeikuV.Name = "CheckBox_C_SeikuV"
        Me.CheckBox_C_SeikuV.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox_C_SeikuV.TabIndex = 19
        Me.CheckBox_C_SeikuV.Text = "請求書に記載"
        Me.CheckBox_C_SeikuV.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(167, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 219
        Me.Label26.Text = "休憩"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_C_JITU_Add_NAME
        '
        Me.TextBox_C_JITU_Add_NAME.BackColor = System.Drawing.Color.White
        Me.TextBox_C_JITU_Add_NAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU__Add_NAME", True))
        Me.TextBox_C_JITU_Add_NAME.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_C_JITU_Add_NAME.Location = New System.Drawing.Point(36, 85)
        Me.TextBox_C_JITU_Add_NAME.Name = "TextBox_C_JITU_Add_NAME"
        Me.TextBox_C_JITU_Add_NAME.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_C_JITU_Add_NAME.TabIndex = 16
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(5, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 12)
        Me.Label28.TabIndex = 216
        Me.Label28.Text = "追加"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_C_JITU_URI_Add
        '
        Me.TextBox_C_JITU_URI_Add.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_JITU_URI_Add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU_URI_Add", True))
        Me.TextBox_C_JITU_URI_Add.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_JITU_URI_Add.Location = New System.Drawing.Point(268, 85)
        Me.TextBox_C_JITU_URI_Add.Name = "TextBox_C_JITU_URI_Add"
        Me.TextBox_C_JITU_URI_Add.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_JITU_URI_Add.TabIndex = 17
        '
        'TextBox_C_JITU_KAI_Add
        '
        Me.TextBox_C_JITU_KAI_Add.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_JITU_KAI_Add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU_KAI_Add", True))
        Me.TextBox_C_JITU_KAI_Add.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_JITU_KAI_Add.Location = New System.Drawing.Point(393, 85)
        Me.TextBox_C_JITU_KAI_Add.Name = "TextBox_C_JITU_KAI_Add"
        Me.TextBox_C_JITU_KAI_Add.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_JITU_KAI_Add.TabIndex = 18
        '
        'TextBox_C_MONEY_KAI_Cikoku
        '
        Me.TextBox_C_MONEY_KAI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_MONEY_KAI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_MONEY_KAI_Cikoku", True))
        Me.TextBox_C_MONEY_KAI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_MONEY_KAI_Cikoku.Location = New System.Drawing.Point(333, 65)
        Me.TextBox_C_MONEY_KAI_Cikoku.Name = "TextBox_C_MONEY_KAI_Cikoku"
        Me.TextBox_C_MONEY_KAI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_MONEY_KAI_Cikoku.TabIndex = 14
        '
        'TextBox_C_MONEY_KAI_Zan
        '
        Me.TextBox_C_MONEY_KAI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_MONEY_KAI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_MONEY_KAI_Zan", True))
        Me.TextBox_C_MONEY_KAI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_MONEY_KAI_Zan.Location = New System.Drawing.Point(333, 45)
        Me.TextBox_C_MONEY_KAI_Zan.Name = "TextBox_C_MONEY_KAI_Zan"
        Me.TextBox_C_MONEY_KAI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_MONEY_KAI_Zan.TabIndex = 9
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(400, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 12)
        Me.Label29.TabIndex = 211
        Me.Label29.Text = "買金額"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(275, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 12)
        Me.Label30.TabIndex = 210
        Me.Label30.Text = "売金額"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_C_JITU_URI
        '
        Me.TextBox_C_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_C_JITU_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU_URI", True))
        Me.TextBox_C_JITU_URI.Enabled = False
        Me.TextBox_C_JITU_URI.Location = New System.Drawing.Point(268, 105)
        Me.TextBox_C_JITU_URI.Name = "TextBox_C_JITU_URI"
        Me.TextBox_C_JITU_URI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_JITU_URI.TabIndex = 21
        Me.TextBox_C_JITU_URI.TabStop = False
        '
        'TextBox_C_JITU_URI_Cikoku
        '
        Me.TextBox_C_JITU_URI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_JITU_URI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU_URI_Cikoku", True))
        Me.TextBox_C_JITU_URI_Cikoku.Enabled = False
        Me.TextBox_C_JITU_URI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_JITU_URI_Cikoku.Location = New System.Drawing.Point(268, 65)
        Me.TextBox_C_JITU_URI_Cikoku.Name = "TextBox_C_JITU_URI_Cikoku"
        Me.TextBox_C_JITU_URI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_JITU_URI_Cikoku.TabIndex = 13
        '
        'TextBox_C_JITU_URI_Zan
        '
        Me.TextBox_C_JITU_URI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_JITU_URI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU_URI_Zan", True))
        Me.TextBox_C_JITU_URI_Zan.Enabled = False
        Me.TextBox_C_JITU_URI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_JITU_URI_Zan.Location = New System.Drawing.Point(268, 45)
        Me.TextBox_C_JITU_URI_Zan.Name = "TextBox_C_JITU_URI_Zan"
        Me.TextBox_C_JITU_URI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_JITU_URI_Zan.TabIndex = 8
        '
        'TextBox_C_MONEY_URI_Cikoku
        '
        Me.TextBox_C_MONEY_URI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_MONEY_URI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_MONEY_URI_Cikoku", True))
        Me.TextBox_C_MONEY_URI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_MONEY_URI_Cikoku.Location = New System.Drawing.Point(208, 65)
        Me.TextBox_C_MONEY_URI_Cikoku.Name = "TextBox_C_MONEY_URI_Cikoku"
        Me.TextBox_C_MONEY_URI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_MONEY_URI_Cikoku.TabIndex = 12
        '
        'TextBox_C_JITU_KAI
        '
        Me.TextBox_C_JITU_KAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_C_JITU_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU_KAI", True))
        Me.TextBox_C_JITU_KAI.Enabled = False
        Me.TextBox_C_JITU_KAI.Location = New System.Drawing.Point(393, 105)
        Me.TextBox_C_JITU_KAI.Name = "TextBox_C_JITU_KAI"
        Me.TextBox_C_JITU_KAI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_JITU_KAI.TabIndex = 22
        Me.TextBox_C_JITU_KAI.TabStop = False
        '
        'TextBox_C_MONEY_URI_Zan
        '
        Me.TextBox_C_MONEY_URI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_MONEY_URI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_MONEY_URI_Zan", True))
        Me.TextBox_C_MONEY_URI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_MONEY_URI_Zan.Location = New System.Drawing.Point(208, 45)
        Me.TextBox_C_MONEY_URI_Zan.Name = "TextBox_C_MONEY_URI_Zan"
        Me.TextBox_C_MONEY_URI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_MONEY_URI_Zan.TabIndex = 7
        '
        'TextBox_C_JITU_KAI_Cikoku
        '
        Me.TextBox_C_JITU_KAI_Cikoku.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_JITU_KAI_Cikoku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU_KAI_Cikoku", True))
        Me.TextBox_C_JITU_KAI_Cikoku.Enabled = False
        Me.TextBox_C_JITU_KAI_Cikoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_JITU_KAI_Cikoku.Location = New System.Drawing.Point(393, 65)
        Me.TextBox_C_JITU_KAI_Cikoku.Name = "TextBox_C_JITU_KAI_Cikoku"
        Me.TextBox_C_JITU_KAI_Cikoku.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_JITU_KAI_Cikoku.TabIndex = 15
        '
        'TextBox_C_JITU_KAI_Zan
        '
        Me.TextBox_C_JITU_KAI_Zan.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_JITU_KAI_Zan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_JITU_KAI_Zan", True))
        Me.TextBox_C_JITU_KAI_Zan.Enabled = False
        Me.TextBox_C_JITU_KAI_Zan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_JITU_KAI_Zan.Location = New System.Drawing.Point(393, 45)
        Me.TextBox_C_JITU_KAI_Zan.Name = "TextBox_C_JITU_KAI_Zan"
        Me.TextBox_C_JITU_KAI_Zan.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_JITU_KAI_Zan.TabIndex = 10
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(340, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 12)
        Me.Label31.TabIndex = 202
        Me.Label31.Text = "買単価"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_C_MONEY_KAI
        '
        Me.TextBox_C_MONEY_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_MONEY_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_MONEY_KAI", True))
        Me.TextBox_C_MONEY_KAI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_MONEY_KAI.Location = New System.Drawing.Point(393, 25)
        Me.TextBox_C_MONEY_KAI.Name = "TextBox_C_MONEY_KAI"
        Me.TextBox_C_MONEY_KAI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_MONEY_KAI.TabIndex = 5
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(5, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 196
        Me.Label32.Text = "遅刻"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 12)
        Me.Label33.TabIndex = 195
        Me.Label33.Text = "残業"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(215, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 12)
        Me.Label34.TabIndex = 200
        Me.Label34.Text = "売単価"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_C_MONEY_URI
        '
        Me.TextBox_C_MONEY_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_MONEY_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "C_MONEY_URI", True))
        Me.TextBox_C_MONEY_URI.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C_MONEY_URI.Location = New System.Drawing.Point(268, 25)
        Me.TextBox_C_MONEY_URI.Name = "TextBox_C_MONEY_URI"
        Me.TextBox_C_MONEY_URI.Size = New System.Drawing.Size(59, 19)
        Me.TextBox_C_MONEY_URI.TabIndex = 4
        Me.TextBox_C_MONEY_URI.Text = "123456"
        '
        'TextBox_Car_End_State
        '
        Me.TextBox_Car_End_State.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Car_End_State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "END_STATE", True))
        Me.TextBox_Car_End_State.Location = New System.Drawing.Point(790, 62)
        Me.TextBox_Car_End_State.Name = "TextBox_Car_End_State"
        Me.TextBox_Car_End_State.ReadOnly = True
        Me.TextBox_Car_End_State.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Car_End_State.TabIndex = 7
        Me.TextBox_Car_End_State.TabStop = False
        '
        'CheckBox_C_End_Flg
        '
        Me.CheckBox_C_End_Flg.AutoSize = True
        Me.CheckBox_C_End_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_C_YOTEI, "CAR_END_FLG", True))
        Me.CheckBox_C_End_Flg.Enabled = False
        Me.CheckBox_C_End_Flg.Location = New System.Drawing.Point(762, 87)
        Me.CheckBox_C_End_Flg.Name = "CheckBox_C_End_Flg"
        Me.CheckBox_C_End_Flg.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_C_End_Flg.TabIndex = 8
        Me.CheckBox_C_End_Flg.Text = "終了"
        Me.CheckBox_C_End_Flg.UseVisualStyleBackColor = True
        '
        '社員
        '
        Me.社員.Controls.Add(Me.GroupBox_Sya_Deb)
        Me.社員.Controls.Add(Me.DataGridView_Sya)
        Me.社員.Controls.Add(Me.Panel4)
        Me.社員.Controls.Add(Me.Panel_Syain)
        Me.社員.Location = New System.Drawing.Point(4, 21)
        Me.社員.Name = "社員"
        Me.社員.Size = New System.Drawing.Size(970, 269)
        Me.社員.TabIndex = 1
        Me.社員.Text = "社員"
        Me.社員.UseVisualStyleBackColor = True
        '
        'GroupBox_Sya_Deb
        '
        Me.GroupBox_Sya_Deb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Sya_Deb.Controls.Add(Me.TextBox_S_Day_Class)
        Me.GroupBox_Sya_Deb.Controls.Add(Me.TextBox_S_NITEI_CODE)
        Me.GroupBox_Sya_Deb.Controls.Add(Me.TextBox_SYain_Code)
        Me.GroupBox_Sya_Deb.Controls.Add(Me.TextBox_S_Set_Day)
        Me.GroupBox_Sya_Deb.Controls.Add(Me.TextBox_S_Torihiki_Code)
        Me.GroupBox_Sya_Deb.Controls.Add(Me.TextBox_S_Genba_Code)
        Me.GroupBox_Sya_Deb.Location = New System.Drawing.Point(742, 166)
        Me.GroupBox_Sya_Deb.Name = "GroupBox_Sya_Deb"
        Me.GroupBox_Sya_Deb.Size = New System.Drawing.Size(225, 66)
        Me.GroupBox_Sya_Deb.TabIndex = 214
        Me.GroupBox_Sya_Deb.TabStop = False
        Me.GroupBox_Sya_Deb.Text = "社員"
        '
        'TextBox_S_Day_Class
        '
        Me.TextBox_S_Day_Class.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_S_Day_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SY_DAY_CLASS", True))
        Me.TextBox_S_Day_Class.Enabled = False
        Me.TextBox_S_Day_Class.Location = New System.Drawing.Point(78, 40)
        Me.TextBox_S_Day_Class.Name = "TextBox_S_Day_Class"
        Me.TextBox_S_Day_Class.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_S_Day_Class.TabIndex = 206
        Me.TextBox_S_Day_Class.TabStop = False
        '
        'BindingSource_S_YOTEI
        '
        Me.BindingSource_S_YOTEI.DataMember = "J_SYAIN_YOTEI"
        Me.BindingSource_S_YOTEI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_S_YOTEI.Filter = ""
        Me.BindingSource_S_YOTEI.Sort = "SET_DAY ASC, SY_DAY_CLASS ASC"
        '
        'TextBox_S_NITEI_CODE
        '
        Me.TextBox_S_NITEI_CODE.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_S_NITEI_CODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "NITEI_CODE", True))
        Me.TextBox_S_NITEI_CODE.Enabled = False
        Me.TextBox_S_NITEI_CODE.Location = New System.Drawing.Point(6, 18)
        Me.TextBox_S_NITEI_CODE.Name = "TextBox_S_NITEI_CODE"
        Me.TextBox_S_NITEI_CODE.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_S_NITEI_CODE.TabIndex = 204
        Me.TextBox_S_NITEI_CODE.TabStop = False
        '
        'TextBox_SYain_Code
        '
        Me.TextBox_SYain_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SYain_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SYAIN_CODE", True))
        Me.TextBox_SYain_Code.Enabled = False
        Me.TextBox_SYain_Code.Location = New System.Drawing.Point(150, 40)
        Me.TextBox_SYain_Code.Name = "TextBox_SYain_Code"
        Me.TextBox_SYain_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_SYain_Code.TabIndex = 194
        Me.TextBox_SYain_Code.TabStop = False
        '
        'TextBox_S_Set_Day
        '
        Me.TextBox_S_Set_Day.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_S_Set_Day.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "SET_DAY", True))
        Me.TextBox_S_Set_Day.Enabled = False
        Me.TextBox_S_Set_Day.Location = New System.Drawing.Point(6, 40)
        Me.TextBox_S_Set_Day.Name = "TextBox_S_Set_Day"
        Me.TextBox_S_Set_Day.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_S_Set_Day.TabIndex = 205
        Me.TextBox_S_Set_Day.TabStop = False
        '
        'TextBox_S_Torihiki_Code
        '
        Me.TextBox_S_Torihiki_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_S_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "N_TORIHIKI_CODE", True))
        Me.TextBox_S_Torihiki_Code.Enabled = False
        Me.TextBox_S_Torihiki_Code.Location = New System.Drawing.Point(78, 18)
        Me.TextBox_S_Torihiki_Code.Name = "TextBox_S_Torihiki_Code"
        Me.TextBox_S_Torihiki_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_S_Torihiki_Code.TabIndex = 202
        Me.TextBox_S_Torihiki_Code.TabStop = False
        '
        'TextBox_S_Genba_Code
        '
        Me.TextBox_S_Genba_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_S_Genba_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_S_YOTEI, "N_GENBA_CODE", True))
        Me.TextBox_S_Genba_Code.Enabled = False
        Me.TextBox_S_Genba_Code.Location = New System.Drawing.Point(150, 18)
        Me.TextBox_S_Genba_Code.Name = "TextBox_S_Genba_Code"
        Me.TextBox_S_Genba_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_S_Genba_Code.TabIndex = 203
        Me.TextBox_S_Genba_Code.TabStop = False
        '
        'DataGridView_Sya
        '
        Me.DataGridView_Sya.AllowUserToAddRows = False
        Me.DataGridView_Sya.AllowUserToDeleteRows = False
        Me.DataGridView_Sya.AllowUserToOrderColumns = True
        Me.DataGridView_Sya.AutoGenerateColumns = False
        Me.DataGridView_Sya.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Sya.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Sya.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YS_ID, Me.SYAIN_NAME, Me.SYAIN_FURI, Me.YS_SYAIN_CODE, Me.YS_SET_DAY, Me.YS_DAY_CLASS, Me.YS_YOTEI_FLG1, Me.NITEI_CODE, Me.N_TORIHIKI_CODE, Me.N_GENBA_CODE, Me.N_TIME_START, Me.N_TIME_END, Me.SY_JITU_TIME_START, Me.SY_JITU_TIME_END, Me.JITU_TIME_KYUKEI, Me.SA_CHIKOKU_TIME, Me.SA_ZANGYO_TIME, Me.SYAIN_END_FLG, Me.DataGridViewTextBoxColumn7, Me.SYAIN_SHIME_FLG, Me.SA_MEISAI_FLG, Me.SYOTEICODEDataGridViewTextBoxColumn, Me.SYYOUBIDataGridViewTextBoxColumn, Me.SY_OYA, Me.SA_SYOHIN_NAME, Me.SA_SAGYO_NAME, Me.SA_SAGYO_NAME2, Me.SA_JITU_KAI, Me.SA_MONEY_KAI, Me.SA_MONEY_KAI_Zan, Me.SA_JITU_KAI_Zan, Me.SA_MONEY_KAI_Cikoku, Me.SA_JITU_KAI_Cikoku, Me.SA_JITU_URI, Me.SA_MONEY_URI, Me.SA_MONEY_URI_Zan, Me.SA_MONEY_URI_Cikoku, Me.YS_HISTORY_FLG, Me.YS_DIVISION_FLG, Me.SA_JITU__Add_NAME, Me.SA_JITU_KAI_Add})
        Me.DataGridView_Sya.ContextMenuStrip = Me.ContextMenuStrip3
        Me.DataGridView_Sya.DataSource = Me.BindingSource_S_YOTEI
        Me.DataGridView_Sya.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Sya.Location = New System.Drawing.Point(0, 138)
        Me.DataGridView_Sya.MultiSelect = False
        Me.DataGridView_Sya.Name = "DataGridView_Sya"
        Me.DataGridView_Sya.ReadOnly = True
        Me.DataGridView_Sya.RowHeadersWidth = 15
        Me.DataGridView_Sya.RowTemplate.Height = 21
        Me.DataGridView_Sya.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Sya.Size = New System.Drawing.Size(970, 101)
        Me.DataGridView_Sya.TabIndex = 2
        '
        'YS_ID
        '
        Me.YS_ID.DataPropertyName = "ID"
        Me.YS_ID.HeaderText = "ID"
        Me.YS_ID.Name = "YS_ID"
        Me.YS_ID.ReadOnly = True
        Me.YS_ID.Visible = False
        Me.YS_ID.Width = 22
        '
        'SYAIN_NAME
        '
        Me.SYAIN_NAME.DataPropertyName = "SYAIN_NAME"
        Me.SYAIN_NAME.HeaderText = "名前"
        Me.SYAIN_NAME.Name = "SYAIN_NAME"
        Me.SYAIN_NAME.ReadOnly = True
        Me.SYAIN_NAME.Width = 54
        '
        'SYAIN_FURI
        '
        Me.SYAIN_FURI.DataPropertyName = "SYAIN_FURI"
        Me.SYAIN_FURI.HeaderText = "フリガナ"
        Me.SYAIN_FURI.Name = "SYAIN_FURI"
        Me.SYAIN_FURI.ReadOnly = True
        Me.SYAIN_FURI.Width = 65
        '
        'YS_SYAIN_CODE
        '
        Me.YS_SYAIN_CODE.DataPropertyName = "SYAIN_CODE"
        Me.YS_SYAIN_CODE.HeaderText = "SYAIN_CODE"
        Me.YS_SYAIN_CODE.Name = "YS_SYAIN_CODE"
        Me.YS_SYAIN_CODE.ReadOnly = True
        Me.YS_SYAIN_CODE.Width = 98
        '
        'YS_SET_DAY
        '
        Me.YS_SET_DAY.DataPropertyName = "SET_DAY"
        Me.YS_SET_DAY.HeaderText = "日付"
        Me.YS_SET_DAY.Name = "YS_SET_DAY"
        Me.YS_SET_DAY.ReadOnly = True
        Me.YS_SET_DAY.Width = 54
        '
        'YS_DAY_CLASS
        '
        Me.YS_DAY_CLASS.DataPropertyName = "SY_DAY_CLASS"
        Me.YS_DAY_CLASS.HeaderText = "区分"
        Me.YS_DAY_CLASS.Name = "YS_DAY_CLASS"
        Me.YS_DAY_CLASS.ReadOnly = True
        Me.YS_DAY_CLASS.Width = 54
        '
        'YS_YOTEI_FLG1
        '
        Me.YS_YOTEI_FLG1.DataPropertyName = "SY_YOTEI_FLG1"
        Me.YS_YOTEI_FLG1.HeaderText = "可否"
        Me.YS_YOTEI_FLG1.Name = "YS_YOTEI_FLG1"
        Me.YS_YOTEI_FLG1.ReadOnly = True
        Me.YS_YOTEI_FLG1.Width = 35
        '
        'NITEI_CODE
        '
        Me.NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NITEI_CODE.HeaderText = "日程コード"
        Me.NITEI_CODE.Name = "NITEI_CODE"
        Me.NITEI_CODE.ReadOnly = True
        Me.NITEI_CODE.Width = 81
        '
        'N_TORIHIKI_CODE
        '
        Me.N_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.N_TORIHIKI_CODE.HeaderText = "取引先コード"
        Me.N_TORIHIKI_CODE.Name = "N_TORIHIKI_CODE"
        Me.N_TORIHIKI_CODE.ReadOnly = True
        Me.N_TORIHIKI_CODE.Width = 93
        '
        'N_GENBA_CODE
        '
        Me.N_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.N_GENBA_CODE.HeaderText = "現場コード"
        Me.N_GENBA_CODE.Name = "N_GENBA_CODE"
        Me.N_GENBA_CODE.ReadOnly = True
        Me.N_GENBA_CODE.Width = 81
        '
        'N_TIME_START
        '
        Me.N_TIME_START.DataPropertyName = "N_TIME_START"
        Me.N_TIME_START.HeaderText = "開始予定"
        Me.N_TIME_START.Name = "N_TIME_START"
        Me.N_TIME_START.ReadOnly = True
        Me.N_TIME_START.Width = 78
        '
        'N_TIME_END
        '
        Me.N_TIME_END.DataPropertyName = "N_TIME_END"
        Me.N_TIME_END.HeaderText = "終了予定"
        Me.N_TIME_END.Name = "N_TIME_END"
        Me.N_TIME_END.ReadOnly = True
        Me.N_TIME_END.Width = 78
        '
        'SY_JITU_TIME_START
        '
        Me.SY_JITU_TIME_START.DataPropertyName = "JITU_TIME_START"
        Me.SY_JITU_TIME_START.HeaderText = "開始時間"
        Me.SY_JITU_TIME_START.Name = "SY_JITU_TIME_START"
        Me.SY_JITU_TIME_START.ReadOnly = True
        Me.SY_JITU_TIME_START.Width = 78
        '
        'SY_JITU_TIME_END
        '
        Me.SY_JITU_TIME_END.DataPropertyName = "JITU_TIME_END"
        Me.SY_JITU_TIME_END.HeaderText = "終了時間"
        Me.SY_JITU_TIME_END.Name = "SY_JITU_TIME_END"
        Me.SY_JITU_TIME_END.ReadOnly = True
        Me.SY_JITU_TIME_END.Width = 78
        '
        'JITU_TIME_KYUKEI
        '
        Me.JITU_TIME_KYUKEI.DataPropertyName = "JITU_TIME_KYUKEI"
        Me.JITU_TIME_KYUKEI.HeaderText = "休憩時間"
        Me.JITU_TIME_KYUKEI.Name = "JITU_TIME_KYUKEI"
        Me.JITU_TIME_KYUKEI.ReadOnly = True
        Me.JITU_TIME_KYUKEI.Width = 78
        '
        'SA_CHIKOKU_TIME
        '
        Me.SA_CHIKOKU_TIME.DataPropertyName = "CHIKOKU_TIME"
        Me.SA_CHIKOKU_TIME.HeaderText = "遅刻"
        Me.SA_CHIKOKU_TIME.Name = "SA_CHIKOKU_TIME"
        Me.SA_CHIKOKU_TIME.ReadOnly = True
        Me.SA_CHIKOKU_TIME.Width = 54
        '
        'SA_ZANGYO_TIME
        '
        Me.SA_ZANGYO_TIME.DataPropertyName = "ZANGYO_TIME"
        Me.SA_ZANGYO_TIME.HeaderText = "残業"
        Me.SA_ZANGYO_TIME.Name = "SA_ZANGYO_TIME"
        Me.SA_ZANGYO_TIME.ReadOnly = True
        Me.SA_ZANGYO_TIME.Width = 54
        '
        'SYAIN_END_FLG
        '
        Me.SYAIN_END_FLG.DataPropertyName = "SYAIN_END_FLG"
        Me.SYAIN_END_FLG.HeaderText = "現場終了"
        Me.SYAIN_END_FLG.Name = "SYAIN_END_FLG"
        Me.SYAIN_END_FLG.ReadOnly = True
        Me.SYAIN_END_FLG.Width = 59
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "END_STATE"
        Me.DataGridViewTextBoxColumn7.HeaderText = "終了状況"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 78
        '
        'SYAIN_SHIME_FLG
        '
        Me.SYAIN_SHIME_FLG.DataPropertyName = "SYAIN_SHIME_FLG"
        Me.SYAIN_SHIME_FLG.HeaderText = "請求〆"
        Me.SYAIN_SHIME_FLG.Name = "SYAIN_SHIME_FLG"
        Me.SYAIN_SHIME_FLG.ReadOnly = True
        Me.SYAIN_SHIME_FLG.Width = 47
        '
        'SA_MEISAI_FLG
        '
        Me.SA_MEISAI_FLG.DataPropertyName = "SA_MEISAI_FLG"
        Me.SA_MEISAI_FLG.HeaderText = "給与〆"
        Me.SA_MEISAI_FLG.Name = "SA_MEISAI_FLG"
        Me.SA_MEISAI_FLG.ReadOnly = True
        Me.SA_MEISAI_FLG.Width = 47
        '
        'SYOTEICODEDataGridViewTextBoxColumn
        '
        Me.SYOTEICODEDataGridViewTextBoxColumn.DataPropertyName = "S_YOTEI_CODE"
        Me.SYOTEICODEDataGridViewTextBoxColumn.HeaderText = "S_YOTEI_CODE"
        Me.SYOTEICODEDataGridViewTextBoxColumn.Name = "SYOTEICODEDataGridViewTextBoxColumn"
        Me.SYOTEICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYOTEICODEDataGridViewTextBoxColumn.Visible = False
        Me.SYOTEICODEDataGridViewTextBoxColumn.Width = 108
        '
        'SYYOUBIDataGridViewTextBoxColumn
        '
        Me.SYYOUBIDataGridViewTextBoxColumn.DataPropertyName = "SY_YOUBI"
        Me.SYYOUBIDataGridViewTextBoxColumn.HeaderText = "SY_YOUBI"
        Me.SYYOUBIDataGridViewTextBoxColumn.Name = "SYYOUBIDataGridViewTextBoxColumn"
        Me.SYYOUBIDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYYOUBIDataGridViewTextBoxColumn.Visible = False
        Me.SYYOUBIDataGridViewTextBoxColumn.Width = 82
        '
        'SY_OYA
        '
        Me.SY_OYA.DataPropertyName = "OYA"
        Me.SY_OYA.HeaderText = "OYA"
        Me.SY_OYA.Name = "SY_OYA"
        Me.SY_OYA.ReadOnly = True
        Me.SY_OYA.Visible = False
        Me.SY_OYA.Width = 53
        '
        'SA_SYOHIN_NAME
        '
        Me.SA_SYOHIN_NAME.DataPropertyName = "SA_SYOHIN_NAME"
        Me.SA_SYOHIN_NAME.HeaderText = "商品"
        Me.SA_SYOHIN_NAME.Name = "SA_SYOHIN_NAME"
        Me.SA_SYOHIN_NAME.ReadOnly = True
        Me.SA_SYOHIN_NAME.Width = 54
        '
        'SA_SAGYO_NAME
        '
        Me.SA_SAGYO_NAME.DataPropertyName = "SA_SAGYO_NAME"
        Me.SA_SAGYO_NAME.HeaderText = "作業"
        Me.SA_SAGYO_NAME.Name = "SA_SAGYO_NAME"
        Me.SA_SAGYO_NAME.ReadOnly = True
        Me.SA_SAGYO_NAME.Width = 54
        '
        'SA_SAGYO_NAME2
        '
        Me.SA_SAGYO_NAME2.DataPropertyName = "SA_SAGYO_NAME2"
        Me.SA_SAGYO_NAME2.HeaderText = "作業2"
        Me.SA_SAGYO_NAME2.Name = "SA_SAGYO_NAME2"
        Me.SA_SAGYO_NAME2.ReadOnly = True
        Me.SA_SAGYO_NAME2.Width = 60
        '
        'SA_JITU_KAI
        '
        Me.SA_JITU_KAI.DataPropertyName = "SA_JITU_KAI"
        Me.SA_JITU_KAI.HeaderText = "買合計"
        Me.SA_JITU_KAI.Name = "SA_JITU_KAI"
        Me.SA_JITU_KAI.ReadOnly = True
        Me.SA_JITU_KAI.Width = 66
        '
        'SA_MONEY_KAI
        '
        Me.SA_MONEY_KAI.DataPropertyName = "SA_MONEY_KAI"
        Me.SA_MONEY_KAI.HeaderText = "買単価"
        Me.SA_MONEY_KAI.Name = "SA_MONEY_KAI"
        Me.SA_MONEY_KAI.ReadOnly = True
        Me.SA_MONEY_KAI.Width = 66
        '
        'SA_MONEY_KAI_Zan
        '
        Me.SA_MONEY_KAI_Zan.DataPropertyName = "SA_MONEY_KAI_Zan"
        Me.SA_MONEY_KAI_Zan.HeaderText = "買残業単価"
        Me.SA_MONEY_KAI_Zan.Name = "SA_MONEY_KAI_Zan"
        Me.SA_MONEY_KAI_Zan.ReadOnly = True
        Me.SA_MONEY_KAI_Zan.Width = 90
        '
        'SA_JITU_KAI_Zan
        '
        Me.SA_JITU_KAI_Zan.DataPropertyName = "SA_JITU_KAI_Zan"
        Me.SA_JITU_KAI_Zan.HeaderText = "買残業金額"
        Me.SA_JITU_KAI_Zan.Name = "SA_JITU_KAI_Zan"
        Me.SA_JITU_KAI_Zan.ReadOnly = True
        Me.SA_JITU_KAI_Zan.Width = 90
        '
        'SA_MONEY_KAI_Cikoku
        '
        Me.SA_MONEY_KAI_Cikoku.DataPropertyName = "SA_MONEY_KAI_Cikoku"
        Me.SA_MONEY_KAI_Cikoku.HeaderText = "買遅刻単価"
        Me.SA_MONEY_KAI_Cikoku.Name = "SA_MONEY_KAI_Cikoku"
        Me.SA_MONEY_KAI_Cikoku.ReadOnly = True
        Me.SA_MONEY_KAI_Cikoku.Width = 90
        '
        'SA_JITU_KAI_Cikoku
        '
        Me.SA_JITU_KAI_Cikoku.DataPropertyName = "SA_JITU_KAI_Cikoku"
        Me.SA_JITU_KAI_Cikoku.HeaderText = "買遅刻金額"
        Me.SA_JITU_KAI_Cikoku.Name = "SA_JITU_KAI_Cikoku"
        Me.SA_JITU_KAI_Cikoku.ReadOnly = True
        Me.SA_JITU_KAI_Cikoku.Width = 90
        '
        'SA_JITU_URI
        '
        Me.SA_JITU_URI.DataPropertyName = "SA_JITU_URI"
        Me.SA_JITU_URI.HeaderText = "売合計"
        Me.SA_JITU_URI.Name = "SA_JITU_URI"
        Me.SA_JITU_URI.ReadOnly = True
        Me.SA_JITU_URI.Width = 66
        '
        'SA_MONEY_URI
        '
        Me.SA_MONEY_URI.DataPropertyName = "SA_MONEY_URI"
        Me.SA_MONEY_URI.HeaderText = "売単価"
        Me.SA_MONEY_URI.Name = "SA_MONEY_URI"
        Me.SA_MONEY_URI.ReadOnly = True
        Me.SA_MONEY_URI.Width = 66
        '
        'SA_MONEY_URI_Zan
        '
        Me.SA_MONEY_URI_Zan.DataPropertyName = "SA_MONEY_URI_Zan"
        Me.SA_MONEY_URI_Zan.HeaderText = "売残業単価"
        Me.SA_MONEY_URI_Zan.Name = "SA_MONEY_URI_Zan"
        Me.SA_MONEY_URI_Zan.ReadOnly = True
        Me.SA_MONEY_URI_Zan.Width = 90
        '
        'SA_MONEY_URI_Cikoku
        '
        Me.SA_MONEY_URI_Cikoku.DataPropertyName = "SA_MONEY_URI_Cikoku"
        Me.SA_MONEY_URI_Cikoku.HeaderText = "売遅刻単価"
        Me.SA_MONEY_URI_Cikoku.Name = "SA_MONEY_URI_Cikoku"
        Me.SA_MONEY_URI_Cikoku.ReadOnly = True
        Me.SA_MONEY_URI_Cikoku.Width = 90
        '
        'YS_HISTORY_FLG
        '
        Me.YS_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.YS_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.YS_HISTORY_FLG.Name = "YS_HISTORY_FLG"
        Me.YS_HISTORY_FLG.ReadOnly = True
        Me.YS_HISTORY_FLG.Width = 103
        '
        'YS_DIVISION_FLG
        '
        Me.YS_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.YS_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.YS_DIVISION_FLG.Name = "YS_DIVISION_FLG"
        Me.YS_DIVISION_FLG.ReadOnly = True
        Me.YS_DIVISION_FLG.Width = 103
        '
        'SA_JITU__Add_NAME
        '
        Me.SA_JITU__Add_NAME.DataPropertyName = "SA_JITU__Add_NAME"
        Me.SA_JITU__Add_NAME.HeaderText = "追加作業"
        Me.SA_JITU__Add_NAME.Name = "SA_JITU__Add_NAME"
        Me.SA_JITU__Add_NAME.ReadOnly = True
        Me.SA_JITU__Add_NAME.Width = 78
        '
        'SA_JITU_KAI_Add
        '
        Me.SA_JITU_KAI_Add.DataPropertyName = "SA_JITU_KAI_Add"
        Me.SA_JITU_KAI_Add.HeaderText = "追加金額"
        Me.SA_JITU_KAI_Add.Name = "SA_JITU_KAI_Add"
        Me.SA_JITU_KAI_Add.ReadOnly = True
        Me.SA_JITU_KAI_Add.Width = 78
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.TextBox_YS_KAI)
        Me.Panel4.Controls.Add(Me.Label81)
        Me.Panel4.Controls.Add(Me.TextBox_YS_URI)
        Me.Panel4.Controls.Add(Me.Label82)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 239)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(970, 30)
        Me.Panel4.TabIndex = 3
        '
        'TextBox_YS_KAI
        '
        Me.TextBox_YS_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YS_KAI.Location = New System.Drawing.Point(225, 3)
        Me.TextBox_YS_KAI.Name = "TextBox_YS_KAI"
        Me.TextBox_YS_KAI.ReadOnly = True
        Me.TextBox_YS_KAI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YS_KAI.TabIndex = 2
        Me.TextBox_YS_KAI.TabStop = False
        Me.TextBox_YS_KAI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(170, 6)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(149, 16)
        Me.Label81.TabIndex = 232
        Me.Label81.Text = "買合計               "
        '
        'TextBox_YS_URI
        '
        Me.TextBox_YS_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YS_URI.Location = New System.Drawing.Point(67, 3)
        Me.TextBox_YS_URI.Name = "TextBox_YS_URI"
        Me.TextBox_YS_URI.ReadOnly = True
        Me.TextBox_YS_URI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YS_URI.TabIndex = 1
        Me.TextBox_YS_URI.TabStop = False
        Me.TextBox_YS_URI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(12, 6)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(149, 16)
        Me.Label82.TabIndex = 228
        Me.Label82.Text = "売合計               "
        '
        'Panel_Syain
        '
        Me.Panel_Syain.Controls.Add(Me.CheckBox_S_Meisai_Flg)
        Me.Panel_Syain.Controls.Add(Me.CheckBox_S_SIME_Flg)
        Me.Panel_Syain.Controls.Add(Me.Button_Sya_CyakuCyusi)
        Me.Panel_Syain.Controls.Add(Me.Button_Sya_Cyusi)
        Me.Panel_Syain.Controls.Add(Me.Label78)
        Me.Panel_Syain.Controls.Add(Me.Button_Sya_Cls)
        Me.Panel_Syain.Controls.Add(Me.Button_Sya_End)
        Me.Panel_Syain.Controls.Add(Me.TextBox_Sya_End_State)
        Me.Panel_Syain.Controls.Add(Me.GroupBox_Sya_Yotei)
    End Sub

End Class
