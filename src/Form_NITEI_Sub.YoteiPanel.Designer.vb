Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'ComboBox_Tantou2
        '
        Me.ComboBox_Tantou2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Tantou2.ContextMenuStrip = Me.ContextMenuStrip3
        Me.ComboBox_Tantou2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "NG_TANTOU_NAME2", True))
        Me.ComboBox_Tantou2.FormattingEnabled = True
        Me.ComboBox_Tantou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Tantou2.Location = New System.Drawing.Point(407, 68)
        Me.ComboBox_Tantou2.MaxLength = 20
        Me.ComboBox_Tantou2.Name = "ComboBox_Tantou2"
        Me.ComboBox_Tantou2.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox_Tantou2.TabIndex = 17
        '
        'ComboBox_Tantou1
        '
        Me.ComboBox_Tantou1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Tantou1.ContextMenuStrip = Me.ContextMenuStrip3
        Me.ComboBox_Tantou1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "NG_TANTOU_NAME1", True))
        Me.ComboBox_Tantou1.FormattingEnabled = True
        Me.ComboBox_Tantou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Tantou1.Location = New System.Drawing.Point(313, 68)
        Me.ComboBox_Tantou1.MaxLength = 20
        Me.ComboBox_Tantou1.Name = "ComboBox_Tantou1"
        Me.ComboBox_Tantou1.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox_Tantou1.TabIndex = 16
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(278, 71)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(29, 12)
        Me.Label61.TabIndex = 203
        Me.Label61.Text = "担当"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(278, 37)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(29, 12)
        Me.Label63.TabIndex = 201
        Me.Label63.Text = "車両"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_End_Time
        '
        Me.ComboBox_End_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_End_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_TIME_END", True))
        Me.ComboBox_End_Time.FormattingEnabled = True
        Me.ComboBox_End_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_End_Time.Location = New System.Drawing.Point(578, 10)
        Me.ComboBox_End_Time.MaxLength = 5
        Me.ComboBox_End_Time.Name = "ComboBox_End_Time"
        Me.ComboBox_End_Time.Size = New System.Drawing.Size(54, 20)
        Me.ComboBox_End_Time.TabIndex = 11
        Me.ComboBox_End_Time.Text = "17:00"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(388, 36)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(29, 12)
        Me.Label64.TabIndex = 200
        Me.Label64.Text = "人数"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Start_Time
        '
        Me.ComboBox_Start_Time.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Start_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_TIME_START", True))
        Me.ComboBox_Start_Time.FormattingEnabled = True
        Me.ComboBox_Start_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Start_Time.Location = New System.Drawing.Point(502, 10)
        Me.ComboBox_Start_Time.MaxLength = 5
        Me.ComboBox_Start_Time.Name = "ComboBox_Start_Time"
        Me.ComboBox_Start_Time.Size = New System.Drawing.Size(54, 20)
        Me.ComboBox_Start_Time.TabIndex = 10
        Me.ComboBox_Start_Time.Text = "08:00"
        '
        'ComboBox_Day_Class
        '
        Me.ComboBox_Day_Class.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Day_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_DAY_CLASS", True))
        Me.ComboBox_Day_Class.FormattingEnabled = True
        Me.ComboBox_Day_Class.Location = New System.Drawing.Point(385, 9)
        Me.ComboBox_Day_Class.MaxLength = 20
        Me.ComboBox_Day_Class.Name = "ComboBox_Day_Class"
        Me.ComboBox_Day_Class.Size = New System.Drawing.Size(81, 20)
        Me.ComboBox_Day_Class.TabIndex = 9
        Me.ComboBox_Day_Class.Text = "昼"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 12)
        Me.Label3.TabIndex = 190
        Me.Label3.Text = "コード"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(451, 37)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(11, 12)
        Me.Label65.TabIndex = 194
        Me.Label65.Text = "/"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(472, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 189
        Me.Label1.Text = "時間"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(341, 38)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(11, 12)
        Me.Label66.TabIndex = 197
        Me.Label66.Text = "/"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(560, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 188
        Me.Label2.Text = "～"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Set_Car
        '
        Me.TextBox_Set_Car.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Set_Car.Location = New System.Drawing.Point(313, 33)
        Me.TextBox_Set_Car.MaxLength = 2
        Me.TextBox_Set_Car.Name = "TextBox_Set_Car"
        Me.TextBox_Set_Car.ReadOnly = True
        Me.TextBox_Set_Car.Size = New System.Drawing.Size(27, 19)
        Me.TextBox_Set_Car.TabIndex = 12
        Me.TextBox_Set_Car.TabStop = False
        '
        'TextBox_N_NITEI_CODE
        '
        Me.TextBox_N_NITEI_CODE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_N_NITEI_CODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "NITEI_CODE", True))
        Me.TextBox_N_NITEI_CODE.Enabled = False
        Me.TextBox_N_NITEI_CODE.Location = New System.Drawing.Point(58, 10)
        Me.TextBox_N_NITEI_CODE.Name = "TextBox_N_NITEI_CODE"
        Me.TextBox_N_NITEI_CODE.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_N_NITEI_CODE.TabIndex = 1
        Me.TextBox_N_NITEI_CODE.TabStop = False
        Me.TextBox_N_NITEI_CODE.Text = "N080001"
        '
        'TextBox_Set_Ninzu
        '
        Me.TextBox_Set_Ninzu.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Set_Ninzu.Location = New System.Drawing.Point(423, 33)
        Me.TextBox_Set_Ninzu.MaxLength = 2
        Me.TextBox_Set_Ninzu.Name = "TextBox_Set_Ninzu"
        Me.TextBox_Set_Ninzu.ReadOnly = True
        Me.TextBox_Set_Ninzu.Size = New System.Drawing.Size(27, 19)
        Me.TextBox_Set_Ninzu.TabIndex = 14
        Me.TextBox_Set_Ninzu.TabStop = False
        '
        'TextBox_N_Genba_Code
        '
        Me.TextBox_N_Genba_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_N_Genba_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_GENBA_CODE", True))
        Me.TextBox_N_Genba_Code.Enabled = False
        Me.TextBox_N_Genba_Code.Location = New System.Drawing.Point(202, 10)
        Me.TextBox_N_Genba_Code.Name = "TextBox_N_Genba_Code"
        Me.TextBox_N_Genba_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_N_Genba_Code.TabIndex = 3
        Me.TextBox_N_Genba_Code.TabStop = False
        Me.TextBox_N_Genba_Code.Text = "G080001"
        '
        'Button_Genba
        '
        Me.Button_Genba.ContextMenuStrip = Me.ContextMenuStrip3
        Me.Button_Genba.Location = New System.Drawing.Point(1, 67)
        Me.Button_Genba.Name = "Button_Genba"
        Me.Button_Genba.Size = New System.Drawing.Size(53, 20)
        Me.Button_Genba.TabIndex = 6
        Me.Button_Genba.Text = "現場名"
        Me.Button_Genba.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Genba.UseVisualStyleBackColor = True
        '
        'TextBox_N_Torihiki_Code
        '
        Me.TextBox_N_Torihiki_Code.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_N_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_TORIHIKI_CODE", True))
        Me.TextBox_N_Torihiki_Code.Enabled = False
        Me.TextBox_N_Torihiki_Code.Location = New System.Drawing.Point(130, 10)
        Me.TextBox_N_Torihiki_Code.Name = "TextBox_N_Torihiki_Code"
        Me.TextBox_N_Torihiki_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_N_Torihiki_Code.TabIndex = 2
        Me.TextBox_N_Torihiki_Code.TabStop = False
        Me.TextBox_N_Torihiki_Code.Text = "T080001"
        '
        'Button_Kaisya
        '
        Me.Button_Kaisya.ContextMenuStrip = Me.ContextMenuStrip3
        Me.Button_Kaisya.Location = New System.Drawing.Point(1, 32)
        Me.Button_Kaisya.Name = "Button_Kaisya"
        Me.Button_Kaisya.Size = New System.Drawing.Size(53, 33)
        Me.Button_Kaisya.TabIndex = 4
        Me.Button_Kaisya.Text = "社名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事業所"
        Me.Button_Kaisya.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Kaisya.UseVisualStyleBackColor = True
        '
        'TextBox_N_Set_Day
        '
        Me.TextBox_N_Set_Day.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_N_Set_Day.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_SET_DAY", True))
        Me.TextBox_N_Set_Day.Location = New System.Drawing.Point(313, 10)
        Me.TextBox_N_Set_Day.Name = "TextBox_N_Set_Day"
        Me.TextBox_N_Set_Day.ReadOnly = True
        Me.TextBox_N_Set_Day.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_N_Set_Day.TabIndex = 8
        Me.TextBox_N_Set_Day.TabStop = False
        Me.TextBox_N_Set_Day.Text = "2008/08/19"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(278, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 182
        Me.Label8.Text = "日付"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Kaisya_Name
        '
        Me.TextBox_Kaisya_Name.AcceptsReturn = True
        Me.TextBox_Kaisya_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Kaisya_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "TORIHIKI_NAME", True))
        Me.TextBox_Kaisya_Name.Location = New System.Drawing.Point(58, 32)
        Me.TextBox_Kaisya_Name.Multiline = True
        Me.TextBox_Kaisya_Name.Name = "TextBox_Kaisya_Name"
        Me.TextBox_Kaisya_Name.ReadOnly = True
        Me.TextBox_Kaisya_Name.Size = New System.Drawing.Size(214, 33)
        Me.TextBox_Kaisya_Name.TabIndex = 5
        Me.TextBox_Kaisya_Name.TabStop = False
        '
        'GroupBox_End
        '
        Me.GroupBox_End.Controls.Add(Me.TextBox_SIHARAI_KINGAKU)
        Me.GroupBox_End.Controls.Add(Me.Label105)
        Me.GroupBox_End.Controls.Add(Me.Button_Mst_Cls)
        Me.GroupBox_End.Controls.Add(Me.Button_Cyaku_Cyusi)
        Me.GroupBox_End.Controls.Add(Me.Button_Genba_End)
        Me.GroupBox_End.Controls.Add(Me.Button_Cyusi)
        Me.GroupBox_End.Controls.Add(Me.TextBox_End_State)
        Me.GroupBox_End.Controls.Add(Me.TextBox_Seikyu_Kingaku)
        Me.GroupBox_End.Controls.Add(Me.Label70)
        Me.GroupBox_End.Controls.Add(Me.Label67)
        Me.GroupBox_End.Controls.Add(Me.CheckBox_Genba_End)
        Me.GroupBox_End.Controls.Add(Me.CheckBox_Shime_Flg)
        Me.GroupBox_End.Controls.Add(Me.CheckBox_Sekyu_Flg)
        Me.GroupBox_End.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox_End.Location = New System.Drawing.Point(0, 350)
        Me.GroupBox_End.Name = "GroupBox_End"
        Me.GroupBox_End.Size = New System.Drawing.Size(974, 42)
        Me.GroupBox_End.TabIndex = 4
        Me.GroupBox_End.TabStop = False
        Me.GroupBox_End.Text = "終了処理"
        '
        'TextBox_SIHARAI_KINGAKU
        '
        Me.TextBox_SIHARAI_KINGAKU.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SIHARAI_KINGAKU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "SIHARAI_KINGAKU", True))
        Me.TextBox_SIHARAI_KINGAKU.Enabled = False
        Me.TextBox_SIHARAI_KINGAKU.Location = New System.Drawing.Point(851, 17)
        Me.TextBox_SIHARAI_KINGAKU.MaxLength = 7
        Me.TextBox_SIHARAI_KINGAKU.Name = "TextBox_SIHARAI_KINGAKU"
        Me.TextBox_SIHARAI_KINGAKU.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox_SIHARAI_KINGAKU.Size = New System.Drawing.Size(54, 19)
        Me.TextBox_SIHARAI_KINGAKU.TabIndex = 10
        Me.TextBox_SIHARAI_KINGAKU.TabStop = False
        Me.TextBox_SIHARAI_KINGAKU.Text = "9999999"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(797, 21)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(53, 12)
        Me.Label105.TabIndex = 224
        Me.Label105.Text = "支払金額"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Mst_Cls
        '
        Me.Button_Mst_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Mst_Cls.Location = New System.Drawing.Point(247, 14)
        Me.Button_Mst_Cls.Name = "Button_Mst_Cls"
        Me.Button_Mst_Cls.Size = New System.Drawing.Size(55, 27)
        Me.Button_Mst_Cls.TabIndex = 4
        Me.Button_Mst_Cls.Text = "クリア"
        Me.Button_Mst_Cls.UseVisualStyleBackColor = False
        '
        'Button_Cyaku_Cyusi
        '
        Me.Button_Cyaku_Cyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Cyaku_Cyusi.Location = New System.Drawing.Point(169, 14)
        Me.Button_Cyaku_Cyusi.Name = "Button_Cyaku_Cyusi"
        Me.Button_Cyaku_Cyusi.Size = New System.Drawing.Size(75, 27)
        Me.Button_Cyaku_Cyusi.TabIndex = 3
        Me.Button_Cyaku_Cyusi.Text = "現場着中止"
        Me.Button_Cyaku_Cyusi.UseVisualStyleBackColor = False
        '
        'Button_Genba_End
        '
        Me.Button_Genba_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Genba_End.Location = New System.Drawing.Point(7, 14)
        Me.Button_Genba_End.Name = "Button_Genba_End"
        Me.Button_Genba_End.Size = New System.Drawing.Size(75, 27)
        Me.Button_Genba_End.TabIndex = 1
        Me.Button_Genba_End.Text = "現場終了"
        Me.Button_Genba_End.UseVisualStyleBackColor = False
        '
        'Button_Cyusi
        '
        Me.Button_Cyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Cyusi.Location = New System.Drawing.Point(88, 14)
        Me.Button_Cyusi.Name = "Button_Cyusi"
        Me.Button_Cyusi.Size = New System.Drawing.Size(75, 27)
        Me.Button_Cyusi.TabIndex = 2
        Me.Button_Cyusi.Text = "中止"
        Me.Button_Cyusi.UseVisualStyleBackColor = False
        '
        'CheckBox_Genba_End
        '
        Me.CheckBox_Genba_End.AutoSize = True
        Me.CheckBox_Genba_End.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_NITEI_MST, "GENBA_END_FLG", True))
        Me.CheckBox_Genba_End.Location = New System.Drawing.Point(324, 20)
        Me.CheckBox_Genba_End.Name = "CheckBox_Genba_End"
        Me.CheckBox_Genba_End.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Genba_End.TabIndex = 5
        Me.CheckBox_Genba_End.Text = "現場終了"
        Me.CheckBox_Genba_End.UseVisualStyleBackColor = True
        '
        'CheckBox_Shime_Flg
        '
        Me.CheckBox_Shime_Flg.AutoSize = True
        Me.CheckBox_Shime_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_NITEI_MST, "TORIHIKI_END_FLG", True))
        Me.CheckBox_Shime_Flg.Enabled = False
        Me.CheckBox_Shime_Flg.Location = New System.Drawing.Point(403, 20)
        Me.CheckBox_Shime_Flg.Name = "CheckBox_Shime_Flg"
        Me.CheckBox_Shime_Flg.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_Shime_Flg.TabIndex = 6
        Me.CheckBox_Shime_Flg.Text = "請求〆"
        Me.CheckBox_Shime_Flg.UseVisualStyleBackColor = True
        '
        'CheckBox_Sekyu_Flg
        '
        Me.CheckBox_Sekyu_Flg.AutoSize = True
        Me.CheckBox_Sekyu_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_NITEI_MST, "TORIHIKI_SEIKYU_FLG", True))
        Me.CheckBox_Sekyu_Flg.Enabled = False
        Me.CheckBox_Sekyu_Flg.Location = New System.Drawing.Point(469, 20)
        Me.CheckBox_Sekyu_Flg.Name = "CheckBox_Sekyu_Flg"
        Me.CheckBox_Sekyu_Flg.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Sekyu_Flg.TabIndex = 7
        Me.CheckBox_Sekyu_Flg.Text = "請求書発送済"
        Me.CheckBox_Sekyu_Flg.UseVisualStyleBackColor = True
        '
        'GroupBox_Sagyo_Min
        '
        Me.GroupBox_Sagyo_Min.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Panel_Yotei_Main)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.ComboBox_Yotei_Bihi_Cnt)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Label96)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.ComboBox_Yotei_Sya_Cnt)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Label56)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.ComboBox_Yotei_Car_Cnt)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Label95)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.TextBox_Yotei_Sagyo1)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.TextBox_Yotei_Oya)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Label94)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.ComboBox_Yotei_eTime)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.ComboBox_Yotei_sTime)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.ComboBox_Yotei_Sagyo2)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Label49)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.TextBox_Yotei_Syohin)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Label91)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Label92)
        Me.GroupBox_Sagyo_Min.Controls.Add(Me.Label93)
        Me.GroupBox_Sagyo_Min.Location = New System.Drawing.Point(7, 126)
        Me.GroupBox_Sagyo_Min.Name = "GroupBox_Sagyo_Min"
        Me.GroupBox_Sagyo_Min.Size = New System.Drawing.Size(960, 92)
        Me.GroupBox_Sagyo_Min.TabIndex = 2
        Me.GroupBox_Sagyo_Min.TabStop = False
        Me.GroupBox_Sagyo_Min.Text = "個別詳細"
        '
        'Panel_Yotei_Main
        '
        Me.Panel_Yotei_Main.Controls.Add(Me.Panel_Yotei)
        Me.Panel_Yotei_Main.Controls.Add(Me.Panel_Uke)
        Me.Panel_Yotei_Main.Location = New System.Drawing.Point(286, 8)
        Me.Panel_Yotei_Main.Name = "Panel_Yotei_Main"
        Me.Panel_Yotei_Main.Size = New System.Drawing.Size(668, 81)
        Me.Panel_Yotei_Main.TabIndex = 250
        '
        'Panel_Yotei
        '
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_S7_Cls)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_C_Cls)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sCode7)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sCode4)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sName7)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sName4)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sName5)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sCode3)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sCode5)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sName3)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sCode2)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_S1_Cls)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_S6_Cls)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sName2)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sCode6)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_S2_Cls)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sName6)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sCode1)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_S3_Cls)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_sName1)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_S4_Cls)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_cName)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_S5_Cls)
        Me.Panel_Yotei.Controls.Add(Me.TextBox_Yotei_cCode)
        Me.Panel_Yotei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Yotei.Location = New System.Drawing.Point(113, 0)
        Me.Panel_Yotei.Name = "Panel_Yotei"
        Me.Panel_Yotei.Size = New System.Drawing.Size(555, 81)
        Me.Panel_Yotei.TabIndex = 11
        '
        'Button_Yotei_S7_Cls
        '
        Me.Button_Yotei_S7_Cls.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_S7_Cls.Location = New System.Drawing.Point(484, 3)
        Me.Button_Yotei_S7_Cls.Name = "Button_Yotei_S7_Cls"
        Me.Button_Yotei_S7_Cls.Size = New System.Drawing.Size(54, 18)
        Me.Button_Yotei_S7_Cls.TabIndex = 22
        Me.Button_Yotei_S7_Cls.Text = "管理7"
        Me.Button_Yotei_S7_Cls.UseVisualStyleBackColor = True
        '
        'Button_Yotei_C_Cls
        '
        Me.Button_Yotei_C_Cls.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_C_Cls.Location = New System.Drawing.Point(3, 3)
        Me.Button_Yotei_C_Cls.Name = "Button_Yotei_C_Cls"
        Me.Button_Yotei_C_Cls.Size = New System.Drawing.Size(44, 18)
        Me.Button_Yotei_C_Cls.TabIndex = 1
        Me.Button_Yotei_C_Cls.Text = "車両"
        Me.Button_Yotei_C_Cls.UseVisualStyleBackColor = True
        '
        'TextBox_Yotei_sCode7
        '
        Me.TextBox_Yotei_sCode7.AllowDrop = True
        Me.TextBox_Yotei_sCode7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sCode7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_CODE_7", True))
        Me.TextBox_Yotei_sCode7.Location = New System.Drawing.Point(479, 40)
        Me.TextBox_Yotei_sCode7.Name = "TextBox_Yotei_sCode7"
        Me.TextBox_Yotei_sCode7.ReadOnly = True
        Me.TextBox_Yotei_sCode7.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sCode7.TabIndex = 24
        Me.TextBox_Yotei_sCode7.TabStop = False
        Me.TextBox_Yotei_sCode7.Text = "S080001"
        '
        'TextBox_Yotei_sCode4
        '
        Me.TextBox_Yotei_sCode4.AllowDrop = True
        Me.TextBox_Yotei_sCode4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sCode4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_CODE_4", True))
        Me.TextBox_Yotei_sCode4.Location = New System.Drawing.Point(279, 40)
        Me.TextBox_Yotei_sCode4.Name = "TextBox_Yotei_sCode4"
        Me.TextBox_Yotei_sCode4.ReadOnly = True
        Me.TextBox_Yotei_sCode4.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sCode4.TabIndex = 15
        Me.TextBox_Yotei_sCode4.TabStop = False
        Me.TextBox_Yotei_sCode4.Text = "S080001"
        '
        'TextBox_Yotei_sName7
        '
        Me.TextBox_Yotei_sName7.AllowDrop = True
        Me.TextBox_Yotei_sName7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sName7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_NAME_7", True))
        Me.TextBox_Yotei_sName7.Location = New System.Drawing.Point(479, 22)
        Me.TextBox_Yotei_sName7.Name = "TextBox_Yotei_sName7"
        Me.TextBox_Yotei_sName7.ReadOnly = True
        Me.TextBox_Yotei_sName7.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sName7.TabIndex = 23
        Me.TextBox_Yotei_sName7.TabStop = False
        Me.TextBox_Yotei_sName7.Text = "山田　太郎"
        '
        'TextBox_Yotei_sName4
        '
        Me.TextBox_Yotei_sName4.AllowDrop = True
        Me.TextBox_Yotei_sName4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sName4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_NAME_4", True))
        Me.TextBox_Yotei_sName4.Location = New System.Drawing.Point(279, 22)
        Me.TextBox_Yotei_sName4.Name = "TextBox_Yotei_sName4"
        Me.TextBox_Yotei_sName4.ReadOnly = True
        Me.TextBox_Yotei_sName4.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sName4.TabIndex = 14
        Me.TextBox_Yotei_sName4.TabStop = False
        Me.TextBox_Yotei_sName4.Text = "山田　太郎"
        '
        'TextBox_Yotei_sName5
        '
        Me.TextBox_Yotei_sName5.AllowDrop = True
        Me.TextBox_Yotei_sName5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sName5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_NAME_5", True))
        Me.TextBox_Yotei_sName5.Location = New System.Drawing.Point(346, 22)
        Me.TextBox_Yotei_sName5.Name = "TextBox_Yotei_sName5"
        Me.TextBox_Yotei_sName5.ReadOnly = True
        Me.TextBox_Yotei_sName5.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sName5.TabIndex = 17
        Me.TextBox_Yotei_sName5.TabStop = False
        Me.TextBox_Yotei_sName5.Text = "山田　太郎"
        '
        'TextBox_Yotei_sCode3
        '
        Me.TextBox_Yotei_sCode3.AllowDrop = True
        Me.TextBox_Yotei_sCode3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sCode3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_CODE_3", True))
        Me.TextBox_Yotei_sCode3.Location = New System.Drawing.Point(212, 40)
        Me.TextBox_Yotei_sCode3.Name = "TextBox_Yotei_sCode3"
        Me.TextBox_Yotei_sCode3.ReadOnly = True
        Me.TextBox_Yotei_sCode3.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sCode3.TabIndex = 12
        Me.TextBox_Yotei_sCode3.TabStop = False
        Me.TextBox_Yotei_sCode3.Text = "S080001"
        '
        'TextBox_Yotei_sCode5
        '
        Me.TextBox_Yotei_sCode5.AllowDrop = True
        Me.TextBox_Yotei_sCode5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sCode5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_CODE_5", True))
        Me.TextBox_Yotei_sCode5.Location = New System.Drawing.Point(346, 40)
        Me.TextBox_Yotei_sCode5.Name = "TextBox_Yotei_sCode5"
        Me.TextBox_Yotei_sCode5.ReadOnly = True
        Me.TextBox_Yotei_sCode5.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sCode5.TabIndex = 18
        Me.TextBox_Yotei_sCode5.TabStop = False
        Me.TextBox_Yotei_sCode5.Text = "S080001"
        '
        'TextBox_Yotei_sName3
        '
        Me.TextBox_Yotei_sName3.AllowDrop = True
        Me.TextBox_Yotei_sName3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sName3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_NAME_3", True))
        Me.TextBox_Yotei_sName3.Location = New System.Drawing.Point(212, 22)
        Me.TextBox_Yotei_sName3.Name = "TextBox_Yotei_sName3"
        Me.TextBox_Yotei_sName3.ReadOnly = True
        Me.TextBox_Yotei_sName3.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sName3.TabIndex = 11
        Me.TextBox_Yotei_sName3.TabStop = False
        Me.TextBox_Yotei_sName3.Text = "山田　太郎"
        '
        'TextBox_Yotei_sCode2
        '
        Me.TextBox_Yotei_sCode2.AllowDrop = True
        Me.TextBox_Yotei_sCode2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sCode2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_CODE_2", True))
        Me.TextBox_Yotei_sCode2.Location = New System.Drawing.Point(145, 40)
        Me.TextBox_Yotei_sCode2.Name = "TextBox_Yotei_sCode2"
        Me.TextBox_Yotei_sCode2.ReadOnly = True
        Me.TextBox_Yotei_sCode2.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sCode2.TabIndex = 9
        Me.TextBox_Yotei_sCode2.TabStop = False
        Me.TextBox_Yotei_sCode2.Text = "S080001"
        '
        'Button_Yotei_S1_Cls
        '
        Me.Button_Yotei_S1_Cls.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_S1_Cls.Location = New System.Drawing.Point(84, 3)
        Me.Button_Yotei_S1_Cls.Name = "Button_Yotei_S1_Cls"
        Me.Button_Yotei_S1_Cls.Size = New System.Drawing.Size(54, 18)
        Me.Button_Yotei_S1_Cls.TabIndex = 4
        Me.Button_Yotei_S1_Cls.Text = "管理1"
        Me.Button_Yotei_S1_Cls.UseVisualStyleBackColor = True
        '
        'Button_Yotei_S6_Cls
        '
        Me.Button_Yotei_S6_Cls.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_S6_Cls.Location = New System.Drawing.Point(418, 3)
        Me.Button_Yotei_S6_Cls.Name = "Button_Yotei_S6_Cls"
        Me.Button_Yotei_S6_Cls.Size = New System.Drawing.Size(54, 18)
        Me.Button_Yotei_S6_Cls.TabIndex = 19
        Me.Button_Yotei_S6_Cls.Text = "管理6"
        Me.Button_Yotei_S6_Cls.UseVisualStyleBackColor = True
        '
        'TextBox_Yotei_sName2
        '
        Me.TextBox_Yotei_sName2.AllowDrop = True
        Me.TextBox_Yotei_sName2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sName2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_NAME_2", True))
        Me.TextBox_Yotei_sName2.Location = New System.Drawing.Point(145, 22)
        Me.TextBox_Yotei_sName2.Name = "TextBox_Yotei_sName2"
        Me.TextBox_Yotei_sName2.ReadOnly = True
        Me.TextBox_Yotei_sName2.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sName2.TabIndex = 8
        Me.TextBox_Yotei_sName2.TabStop = False
        Me.TextBox_Yotei_sName2.Text = "山田　太郎"
        '
        'TextBox_Yotei_sCode6
        '
        Me.TextBox_Yotei_sCode6.AllowDrop = True
        Me.TextBox_Yotei_sCode6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sCode6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_CODE_6", True))
        Me.TextBox_Yotei_sCode6.Location = New System.Drawing.Point(413, 40)
        Me.TextBox_Yotei_sCode6.Name = "TextBox_Yotei_sCode6"
        Me.TextBox_Yotei_sCode6.ReadOnly = True
        Me.TextBox_Yotei_sCode6.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sCode6.TabIndex = 21
        Me.TextBox_Yotei_sCode6.TabStop = False
        Me.TextBox_Yotei_sCode6.Text = "S080001"
        '
        'Button_Yotei_S2_Cls
        '
        Me.Button_Yotei_S2_Cls.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_S2_Cls.Location = New System.Drawing.Point(151, 3)
        Me.Button_Yotei_S2_Cls.Name = "Button_Yotei_S2_Cls"
        Me.Button_Yotei_S2_Cls.Size = New System.Drawing.Size(54, 18)
        Me.Button_Yotei_S2_Cls.TabIndex = 7
        Me.Button_Yotei_S2_Cls.Text = "管理2"
        Me.Button_Yotei_S2_Cls.UseVisualStyleBackColor = True
        '
        'TextBox_Yotei_sName6
        '
        Me.TextBox_Yotei_sName6.AllowDrop = True
        Me.TextBox_Yotei_sName6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sName6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_NAME_6", True))
        Me.TextBox_Yotei_sName6.Location = New System.Drawing.Point(413, 22)
        Me.TextBox_Yotei_sName6.Name = "TextBox_Yotei_sName6"
        Me.TextBox_Yotei_sName6.ReadOnly = True
        Me.TextBox_Yotei_sName6.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sName6.TabIndex = 20
        Me.TextBox_Yotei_sName6.TabStop = False
        Me.TextBox_Yotei_sName6.Text = "山田　太郎"
        '
        'TextBox_Yotei_sCode1
        '
        Me.TextBox_Yotei_sCode1.AllowDrop = True
        Me.TextBox_Yotei_sCode1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sCode1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_CODE_1", True))
        Me.TextBox_Yotei_sCode1.Location = New System.Drawing.Point(78, 40)
        Me.TextBox_Yotei_sCode1.Name = "TextBox_Yotei_sCode1"
        Me.TextBox_Yotei_sCode1.ReadOnly = True
        Me.TextBox_Yotei_sCode1.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sCode1.TabIndex = 6
        Me.TextBox_Yotei_sCode1.TabStop = False
        Me.TextBox_Yotei_sCode1.Text = "S080001"
        '
        'Button_Yotei_S3_Cls
        '
        Me.Button_Yotei_S3_Cls.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_S3_Cls.Location = New System.Drawing.Point(218, 3)
        Me.Button_Yotei_S3_Cls.Name = "Button_Yotei_S3_Cls"
        Me.Button_Yotei_S3_Cls.Size = New System.Drawing.Size(54, 18)
        Me.Button_Yotei_S3_Cls.TabIndex = 10
        Me.Button_Yotei_S3_Cls.Text = "管理3"
        Me.Button_Yotei_S3_Cls.UseVisualStyleBackColor = True
        '
        'TextBox_Yotei_sName1
        '
        Me.TextBox_Yotei_sName1.AllowDrop = True
        Me.TextBox_Yotei_sName1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_sName1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYAIN_NAME_1", True))
        Me.TextBox_Yotei_sName1.Location = New System.Drawing.Point(78, 22)
        Me.TextBox_Yotei_sName1.Name = "TextBox_Yotei_sName1"
        Me.TextBox_Yotei_sName1.ReadOnly = True
        Me.TextBox_Yotei_sName1.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_sName1.TabIndex = 5
        Me.TextBox_Yotei_sName1.TabStop = False
        Me.TextBox_Yotei_sName1.Text = "山田　太郎"
        '
        'Button_Yotei_S4_Cls
        '
        Me.Button_Yotei_S4_Cls.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_S4_Cls.Location = New System.Drawing.Point(285, 3)
        Me.Button_Yotei_S4_Cls.Name = "Button_Yotei_S4_Cls"
        Me.Button_Yotei_S4_Cls.Size = New System.Drawing.Size(54, 18)
        Me.Button_Yotei_S4_Cls.TabIndex = 13
        Me.Button_Yotei_S4_Cls.Text = "管理4"
        Me.Button_Yotei_S4_Cls.UseVisualStyleBackColor = True
        '
        'TextBox_Yotei_cName
        '
        Me.TextBox_Yotei_cName.AllowDrop = True
        Me.TextBox_Yotei_cName.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_cName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "CAR_NO", True))
        Me.TextBox_Yotei_cName.Location = New System.Drawing.Point(3, 22)
        Me.TextBox_Yotei_cName.Multiline = True
        Me.TextBox_Yotei_cName.Name = "TextBox_Yotei_cName"
        Me.TextBox_Yotei_cName.ReadOnly = True
        Me.TextBox_Yotei_cName.Size = New System.Drawing.Size(76, 37)
        Me.TextBox_Yotei_cName.TabIndex = 2
        Me.TextBox_Yotei_cName.TabStop = False
        '
        'Button_Yotei_S5_Cls
        '
        Me.Button_Yotei_S5_Cls.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_S5_Cls.Location = New System.Drawing.Point(351, 3)
        Me.Button_Yotei_S5_Cls.Name = "Button_Yotei_S5_Cls"
        Me.Button_Yotei_S5_Cls.Size = New System.Drawing.Size(54, 18)
        Me.Button_Yotei_S5_Cls.TabIndex = 16
        Me.Button_Yotei_S5_Cls.Text = "管理5"
        Me.Button_Yotei_S5_Cls.UseVisualStyleBackColor = True
        '
        'TextBox_Yotei_cCode
        '
        Me.TextBox_Yotei_cCode.AllowDrop = True
        Me.TextBox_Yotei_cCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_cCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "CAR_CODE", True))
        Me.TextBox_Yotei_cCode.Location = New System.Drawing.Point(3, 58)
        Me.TextBox_Yotei_cCode.Name = "TextBox_Yotei_cCode"
        Me.TextBox_Yotei_cCode.ReadOnly = True
        Me.TextBox_Yotei_cCode.Size = New System.Drawing.Size(76, 19)
        Me.TextBox_Yotei_cCode.TabIndex = 3
        Me.TextBox_Yotei_cCode.TabStop = False
        Me.TextBox_Yotei_cCode.Text = "C080001"
        '
        'Panel_Uke
        '
        Me.Panel_Uke.Controls.Add(Me.Button_Yotei_Uke)
        Me.Panel_Uke.Controls.Add(Me.TextBox_Yotei_Uke_Name)
        Me.Panel_Uke.Controls.Add(Me.TextBox_Yotei_Uke_Code)
        Me.Panel_Uke.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_Uke.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Uke.Name = "Panel_Uke"
        Me.Panel_Uke.Size = New System.Drawing.Size(113, 81)
        Me.Panel_Uke.TabIndex = 10
        '
        'Button_Yotei_Uke
        '
        Me.Button_Yotei_Uke.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Yotei_Uke.Location = New System.Drawing.Point(3, 3)
        Me.Button_Yotei_Uke.Name = "Button_Yotei_Uke"
        Me.Button_Yotei_Uke.Size = New System.Drawing.Size(44, 18)
        Me.Button_Yotei_Uke.TabIndex = 1
        Me.Button_Yotei_Uke.Text = "下請"
        Me.Button_Yotei_Uke.UseVisualStyleBackColor = True
        '
        'TextBox_Yotei_Uke_Name
        '
        Me.TextBox_Yotei_Uke_Name.AllowDrop = True
        Me.TextBox_Yotei_Uke_Name.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_Uke_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "UKE_NAME", True))
        Me.TextBox_Yotei_Uke_Name.Location = New System.Drawing.Point(3, 22)
        Me.TextBox_Yotei_Uke_Name.Multiline = True
        Me.TextBox_Yotei_Uke_Name.Name = "TextBox_Yotei_Uke_Name"
        Me.TextBox_Yotei_Uke_Name.ReadOnly = True
        Me.TextBox_Yotei_Uke_Name.Size = New System.Drawing.Size(107, 37)
        Me.TextBox_Yotei_Uke_Name.TabIndex = 2
        Me.TextBox_Yotei_Uke_Name.TabStop = False
        '
        'TextBox_Yotei_Uke_Code
        '
        Me.TextBox_Yotei_Uke_Code.AllowDrop = True
        Me.TextBox_Yotei_Uke_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Yotei_Uke_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "UKE_CODE", True))
        Me.TextBox_Yotei_Uke_Code.Location = New System.Drawing.Point(3, 58)
        Me.TextBox_Yotei_Uke_Code.Name = "TextBox_Yotei_Uke_Code"
        Me.TextBox_Yotei_Uke_Code.ReadOnly = True
        Me.TextBox_Yotei_Uke_Code.Size = New System.Drawing.Size(107, 19)
        Me.TextBox_Yotei_Uke_Code.TabIndex = 3
        Me.TextBox_Yotei_Uke_Code.TabStop = False
        Me.TextBox_Yotei_Uke_Code.Text = "T080001"
        '
        'ComboBox_Yotei_Bihi_Cnt
        '
        Me.ComboBox_Yotei_Bihi_Cnt.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Yotei_Bihi_Cnt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "KOSU", True))
        Me.ComboBox_Yotei_Bihi_Cnt.FormattingEnabled = True
        Me.ComboBox_Yotei_Bihi_Cnt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Yotei_Bihi_Cnt.Location = New System.Drawing.Point(248, 53)
        Me.ComboBox_Yotei_Bihi_Cnt.MaxLength = 5
        Me.ComboBox_Yotei_Bihi_Cnt.Name = "ComboBox_Yotei_Bihi_Cnt"
        Me.ComboBox_Yotei_Bihi_Cnt.Size = New System.Drawing.Size(32, 20)
        Me.ComboBox_Yotei_Bihi_Cnt.TabIndex = 9
        Me.ComboBox_Yotei_Bihi_Cnt.Text = "1"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(231, 57)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(17, 12)
        Me.Label96.TabIndex = 270
        Me.Label96.Text = "個"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Yotei_Sya_Cnt
        '
        Me.ComboBox_Yotei_Sya_Cnt.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Yotei_Sya_Cnt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "NINZU", True))
        Me.ComboBox_Yotei_Sya_Cnt.FormattingEnabled = True
        Me.ComboBox_Yotei_Sya_Cnt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Yotei_Sya_Cnt.Location = New System.Drawing.Point(248, 32)
        Me.ComboBox_Yotei_Sya_Cnt.MaxLength = 5
        Me.ComboBox_Yotei_Sya_Cnt.Name = "ComboBox_Yotei_Sya_Cnt"
        Me.ComboBox_Yotei_Sya_Cnt.Size = New System.Drawing.Size(32, 20)
        Me.ComboBox_Yotei_Sya_Cnt.TabIndex = 8
        Me.ComboBox_Yotei_Sya_Cnt.Text = "1"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(231, 36)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 268
        Me.Label56.Text = "人"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Yotei_Car_Cnt
        '
        Me.ComboBox_Yotei_Car_Cnt.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Yotei_Car_Cnt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYASU", True))
        Me.ComboBox_Yotei_Car_Cnt.FormattingEnabled = True
        Me.ComboBox_Yotei_Car_Cnt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Yotei_Car_Cnt.Location = New System.Drawing.Point(248, 11)
        Me.ComboBox_Yotei_Car_Cnt.MaxLength = 5
        Me.ComboBox_Yotei_Car_Cnt.Name = "ComboBox_Yotei_Car_Cnt"
        Me.ComboBox_Yotei_Car_Cnt.Size = New System.Drawing.Size(32, 20)
        Me.ComboBox_Yotei_Car_Cnt.TabIndex = 7
        Me.ComboBox_Yotei_Car_Cnt.Text = "1"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(231, 15)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(17, 12)
        Me.Label95.TabIndex = 266
        Me.Label95.Text = "車"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Yotei_Sagyo1
        '
        Me.TextBox_Yotei_Sagyo1.BackColor = System.Drawing.Color.White
        Me.TextBox_Yotei_Sagyo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SAGYO_NAME", True))
        Me.TextBox_Yotei_Sagyo1.Enabled = False
        Me.TextBox_Yotei_Sagyo1.Location = New System.Drawing.Point(39, 50)
        Me.TextBox_Yotei_Sagyo1.Name = "TextBox_Yotei_Sagyo1"
        Me.TextBox_Yotei_Sagyo1.Size = New System.Drawing.Size(184, 19)
        Me.TextBox_Yotei_Sagyo1.TabIndex = 5
        Me.TextBox_Yotei_Sagyo1.TabStop = False
        '
        'TextBox_Yotei_Oya
        '
        Me.TextBox_Yotei_Oya.BackColor = System.Drawing.Color.White
        Me.TextBox_Yotei_Oya.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "OYA", True))
        Me.TextBox_Yotei_Oya.Enabled = False
        Me.TextBox_Yotei_Oya.Location = New System.Drawing.Point(39, 12)
        Me.TextBox_Yotei_Oya.Name = "TextBox_Yotei_Oya"
        Me.TextBox_Yotei_Oya.Size = New System.Drawing.Size(68, 19)
        Me.TextBox_Yotei_Oya.TabIndex = 1
        Me.TextBox_Yotei_Oya.TabStop = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(4, 15)
        Me.Label94.Name = "Label94"

    End Sub

End Class
