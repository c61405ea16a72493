Partial Class Form_TorihikiSaki
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox_Kaisya_F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Kaisya_F.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TORIHIKI_NAME", True))
        Me.TextBox_Kaisya_F.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Kaisya_F.Location = New System.Drawing.Point(55, 14)
        Me.TextBox_Kaisya_F.MaxLength = 200
        Me.TextBox_Kaisya_F.Multiline = True
        Me.TextBox_Kaisya_F.Name = "TextBox_Kaisya_F"
        Me.TextBox_Kaisya_F.Size = New System.Drawing.Size(237, 33)
        Me.TextBox_Kaisya_F.TabIndex = 1
        Me.TextBox_Kaisya_F.Text = "みどり商事（株）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本町営業所"
        '
        'TextBox_Kaisya_Furi
        '
        Me.TextBox_Kaisya_Furi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Kaisya_Furi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "HONTEN_FURI", True))
        Me.TextBox_Kaisya_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Kaisya_Furi.Location = New System.Drawing.Point(55, 52)
        Me.TextBox_Kaisya_Furi.MaxLength = 50
        Me.TextBox_Kaisya_Furi.Name = "TextBox_Kaisya_Furi"
        Me.TextBox_Kaisya_Furi.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Kaisya_Furi.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 12)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "フリガナ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Del
        '
        Me.Button_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Del.Location = New System.Drawing.Point(473, 1)
        Me.Button_Del.Name = "Button_Del"
        Me.Button_Del.Size = New System.Drawing.Size(70, 23)
        Me.Button_Del.TabIndex = 208
        Me.Button_Del.TabStop = False
        Me.Button_Del.Text = "削除"
        Me.Button_Del.UseVisualStyleBackColor = False
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Save.Location = New System.Drawing.Point(277, 1)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(70, 23)
        Me.Button_Save.TabIndex = 207
        Me.Button_Save.TabStop = False
        Me.Button_Save.Text = "保存"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Cancel.Location = New System.Drawing.Point(353, 1)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Cancel.TabIndex = 206
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'TextBox_Torihiki_Code
        '
        Me.TextBox_Torihiki_Code.BackColor = System.Drawing.Color.White
        Me.TextBox_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TORIHIKI_CODE", True))
        Me.TextBox_Torihiki_Code.Enabled = False
        Me.TextBox_Torihiki_Code.Location = New System.Drawing.Point(608, 3)
        Me.TextBox_Torihiki_Code.Name = "TextBox_Torihiki_Code"
        Me.TextBox_Torihiki_Code.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_Torihiki_Code.TabIndex = 1
        Me.TextBox_Torihiki_Code.TabStop = False
        Me.TextBox_Torihiki_Code.Text = "T080001"
        '
        'Panel_Bottom
        '
        Me.Panel_Bottom.Controls.Add(Me.TabControl_TORI_DATA)
        Me.Panel_Bottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Bottom.Location = New System.Drawing.Point(0, 182)
        Me.Panel_Bottom.Name = "Panel_Bottom"
        Me.Panel_Bottom.Size = New System.Drawing.Size(663, 425)
        Me.Panel_Bottom.TabIndex = 57
        '
        'TabControl_TORI_DATA
        '
        Me.TabControl_TORI_DATA.Controls.Add(Me.TabPage3)
        Me.TabControl_TORI_DATA.Controls.Add(Me.TabPage14)
        Me.TabControl_TORI_DATA.Controls.Add(Me.TabPage17)
        Me.TabControl_TORI_DATA.Controls.Add(Me.TabPage18)
        Me.TabControl_TORI_DATA.Controls.Add(Me.TabPage15)
        Me.TabControl_TORI_DATA.Controls.Add(Me.TabPage16)
        Me.TabControl_TORI_DATA.Controls.Add(Me.TabPage20)
        Me.TabControl_TORI_DATA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_TORI_DATA.ItemSize = New System.Drawing.Size(120, 17)
        Me.TabControl_TORI_DATA.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_TORI_DATA.Name = "TabControl_TORI_DATA"
        Me.TabControl_TORI_DATA.SelectedIndex = 0
        Me.TabControl_TORI_DATA.Size = New System.Drawing.Size(663, 425)
        Me.TabControl_TORI_DATA.TabIndex = 2
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel_1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(655, 400)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "詳細(印刷宛名)"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel_1
        '
        Me.Panel_1.Controls.Add(Me.Label32)
        Me.Panel_1.Controls.Add(Me.TextBox_Tantou_Mail)
        Me.Panel_1.Controls.Add(Me.Label10)
        Me.Panel_1.Controls.Add(Me.Label31)
        Me.Panel_1.Controls.Add(Me.TextBox_Tan_Furi)
        Me.Panel_1.Controls.Add(Me.TextBox_Tan_Name)
        Me.Panel_1.Controls.Add(Me.Label30)
        Me.Panel_1.Controls.Add(Me.Label9)
        Me.Panel_1.Controls.Add(Me.GroupBox2)
        Me.Panel_1.Controls.Add(Me.Label12)
        Me.Panel_1.Controls.Add(Me.ComboBox_Keisyou)
        Me.Panel_1.Controls.Add(Me.Label11)
        Me.Panel_1.Controls.Add(Me.TextBox_Daihyo_Furi)
        Me.Panel_1.Controls.Add(Me.TextBox_Daihyo_Name)
        Me.Panel_1.Controls.Add(Me.Label8)
        Me.Panel_1.Controls.Add(Me.TextBox_Siten_Furi)
        Me.Panel_1.Controls.Add(Me.Label6)
        Me.Panel_1.Controls.Add(Me.TextBox_Busyo2)
        Me.Panel_1.Controls.Add(Me.Label5)
        Me.Panel_1.Controls.Add(Me.TextBox_Busyo1)
        Me.Panel_1.Controls.Add(Me.Label4)
        Me.Panel_1.Controls.Add(Me.TextBox_Siten_Name)
        Me.Panel_1.Controls.Add(Me.Label3)
        Me.Panel_1.Controls.Add(Me.TextBox_Kaisya_Name)
        Me.Panel_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_1.Name = "Panel_1"
        Me.Panel_1.Size = New System.Drawing.Size(655, 400)
        Me.Panel_1.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(1, 203)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(57, 12)
        Me.Label32.TabIndex = 109
        Me.Label32.Text = "担当メール"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tantou_Mail
        '
        Me.TextBox_Tantou_Mail.BackColor = System.Drawing.Color.White
        Me.TextBox_Tantou_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_TANTOU_MAIL", True))
        Me.TextBox_Tantou_Mail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Tantou_Mail.Location = New System.Drawing.Point(64, 200)
        Me.TextBox_Tantou_Mail.MaxLength = 50
        Me.TextBox_Tantou_Mail.Name = "TextBox_Tantou_Mail"
        Me.TextBox_Tantou_Mail.Size = New System.Drawing.Size(316, 19)
        Me.TextBox_Tantou_Mail.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(351, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 12)
        Me.Label10.TabIndex = 107
        Me.Label10.Text = "担当フリガナ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(5, 152)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 12)
        Me.Label31.TabIndex = 106
        Me.Label31.Text = "担当者名"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tan_Furi
        '
        Me.TextBox_Tan_Furi.BackColor = System.Drawing.Color.White
        Me.TextBox_Tan_Furi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_TANTOU_FURI", True))
        Me.TextBox_Tan_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Tan_Furi.Location = New System.Drawing.Point(416, 149)
        Me.TextBox_Tan_Furi.MaxLength = 20
        Me.TextBox_Tan_Furi.Name = "TextBox_Tan_Furi"
        Me.TextBox_Tan_Furi.Size = New System.Drawing.Size(105, 19)
        Me.TextBox_Tan_Furi.TabIndex = 9
        '
        'TextBox_Tan_Name
        '
        Me.TextBox_Tan_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_Tan_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_TANTOU_NAME", True))
        Me.TextBox_Tan_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Tan_Name.Location = New System.Drawing.Point(64, 149)
        Me.TextBox_Tan_Name.MaxLength = 20
        Me.TextBox_Tan_Name.Name = "TextBox_Tan_Name"
        Me.TextBox_Tan_Name.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Tan_Name.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(351, 126)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 12)
        Me.Label30.TabIndex = 103
        Me.Label30.Text = "代表フリガナ"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 126)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "代表者名"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(307, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(36, 151)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "印刷"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "TK_TANTOU_PFLG", True))
        Me.CheckBox1.Location = New System.Drawing.Point(11, 126)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "TK_DAIHYO_PFLG", True))
        Me.CheckBox5.Location = New System.Drawing.Point(11, 102)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "BUSYO2_PFLG", True))
        Me.CheckBox4.Location = New System.Drawing.Point(11, 77)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "BUSYO1_PFLG", True))
        Me.CheckBox3.Location = New System.Drawing.Point(11, 52)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "SHITEN_PFLG", True))
        Me.CheckBox2.Location = New System.Drawing.Point(11, 27)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(305, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(201, 12)
        Me.Label12.TabIndex = 100
        Me.Label12.Text = "(宛名に印刷する項目にチェックして下さい)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Keisyou
        '
        Me.ComboBox_Keisyou.BackColor = System.Drawing.Color.White
        Me.ComboBox_Keisyou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KEISYOU", True))
        Me.ComboBox_Keisyou.FormattingEnabled = True
        Me.ComboBox_Keisyou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Keisyou.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Keisyou.Location = New System.Drawing.Point(64, 174)
        Me.ComboBox_Keisyou.MaxLength = 20
        Me.ComboBox_Keisyou.Name = "ComboBox_Keisyou"
        Me.ComboBox_Keisyou.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox_Keisyou.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 177)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = "印刷敬称"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Daihyo_Furi
        '
        Me.TextBox_Daihyo_Furi.BackColor = System.Drawing.Color.White
        Me.TextBox_Daihyo_Furi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_DAIHYO_FURI", True))
        Me.TextBox_Daihyo_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Daihyo_Furi.Location = New System.Drawing.Point(416, 123)
        Me.TextBox_Daihyo_Furi.MaxLength = 20
        Me.TextBox_Daihyo_Furi.Name = "TextBox_Daihyo_Furi"
        Me.TextBox_Daihyo_Furi.Size = New System.Drawing.Size(105, 19)
        Me.TextBox_Daihyo_Furi.TabIndex = 7
        '
        'TextBox_Daihyo_Name
        '
        Me.TextBox_Daihyo_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_Daihyo_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TK_DAIHYO_NAME", True))
        Me.TextBox_Daihyo_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Daihyo_Name.Location = New System.Drawing.Point(64, 123)
        Me.TextBox_Daihyo_Name.MaxLength = 20
        Me.TextBox_Daihyo_Name.Name = "TextBox_Daihyo_Name"
        Me.TextBox_Daihyo_Name.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Daihyo_Name.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(339, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 12)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "事業所フリガナ"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Siten_Furi
        '
        Me.TextBox_Siten_Furi.BackColor = System.Drawing.Color.White
        Me.TextBox_Siten_Furi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHITEN_FURI", True))
        Me.TextBox_Siten_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Siten_Furi.Location = New System.Drawing.Point(416, 48)
        Me.TextBox_Siten_Furi.MaxLength = 50
        Me.TextBox_Siten_Furi.Name = "TextBox_Siten_Furi"
        Me.TextBox_Siten_Furi.Size = New System.Drawing.Size(233, 19)
        Me.TextBox_Siten_Furi.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 12)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "部署2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Busyo2
        '
        Me.TextBox_Busyo2.BackColor = System.Drawing.Color.White
        Me.TextBox_Busyo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "BUSYO2", True))
        Me.TextBox_Busyo2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Busyo2.Location = New System.Drawing.Point(64, 98)
        Me.TextBox_Busyo2.MaxLength = 50
        Me.TextBox_Busyo2.Name = "TextBox_Busyo2"
        Me.TextBox_Busyo2.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Busyo2.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 12)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "部署1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Busyo1
        '
        Me.TextBox_Busyo1.BackColor = System.Drawing.Color.White
        Me.TextBox_Busyo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "BUSYO1", True))
        Me.TextBox_Busyo1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Busyo1.Location = New System.Drawing.Point(64, 73)
        Me.TextBox_Busyo1.MaxLength = 50
        Me.TextBox_Busyo1.Name = "TextBox_Busyo1"
        Me.TextBox_Busyo1.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Busyo1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "事業所名"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Siten_Name
        '
        Me.TextBox_Siten_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_Siten_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHITEN_NAME", True))
        Me.TextBox_Siten_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Siten_Name.Location = New System.Drawing.Point(64, 48)
        Me.TextBox_Siten_Name.MaxLength = 50
        Me.TextBox_Siten_Name.Name = "TextBox_Siten_Name"
        Me.TextBox_Siten_Name.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Siten_Name.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "会社名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Kaisya_Name
        '
        Me.TextBox_Kaisya_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_Kaisya_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "HONTEN_NAME", True))
        Me.TextBox_Kaisya_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Kaisya_Name.Location = New System.Drawing.Point(64, 23)
        Me.TextBox_Kaisya_Name.MaxLength = 50
        Me.TextBox_Kaisya_Name.Name = "TextBox_Kaisya_Name"
        Me.TextBox_Kaisya_Name.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Kaisya_Name.TabIndex = 1
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Panel_2)
        Me.TabPage14.Location = New System.Drawing.Point(4, 21)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(655, 400)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "会社情報"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Panel_2
        '
        Me.Panel_2.Controls.Add(Me.Button_ADL_Serch)
        Me.Panel_2.Controls.Add(Me.Button_Map_View2)
        Me.Panel_2.Controls.Add(Me.Label24)
        Me.Panel_2.Controls.Add(Me.TextBox_K_Url)
        Me.Panel_2.Controls.Add(Me.Label23)
        Me.Panel_2.Controls.Add(Me.TextBox_K_Mail)
        Me.Panel_2.Controls.Add(Me.Label21)
        Me.Panel_2.Controls.Add(Me.TextBox_K_FAX)
        Me.Panel_2.Controls.Add(Me.Label20)
        Me.Panel_2.Controls.Add(Me.Label16)
        Me.Panel_2.Controls.Add(Me.TextBox_K_Tel2)
        Me.Panel_2.Controls.Add(Me.TextBox14)
        Me.Panel_2.Controls.Add(Me.Label17)
        Me.Panel_2.Controls.Add(Me.TextBox_Jyusho2)
        Me.Panel_2.Controls.Add(Me.TextBox_Jyusho1)
        Me.Panel_2.Controls.Add(Me.Label19)
        Me.Panel_2.Controls.Add(Me.TextBox_Zip)
        Me.Panel_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_2.Location = New System.Drawing.Point(0, 0)
        Me.Panel_2.Name = "Panel_2"
        Me.Panel_2.Size = New System.Drawing.Size(655, 400)
        Me.Panel_2.TabIndex = 1
        '
        'Button_ADL_Serch
        '
        Me.Button_ADL_Serch.Location = New System.Drawing.Point(133, 5)
        Me.Button_ADL_Serch.Name = "Button_ADL_Serch"
        Me.Button_ADL_Serch.Size = New System.Drawing.Size(48, 23)
        Me.Button_ADL_Serch.TabIndex = 2
        Me.Button_ADL_Serch.Text = "検索"
        Me.Button_ADL_Serch.UseVisualStyleBackColor = True
        '
        'Button_Map_View2
        '
        Me.Button_Map_View2.Location = New System.Drawing.Point(20, 32)
        Me.Button_Map_View2.Name = "Button_Map_View2"
        Me.Button_Map_View2.Size = New System.Drawing.Size(48, 23)
        Me.Button_Map_View2.TabIndex = 4
        Me.Button_Map_View2.Text = "住所1"
        Me.Button_Map_View2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Map_View2.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(33, 183)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 12)
        Me.Label24.TabIndex = 103
        Me.Label24.Text = "URL"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_Url
        '
        Me.TextBox_K_Url.BackColor = System.Drawing.Color.White
        Me.TextBox_K_Url.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_URL", True))
        Me.TextBox_K_Url.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_K_Url.Location = New System.Drawing.Point(70, 180)
        Me.TextBox_K_Url.MaxLength = 50
        Me.TextBox_K_Url.Name = "TextBox_K_Url"
        Me.TextBox_K_Url.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_K_Url.TabIndex = 10
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(20, 158)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 12)
        Me.Label23.TabIndex = 101
        Me.Label23.Text = "E-MAIL"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_Mail
        '
        Me.TextBox_K_Mail.BackColor = System.Drawing.Color.White
        Me.TextBox_K_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_MAIL", True))
        Me.TextBox_K_Mail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_K_Mail.Location = New System.Drawing.Point(70, 155)
        Me.TextBox_K_Mail.MaxLength = 50
        Me.TextBox_K_Mail.Name = "TextBox_K_Mail"
        Me.TextBox_K_Mail.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_K_Mail.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(33, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 12)
        Me.Label21.TabIndex = 99
        Me.Label21.Text = "FAX"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_FAX
        '
        Me.TextBox_K_FAX.BackColor = System.Drawing.Color.White
        Me.TextBox_K_FAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_FAX", True))
        Me.TextBox_K_FAX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_K_FAX.Location = New System.Drawing.Point(70, 130)
        Me.TextBox_K_FAX.MaxLength = 30
        Me.TextBox_K_FAX.Name = "TextBox_K_FAX"
        Me.TextBox_K_FAX.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_K_FAX.TabIndex = 8
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(33, 108)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 12)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "TEL2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 85)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 12)
        Me.Label16.TabIndex = 95
        Me.Label16.Text = "住所ﾌﾘｶﾞﾅ"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_Tel2
        '
        Me.TextBox_K_Tel2.BackColor = System.Drawing.Color.White
        Me.TextBox_K_Tel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_TEL2", True))
        Me.TextBox_K_Tel2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_K_Tel2.Location = New System.Drawing.Point(70, 105)
        Me.TextBox_K_Tel2.MaxLength = 30
        Me.TextBox_K_Tel2.Name = "TextBox_K_Tel2"
        Me.TextBox_K_Tel2.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_K_Tel2.TabIndex = 7
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_JYUSYO_FURI", True))
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox14.Location = New System.Drawing.Point(70, 82)
        Me.TextBox14.MaxLength = 50
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(349, 19)
        Me.TextBox14.TabIndex = 6
        Me.TextBox14.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(29, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 12)
        Me.Label17.TabIndex = 93
        Me.Label17.Text = "住所2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Jyusho2
        '
        Me.TextBox_Jyusho2.BackColor = System.Drawing.Color.White
        Me.TextBox_Jyusho2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_JYUSYO2", True))
        Me.TextBox_Jyusho2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusho2.Location = New System.Drawing.Point(70, 57)
        Me.TextBox_Jyusho2.MaxLength = 50
        Me.TextBox_Jyusho2.Name = "TextBox_Jyusho2"
        Me.TextBox_Jyusho2.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Jyusho2.TabIndex = 5
        Me.TextBox_Jyusho2.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'TextBox_Jyusho1
        '
        Me.TextBox_Jyusho1.BackColor = System.Drawing.Color.White
        Me.TextBox_Jyusho1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_JYUSYO1", True))
        Me.TextBox_Jyusho1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusho1.Location = New System.Drawing.Point(70, 32)
        Me.TextBox_Jyusho1.MaxLength = 50
        Me.TextBox_Jyusho1.Name = "TextBox_Jyusho1"
        Me.TextBox_Jyusho1.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Jyusho1.TabIndex = 3
        Me.TextBox_Jyusho1.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(29, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 12)
        Me.Label19.TabIndex = 89
        Me.Label19.Text = "〒7桁"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Zip
        '
        Me.TextBox_Zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_YUBIN", True))
        Me.TextBox_Zip.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Zip.Location = New System.Drawing.Point(70, 7)
        Me.TextBox_Zip.MaxLength = 8
        Me.TextBox_Zip.Name = "TextBox_Zip"
        Me.TextBox_Zip.Size = New System.Drawing.Size(57, 19)
        Me.TextBox_Zip.TabIndex = 1
        Me.TextBox_Zip.Text = "123-4567"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Panel_3)
        Me.TabPage17.Location = New System.Drawing.Point(4, 21)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(655, 400)
        Me.TabPage17.TabIndex = 5
        Me.TabPage17.Text = "　備考　"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Panel_3
        '
        Me.Panel_3.Controls.Add(Me.RichTextBox1)
        Me.Panel_3.Controls.Add(Me.Label40)
        Me.Panel_3.Controls.Add(Me.Label29)
        Me.Panel_3.Controls.Add(Me.TextBox24)
        Me.Panel_3.Controls.Add(Me.Label28)
        Me.Panel_3.Controls.Add(Me.TextBox23)
        Me.Panel_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_3.Location = New System.Drawing.Point(0, 0)
        Me.Panel_3.Name = "Panel_3"
        Me.Panel_3.Size = New System.Drawing.Size(655, 400)
        Me.Panel_3.TabIndex = 1
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_BIKOU", True))
        Me.RichTextBox1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox1.Location = New System.Drawing.Point(50, 53)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(591, 345)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = ""
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(15, 56)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 79
        Me.Label40.Text = "備考"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(17, 31)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 12)
        Me.Label29.TabIndex = 78
        Me.Label29.Text = "メモ2"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_MEMO2", True))
        Me.TextBox24.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox24.Location = New System.Drawing.Point(51, 28)
        Me.TextBox24.MaxLength = 100
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(431, 19)
        Me.TextBox24.TabIndex = 2
        Me.TextBox24.Text = "1234567"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(17, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 12)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = "メモ1"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_MEMO1", True))
        Me.TextBox23.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox23.Location = New System.Drawing.Point(51, 3)
        Me.TextBox23.MaxLength = 100
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(431, 19)
        Me.TextBox23.TabIndex = 1
        Me.TextBox23.Text = "1234567"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.DataGridView_Tan)
        Me.TabPage18.Controls.Add(Me.Panel_Tan_Head)
        Me.TabPage18.Location = New System.Drawing.Point(4, 21)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(655, 400)
        Me.TabPage18.TabIndex = 6
        Me.TabPage18.Text = " 担当者 "
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'DataGridView_Tan
        '
        Me.DataGridView_Tan.AllowUserToAddRows = False
        Me.DataGridView_Tan.AllowUserToDeleteRows = False
        Me.DataGridView_Tan.AllowUserToOrderColumns = True
        Me.DataGridView_Tan.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Tan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_Tan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Tan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TANTOUCODEDataGridViewTextBoxColumn, Me.TANTOUNAMEDataGridViewTextBoxColumn, Me.TANTOUFURIDataGridViewTextBoxColumn, Me.TANTOUKEITAIDataGridViewTextBoxColumn, Me.TANTOUTELDataGridViewTextBoxColumn, Me.TANTOUBIKOUDataGridViewTextBoxColumn, Me.TORIHIKICODEDataGridViewTextBoxColumn2, Me.HISTORYFLGDataGridViewTextBoxColumn2, Me.DIVISIONFLGDataGridViewTextBoxColumn2, Me.ENTRYDAYDataGridViewTextBoxColumn2, Me.CHANGEDAYDataGridViewTextBoxColumn2})
        Me.DataGridView_Tan.DataSource = Me.BindingSource_TAN
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Tan.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView_Tan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Tan.Location = New System.Drawing.Point(0, 31)
        Me.DataGridView_Tan.Name = "DataGridView_Tan"
        Me.DataGridView_Tan.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Tan.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_Tan.RowHeadersWidth = 15
        Me.DataGridView_Tan.RowTemplate.Height = 21
        Me.DataGridView_Tan.Size = New System.Drawing.Size(655, 369)
        Me.DataGridView_Tan.TabIndex = 2
        '
        'TANTOUCODEDataGridViewTextBoxColumn
        '
        Me.TANTOUCODEDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_CODE"
        Me.TANTOUCODEDataGridViewTextBoxColumn.HeaderText = "担当コード"
        Me.TANTOUCODEDataGridViewTextBoxColumn.Name = "TANTOUCODEDataGridViewTextBoxColumn"
        Me.TANTOUCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUNAMEDataGridViewTextBoxColumn
        '
        Me.TANTOUNAMEDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_NAME"
        Me.TANTOUNAMEDataGridViewTextBoxColumn.HeaderText = "名前"
        Me.TANTOUNAMEDataGridViewTextBoxColumn.Name = "TANTOUNAMEDataGridViewTextBoxColumn"
        Me.TANTOUNAMEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUFURIDataGridViewTextBoxColumn
        '
        Me.TANTOUFURIDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_FURI"
        Me.TANTOUFURIDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.TANTOUFURIDataGridViewTextBoxColumn.Name = "TANTOUFURIDataGridViewTextBoxColumn"
        Me.TANTOUFURIDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUKEITAIDataGridViewTextBoxColumn
        '
        Me.TANTOUKEITAIDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_KEITAI"
        Me.TANTOUKEITAIDataGridViewTextBoxColumn.HeaderText = "携帯"
        Me.TANTOUKEITAIDataGridViewTextBoxColumn.Name = "TANTOUKEITAIDataGridViewTextBoxColumn"
        Me.TANTOUKEITAIDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUTELDataGridViewTextBoxColumn
        '
        Me.TANTOUTELDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_TEL"
        Me.TANTOUTELDataGridViewTextBoxColumn.HeaderText = "TEL"
        Me.TANTOUTELDataGridViewTextBoxColumn.Name = "TANTOUTELDataGridViewTextBoxColumn"
        Me.TANTOUTELDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUBIKOUDataGridViewTextBoxColumn
        '
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_BIKOU"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.Name = "TANTOUBIKOUDataGridViewTextBoxColumn"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TORIHIKICODEDataGridViewTextBoxColumn2
        '
        Me.TORIHIKICODEDataGridViewTextBoxColumn2.DataPropertyName = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn2.HeaderText = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn2.Name = "TORIHIKICODEDataGridViewTextBoxColumn2"
        Me.TORIHIKICODEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.TORIHIKICODEDataGridViewTextBoxColumn2.Visible = False
        '
        'HISTORYFLGDataGridViewTextBoxColumn2
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn2.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.Name = "HISTORYFLGDataGridViewTextBoxColumn2"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn2.Visible = False
        '
        'DIVISIONFLGDataGridViewTextBoxColumn2
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.Name = "DIVISIONFLGDataGridViewTextBoxColumn2"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.Visible = False
        '
        'ENTRYDAYDataGridViewTextBoxColumn2
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn2.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn2.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn2.Name = "ENTRYDAYDataGridViewTextBoxColumn2"
        Me.ENTRYDAYDataGridViewTextBoxColumn2.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn2.Visible = False
        '
        'CHANGEDAYDataGridViewTextBoxColumn2
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn2.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Name = "CHANGEDAYDataGridViewTextBoxColumn2"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Visible = False
        '
        'BindingSource_TAN
        '
        Me.BindingSource_TAN.DataMember = "T_TANTOU"
        Me.BindingSource_TAN.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_TAN.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_TAN.Sort = "TANTOU_NAME ASC"
        '
        'Panel_Tan_Head
        '
        Me.Panel_Tan_Head.Controls.Add(Me.Button3)
        Me.Panel_Tan_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Tan_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Tan_Head.Name = "Panel_Tan_Head"
        Me.Panel_Tan_Head.Size = New System.Drawing.Size(655, 31)
        Me.Panel_Tan_Head.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(576, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "担当者追加"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.TabControl_Tanka_Type)
        Me.TabPage15.Controls.Add(Me.TabControl_Mny_Sel)
        Me.TabPage15.Location = New System.Drawing.Point(4, 21)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(655, 400)
        Me.TabPage15.TabIndex = 3
        Me.TabPage15.Text = "作業単価"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'TabControl_Tanka_Type
        '
        Me.TabControl_Tanka_Type.Controls.Add(Me.TabPage1)
        Me.TabControl_Tanka_Type.Controls.Add(Me.TabPage2)
        Me.TabControl_Tanka_Type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_Tanka_Type.Location = New System.Drawing.Point(0, 23)
        Me.TabControl_Tanka_Type.Name = "TabControl_Tanka_Type"
        Me.TabControl_Tanka_Type.SelectedIndex = 0
        Me.TabControl_Tanka_Type.Size = New System.Drawing.Size(655, 377)
        Me.TabControl_Tanka_Type.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(647, 352)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "単価台帳設定"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.TYPE_S, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.BindingSource_SHO
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
