Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class Form_TorihikiSaki
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '追加ここから
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle

        '
        'NV_SYAIN_END_FLG
        '
        Me.NV_SYAIN_END_FLG.Name = "NV_SYAIN_END_FLG"
        Me.NV_SYAIN_END_FLG.ReadOnly = True
        Me.NV_SYAIN_END_FLG.Visible = False
        Me.NV_SYAIN_END_FLG.Width = 96
        '
        'SEIKYUKOMENTODataGridViewTextBoxColumn
        '
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.DataPropertyName = "SEIKYU_KOMENTO"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.HeaderText = "SEIKYU_KOMENTO"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Name = "SEIKYUKOMENTODataGridViewTextBoxColumn"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.ReadOnly = True
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Visible = False
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Width = 127
        '
        'SEIKYU_KINGAKU
        '
        Me.SEIKYU_KINGAKU.DataPropertyName = "SEIKYU_KINGAKU"
        Me.SEIKYU_KINGAKU.HeaderText = "請求金額"
        Me.SEIKYU_KINGAKU.Name = "SEIKYU_KINGAKU"
        Me.SEIKYU_KINGAKU.ReadOnly = True
        Me.SEIKYU_KINGAKU.Width = 78
        '
        'SIHARAI_KINGAKU
        '
        Me.SIHARAI_KINGAKU.DataPropertyName = "SIHARAI_KINGAKU"
        Me.SIHARAI_KINGAKU.HeaderText = "支払金額"
        Me.SIHARAI_KINGAKU.Name = "SIHARAI_KINGAKU"
        Me.SIHARAI_KINGAKU.ReadOnly = True
        Me.SIHARAI_KINGAKU.Width = 78
        '
        'BindingSource_NITEI_MST
        '
        Me.BindingSource_NITEI_MST.DataMember = "NITEI_MST"
        Me.BindingSource_NITEI_MST.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_NITEI_MST.Sort = "N_SET_DAY ASC, N_TIME_START ASC, ID ASC"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_KEI)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_KAI)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox_K_CNT)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.TextBox_YO_Start)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_URI)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TextBox_YO_End)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 373)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(655, 27)
        Me.Panel1.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 231
        Me.Label35.Text = "期間"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_JITU_KEI
        '
        Me.TextBox_JITU_KEI.BackColor = System.Drawing.Color.White
        Me.TextBox_JITU_KEI.Enabled = False
        Me.TextBox_JITU_KEI.Location = New System.Drawing.Point(588, 3)
        Me.TextBox_JITU_KEI.Name = "TextBox_JITU_KEI"
        Me.TextBox_JITU_KEI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_KEI.TabIndex = 229
        Me.TextBox_JITU_KEI.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(550, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 13)
        Me.Label41.TabIndex = 230
        Me.Label41.Text = "利潤"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_JITU_KAI
        '
        Me.TextBox_JITU_KAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_JITU_KAI.Enabled = False
        Me.TextBox_JITU_KAI.Location = New System.Drawing.Point(466, 3)
        Me.TextBox_JITU_KAI.Name = "TextBox_JITU_KAI"
        Me.TextBox_JITU_KAI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_KAI.TabIndex = 227
        Me.TextBox_JITU_KAI.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(417, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 13)
        Me.Label39.TabIndex = 228
        Me.Label39.Text = "買合計"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(213, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "件数"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_K_CNT
        '
        Me.TextBox_K_CNT.BackColor = System.Drawing.Color.White
        Me.TextBox_K_CNT.Enabled = False
        Me.TextBox_K_CNT.Location = New System.Drawing.Point(244, 2)
        Me.TextBox_K_CNT.Name = "TextBox_K_CNT"
        Me.TextBox_K_CNT.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_K_CNT.TabIndex = 225
        Me.TextBox_K_CNT.TabStop = False
        Me.TextBox_K_CNT.Text = "999"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(105, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 222
        Me.Label38.Text = "～"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_YO_Start
        '
        Me.TextBox_YO_Start.BackColor = System.Drawing.Color.White
        Me.TextBox_YO_Start.Enabled = False
        Me.TextBox_YO_Start.Location = New System.Drawing.Point(40, 2)
        Me.TextBox_YO_Start.Name = "TextBox_YO_Start"
        Me.TextBox_YO_Start.Size = New System.Drawing.Size(65, 19)
        Me.TextBox_YO_Start.TabIndex = 0
        Me.TextBox_YO_Start.TabStop = False
        Me.TextBox_YO_Start.Text = "2008/10/21"
        '
        'TextBox_JITU_URI
        '
        Me.TextBox_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_JITU_URI.Enabled = False
        Me.TextBox_JITU_URI.Location = New System.Drawing.Point(332, 3)
        Me.TextBox_JITU_URI.Name = "TextBox_JITU_URI"
        Me.TextBox_JITU_URI.Size = New System.Drawing.Size(74, 19)
        Me.TextBox_JITU_URI.TabIndex = 218
        Me.TextBox_JITU_URI.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(284, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 219
        Me.Label18.Text = "売合計"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_YO_End
        '
        Me.TextBox_YO_End.BackColor = System.Drawing.Color.White
        Me.TextBox_YO_End.Enabled = False
        Me.TextBox_YO_End.Location = New System.Drawing.Point(122, 2)
        Me.TextBox_YO_End.Name = "TextBox_YO_End"
        Me.TextBox_YO_End.Size = New System.Drawing.Size(66, 19)
        Me.TextBox_YO_End.TabIndex = 220
        Me.TextBox_YO_End.TabStop = False
        Me.TextBox_YO_End.Text = "2008/10/28"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.GroupBox7)
        Me.Panel3.Controls.Add(Me.GroupBox6)
        Me.Panel3.Controls.Add(Me.Button_Y_Day_Set)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(655, 159)
        Me.Panel3.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Sime)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Genba)
        Me.GroupBox7.Controls.Add(Me.ComboBox_Y_Day_Kubun)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Location = New System.Drawing.Point(377, 7)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(183, 92)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "絞込"
        '
        'CheckBox_Y_Sime
        '
        Me.CheckBox_Y_Sime.AutoSize = True
        Me.CheckBox_Y_Sime.Location = New System.Drawing.Point(100, 44)
        Me.CheckBox_Y_Sime.Name = "CheckBox_Y_Sime"
        Me.CheckBox_Y_Sime.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Y_Sime.TabIndex = 3
        Me.CheckBox_Y_Sime.Text = "〆未終了"
        Me.CheckBox_Y_Sime.UseVisualStyleBackColor = True
        '
        'CheckBox_Y_Genba
        '
        Me.CheckBox_Y_Genba.AutoSize = True
        Me.CheckBox_Y_Genba.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox_Y_Genba.Name = "CheckBox_Y_Genba"
        Me.CheckBox_Y_Genba.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_Y_Genba.TabIndex = 2
        Me.CheckBox_Y_Genba.Text = "現場未終了"
        Me.CheckBox_Y_Genba.UseVisualStyleBackColor = True
        '
        'ComboBox_Y_Day_Kubun
        '
        Me.ComboBox_Y_Day_Kubun.BackColor = System.Drawing.Color.White
        Me.ComboBox_Y_Day_Kubun.FormattingEnabled = True
        Me.ComboBox_Y_Day_Kubun.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Y_Day_Kubun.Location = New System.Drawing.Point(55, 18)
        Me.ComboBox_Y_Day_Kubun.Name = "ComboBox_Y_Day_Kubun"
        Me.ComboBox_Y_Day_Kubun.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_Y_Day_Kubun.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(8, 22)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 12)
        Me.Label55.TabIndex = 227
        Me.Label55.Text = "日区分"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA3)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_N3)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_S3)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA2)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_G3)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_N2)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_SYA1)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_S2)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_Tuki)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_G2)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_KIKAN)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_N1)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker_K_ED)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_S1)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Sime_G1)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker_K_ST)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Y_Simebi)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Y_Month)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(365, 148)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "期間設定"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(283, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 12)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "入金日"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(209, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "請求日"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(137, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 12)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "業務〆日"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_SEL_SYA3
        '
        Me.RadioButton_SEL_SYA3.AutoSize = True
        Me.RadioButton_SEL_SYA3.Location = New System.Drawing.Point(78, 102)
        Me.RadioButton_SEL_SYA3.Name = "RadioButton_SEL_SYA3"
        Me.RadioButton_SEL_SYA3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA3.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA3.TabIndex = 1
        Me.RadioButton_SEL_SYA3.Text = "社〆3"
        Me.RadioButton_SEL_SYA3.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_N3
        '
        Me.ComboBox_Sime_N3.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Nyukin_3", True))
        Me.ComboBox_Sime_N3.FormattingEnabled = True
        Me.ComboBox_Sime_N3.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_N3.Location = New System.Drawing.Point(285, 101)
        Me.ComboBox_Sime_N3.MaxLength = 10
        Me.ComboBox_Sime_N3.Name = "ComboBox_Sime_N3"
        Me.ComboBox_Sime_N3.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_N3.TabIndex = 13
        '
        'ComboBox_Sime_S3
        '
        Me.ComboBox_Sime_S3.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_S3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Seikyu_3", True))
        Me.ComboBox_Sime_S3.FormattingEnabled = True
        Me.ComboBox_Sime_S3.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_S3.Location = New System.Drawing.Point(211, 101)
        Me.ComboBox_Sime_S3.MaxLength = 10
        Me.ComboBox_Sime_S3.Name = "ComboBox_Sime_S3"
        Me.ComboBox_Sime_S3.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_S3.TabIndex = 12
        '
        'RadioButton_SEL_SYA2
        '
        Me.RadioButton_SEL_SYA2.AutoSize = True
        Me.RadioButton_SEL_SYA2.Location = New System.Drawing.Point(78, 80)
        Me.RadioButton_SEL_SYA2.Name = "RadioButton_SEL_SYA2"
        Me.RadioButton_SEL_SYA2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA2.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA2.TabIndex = 1
        Me.RadioButton_SEL_SYA2.Text = "社〆2"
        Me.RadioButton_SEL_SYA2.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_G3
        '
        Me.ComboBox_Sime_G3.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_G3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Gyoumu_3", True))
        Me.ComboBox_Sime_G3.FormattingEnabled = True
        Me.ComboBox_Sime_G3.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_G3.Location = New System.Drawing.Point(137, 101)
        Me.ComboBox_Sime_G3.MaxLength = 10
        Me.ComboBox_Sime_G3.Name = "ComboBox_Sime_G3"
        Me.ComboBox_Sime_G3.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_G3.TabIndex = 11
        '
        'ComboBox_Sime_N2
        '
        Me.ComboBox_Sime_N2.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Nyukin_2", True))
        Me.ComboBox_Sime_N2.FormattingEnabled = True
        Me.ComboBox_Sime_N2.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_N2.Location = New System.Drawing.Point(285, 79)
        Me.ComboBox_Sime_N2.MaxLength = 10
        Me.ComboBox_Sime_N2.Name = "ComboBox_Sime_N2"
        Me.ComboBox_Sime_N2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_N2.TabIndex = 10
        '
        'RadioButton_SEL_SYA1
        '
        Me.RadioButton_SEL_SYA1.AutoSize = True
        Me.RadioButton_SEL_SYA1.Location = New System.Drawing.Point(78, 58)
        Me.RadioButton_SEL_SYA1.Name = "RadioButton_SEL_SYA1"
        Me.RadioButton_SEL_SYA1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_SYA1.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_SEL_SYA1.TabIndex = 1
        Me.RadioButton_SEL_SYA1.Text = "社〆1"
        Me.RadioButton_SEL_SYA1.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_S2
        '
        Me.ComboBox_Sime_S2.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_S2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Seikyu_2", True))
        Me.ComboBox_Sime_S2.FormattingEnabled = True
        Me.ComboBox_Sime_S2.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_S2.Location = New System.Drawing.Point(211, 79)
        Me.ComboBox_Sime_S2.MaxLength = 10
        Me.ComboBox_Sime_S2.Name = "ComboBox_Sime_S2"
        Me.ComboBox_Sime_S2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_S2.TabIndex = 9
        '
        'RadioButton_SEL_Tuki
        '
        Me.RadioButton_SEL_Tuki.AutoSize = True
        Me.RadioButton_SEL_Tuki.Checked = True
        Me.RadioButton_SEL_Tuki.Location = New System.Drawing.Point(84, 124)
        Me.RadioButton_SEL_Tuki.Name = "RadioButton_SEL_Tuki"
        Me.RadioButton_SEL_Tuki.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_Tuki.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_SEL_Tuki.TabIndex = 1
        Me.RadioButton_SEL_Tuki.TabStop = True
        Me.RadioButton_SEL_Tuki.Text = "月〆"
        Me.RadioButton_SEL_Tuki.UseVisualStyleBackColor = True
        '
        'ComboBox_Sime_G2
        '
        Me.ComboBox_Sime_G2.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_G2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Gyoumu_2", True))
        Me.ComboBox_Sime_G2.FormattingEnabled = True
        Me.ComboBox_Sime_G2.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_G2.Location = New System.Drawing.Point(137, 79)
        Me.ComboBox_Sime_G2.MaxLength = 10
        Me.ComboBox_Sime_G2.Name = "ComboBox_Sime_G2"
        Me.ComboBox_Sime_G2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_G2.TabIndex = 8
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
        'ComboBox_Sime_N1
        '
        Me.ComboBox_Sime_N1.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Nyukin_1", True))
        Me.ComboBox_Sime_N1.FormattingEnabled = True
        Me.ComboBox_Sime_N1.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_N1.Location = New System.Drawing.Point(285, 57)
        Me.ComboBox_Sime_N1.MaxLength = 10
        Me.ComboBox_Sime_N1.Name = "ComboBox_Sime_N1"
        Me.ComboBox_Sime_N1.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_N1.TabIndex = 7
        '
        'DateTimePicker_K_ED
        '
        Me.DateTimePicker_K_ED.Location = New System.Drawing.Point(217, 18)
        Me.DateTimePicker_K_ED.Name = "DateTimePicker_K_ED"
        Me.DateTimePicker_K_ED.Size = New System.Drawing.Size(121, 19)
        Me.DateTimePicker_K_ED.TabIndex = 3
        '
        'ComboBox_Sime_S1
        '
        Me.ComboBox_Sime_S1.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_S1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Seikyu_1", True))
        Me.ComboBox_Sime_S1.FormattingEnabled = True
        Me.ComboBox_Sime_S1.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_S1.Location = New System.Drawing.Point(211, 57)
        Me.ComboBox_Sime_S1.MaxLength = 10
        Me.ComboBox_Sime_S1.Name = "ComboBox_Sime_S1"
        Me.ComboBox_Sime_S1.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_S1.TabIndex = 6
        '
        'ComboBox_Sime_G1
        '
        Me.ComboBox_Sime_G1.BackColor = System.Drawing.Color.White
        Me.ComboBox_Sime_G1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Gyoumu_1", True))
        Me.ComboBox_Sime_G1.FormattingEnabled = True
        Me.ComboBox_Sime_G1.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Sime_G1.Location = New System.Drawing.Point(137, 57)
        Me.ComboBox_Sime_G1.MaxLength = 10
        Me.ComboBox_Sime_G1.Name = "ComboBox_Sime_G1"
        Me.ComboBox_Sime_G1.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_Sime_G1.TabIndex = 5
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
        Me.ComboBox_Y_Simebi.BackColor = System.Drawing.Color.White
        Me.ComboBox_Y_Simebi.FormattingEnabled = True
        Me.ComboBox_Y_Simebi.Location = New System.Drawing.Point(137, 123)
        Me.ComboBox_Y_Simebi.Name = "ComboBox_Y_Simebi"
        Me.ComboBox_Y_Simebi.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_Y_Simebi.TabIndex = 119
        Me.ComboBox_Y_Simebi.Text = "末日"
        '
        'ComboBox_Y_Month
        '
        Me.ComboBox_Y_Month.BackColor = System.Drawing.Color.White
        Me.ComboBox_Y_Month.FormattingEnabled = True
        Me.ComboBox_Y_Month.Location = New System.Drawing.Point(6, 57)
        Me.ComboBox_Y_Month.Name = "ComboBox_Y_Month"
        Me.ComboBox_Y_Month.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox_Y_Month.TabIndex = 4
        Me.ComboBox_Y_Month.Text = "2008/10"
        '
        'Button_Y_Day_Set
        '
        Me.Button_Y_Day_Set.Location = New System.Drawing.Point(377, 105)
        Me.Button_Y_Day_Set.Name = "Button_Y_Day_Set"
        Me.Button_Y_Day_Set.Size = New System.Drawing.Size(75, 23)
        Me.Button_Y_Day_Set.TabIndex = 3
        Me.Button_Y_Day_Set.Text = "設定"
        Me.Button_Y_Day_Set.UseVisualStyleBackColor = True
        '
        'DataGridView_Torihiki
        '
        Me.DataGridView_Torihiki.AllowUserToAddRows = False
        Me.DataGridView_Torihiki.AllowUserToDeleteRows = False
        Me.DataGridView_Torihiki.AutoGenerateColumns = False
        Me.DataGridView_Torihiki.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Torihiki.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Torihiki.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_Torihiki.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Torihiki.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TORIHIKINAMEDataGridViewTextBoxColumn, Me.HONTEN_FURI, Me.BUSYO1DataGridViewTextBoxColumn, Me.MOTO_UKE_Flg, Me.SITA_UKE_Flg, Me.KAISYATEL1DataGridViewTextBoxColumn, Me.KAISYAFAXDataGridViewTextBoxColumn, Me.TKTANTOUNAMEDataGridViewTextBoxColumn, Me.TKTANTOUFURIDataGridViewTextBoxColumn, Me.TKTANTOUKEITAIDataGridViewTextBoxColumn, Me.TKTANTOUTELDataGridViewTextBoxColumn, Me.SEIKYUDAYDataGridViewTextBoxColumn, Me.NYUKINDAYDataGridViewTextBoxColumn, Me.KAISYAJYUSYO1DataGridViewTextBoxColumn, Me.KAISYAJYUSYO2DataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.JISYACODEDataGridViewTextBoxColumn, Me.TORIHIKI_CODE, Me.TORIHIKINAMESDataGridViewTextBoxColumn, Me.K_HISTORY_FLG, Me.K_DIVISION_FLG, Me.K_ENTRY_DAY, Me.K_CHANGE_DAY})
        Me.DataGridView_Torihiki.DataSource = Me.BindingSource_TORI
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Torihiki.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView_Torihiki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Torihiki.Location = New System.Drawing.Point(0, 63)
        Me.DataGridView_Torihiki.MultiSelect = False
        Me.DataGridView_Torihiki.Name = "DataGridView_Torihiki"
        Me.DataGridView_Torihiki.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Torihiki.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView_Torihiki.RowHeadersVisible = False
        Me.DataGridView_Torihiki.RowHeadersWidth = 15
        Me.DataGridView_Torihiki.RowTemplate.Height = 21
        Me.DataGridView_Torihiki.Size = New System.Drawing.Size(193, 544)
        Me.DataGridView_Torihiki.TabIndex = 5
        '
        'TORIHIKINAMEDataGridViewTextBoxColumn
        '
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.HeaderText = "会社名"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Name = "TORIHIKINAMEDataGridViewTextBoxColumn"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Width = 66
        '
        'HONTEN_FURI
        '
        Me.HONTEN_FURI.DataPropertyName = "HONTEN_FURI"
        Me.HONTEN_FURI.HeaderText = "フリガナ"
        Me.HONTEN_FURI.Name = "HONTEN_FURI"
        Me.HONTEN_FURI.ReadOnly = True
        Me.HONTEN_FURI.Width = 65
        '
        'BUSYO1DataGridViewTextBoxColumn
        '
        Me.BUSYO1DataGridViewTextBoxColumn.DataPropertyName = "BUSYO1"
        Me.BUSYO1DataGridViewTextBoxColumn.HeaderText = "部署1"
        Me.BUSYO1DataGridViewTextBoxColumn.Name = "BUSYO1DataGridViewTextBoxColumn"
        Me.BUSYO1DataGridViewTextBoxColumn.ReadOnly = True
        Me.BUSYO1DataGridViewTextBoxColumn.Width = 60
        '
        'MOTO_UKE_Flg
        '
        Me.MOTO_UKE_Flg.DataPropertyName = "MOTO_UKE_Flg"
        Me.MOTO_UKE_Flg.HeaderText = "元請"
        Me.MOTO_UKE_Flg.Name = "MOTO_UKE_Flg"
        Me.MOTO_UKE_Flg.ReadOnly = True
        Me.MOTO_UKE_Flg.Width = 35
        '
        'SITA_UKE_Flg
        '
        Me.SITA_UKE_Flg.DataPropertyName = "SITA_UKE_Flg"
        Me.SITA_UKE_Flg.HeaderText = "下請"
        Me.SITA_UKE_Flg.Name = "SITA_UKE_Flg"
        Me.SITA_UKE_Flg.ReadOnly = True
        Me.SITA_UKE_Flg.Width = 35
        '
        'KAISYATEL1DataGridViewTextBoxColumn
        '
        Me.KAISYATEL1DataGridViewTextBoxColumn.DataPropertyName = "KAISYA_TEL1"
        Me.KAISYATEL1DataGridViewTextBoxColumn.HeaderText = "TEL1"
        Me.KAISYATEL1DataGridViewTextBoxColumn.Name = "KAISYATEL1DataGridViewTextBoxColumn"
        Me.KAISYATEL1DataGridViewTextBoxColumn.ReadOnly = True
        Me.KAISYATEL1DataGridViewTextBoxColumn.Width = 56
        '
        'KAISYAFAXDataGridViewTextBoxColumn
        '
        Me.KAISYAFAXDataGridViewTextBoxColumn.DataPropertyName = "KAISYA_FAX"
        Me.KAISYAFAXDataGridViewTextBoxColumn.HeaderText = "FAX"
        Me.KAISYAFAXDataGridViewTextBoxColumn.Name = "KAISYAFAXDataGridViewTextBoxColumn"
        Me.KAISYAFAXDataGridViewTextBoxColumn.ReadOnly = True
        Me.KAISYAFAXDataGridViewTextBoxColumn.Width = 52
        '
        'TKTANTOUNAMEDataGridViewTextBoxColumn
        '
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.DataPropertyName = "TK_TANTOU_NAME"
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.HeaderText = "担当者名"
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.Name = "TKTANTOUNAMEDataGridViewTextBoxColumn"
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TKTANTOUNAMEDataGridViewTextBoxColumn.Width = 78
        '
        'TKTANTOUFURIDataGridViewTextBoxColumn
        '
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.DataPropertyName = "TK_TANTOU_FURI"
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.HeaderText = "担当フリガナ"
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.Name = "TKTANTOUFURIDataGridViewTextBoxColumn"
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.TKTANTOUFURIDataGridViewTextBoxColumn.Width = 89
        '
        'TKTANTOUKEITAIDataGridViewTextBoxColumn
        '
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.DataPropertyName = "TK_TANTOU_KEITAI"
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.HeaderText = "担当携帯"
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.Name = "TKTANTOUKEITAIDataGridViewTextBoxColumn"
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.TKTANTOUKEITAIDataGridViewTextBoxColumn.Width = 78
        '
        'TKTANTOUTELDataGridViewTextBoxColumn
        '
        Me.TKTANTOUTELDataGridViewTextBoxColumn.DataPropertyName = "TK_TANTOU_TEL"
        Me.TKTANTOUTELDataGridViewTextBoxColumn.HeaderText = "担当TEL"
        Me.TKTANTOUTELDataGridViewTextBoxColumn.Name = "TKTANTOUTELDataGridViewTextBoxColumn"
        Me.TKTANTOUTELDataGridViewTextBoxColumn.ReadOnly = True
        Me.TKTANTOUTELDataGridViewTextBoxColumn.Width = 74
        '
        'SEIKYUDAYDataGridViewTextBoxColumn
        '
        Me.SEIKYUDAYDataGridViewTextBoxColumn.DataPropertyName = "SEIKYU_DAY"
        Me.SEIKYUDAYDataGridViewTextBoxColumn.HeaderText = "請求日"
        Me.SEIKYUDAYDataGridViewTextBoxColumn.Name = "SEIKYUDAYDataGridViewTextBoxColumn"
        Me.SEIKYUDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.SEIKYUDAYDataGridViewTextBoxColumn.Width = 66
        '
        'NYUKINDAYDataGridViewTextBoxColumn
        '
        Me.NYUKINDAYDataGridViewTextBoxColumn.DataPropertyName = "NYUKIN_DAY"
        Me.NYUKINDAYDataGridViewTextBoxColumn.HeaderText = "入金日"
        Me.NYUKINDAYDataGridViewTextBoxColumn.Name = "NYUKINDAYDataGridViewTextBoxColumn"
        Me.NYUKINDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.NYUKINDAYDataGridViewTextBoxColumn.Width = 66
        '
        'KAISYAJYUSYO1DataGridViewTextBoxColumn
        '
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.DataPropertyName = "KAISYA_JYUSYO1"
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.HeaderText = "住所1"
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.Name = "KAISYAJYUSYO1DataGridViewTextBoxColumn"
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.ReadOnly = True
        Me.KAISYAJYUSYO1DataGridViewTextBoxColumn.Width = 60
        '
        'KAISYAJYUSYO2DataGridViewTextBoxColumn
        '
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.DataPropertyName = "KAISYA_JYUSYO2"
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.HeaderText = "住所2"
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.Name = "KAISYAJYUSYO2DataGridViewTextBoxColumn"
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.KAISYAJYUSYO2DataGridViewTextBoxColumn.Width = 60
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 41
        '
        'JISYACODEDataGridViewTextBoxColumn
        '
        Me.JISYACODEDataGridViewTextBoxColumn.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.Name = "JISYACODEDataGridViewTextBoxColumn"
        Me.JISYACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn.Width = 97
        '
        'TORIHIKI_CODE
        '
        Me.TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.Name = "TORIHIKI_CODE"
        Me.TORIHIKI_CODE.ReadOnly = True
        Me.TORIHIKI_CODE.Width = 112
        '
        'TORIHIKINAMESDataGridViewTextBoxColumn
        '
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_NAME_S"
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.HeaderText = "TORIHIKI_NAME_S"
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.Name = "TORIHIKINAMESDataGridViewTextBoxColumn"
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.Visible = False
        Me.TORIHIKINAMESDataGridViewTextBoxColumn.Width = 124
        '
        'K_HISTORY_FLG
        '
        Me.K_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.K_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.K_HISTORY_FLG.Name = "K_HISTORY_FLG"
        Me.K_HISTORY_FLG.ReadOnly = True
        Me.K_HISTORY_FLG.Width = 103
        '
        'K_DIVISION_FLG
        '
        Me.K_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.K_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.K_DIVISION_FLG.Name = "K_DIVISION_FLG"
        Me.K_DIVISION_FLG.ReadOnly = True
        Me.K_DIVISION_FLG.Width = 103
        '
        'K_ENTRY_DAY
        '
        Me.K_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.K_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.K_ENTRY_DAY.Name = "K_ENTRY_DAY"
        Me.K_ENTRY_DAY.ReadOnly = True
        Me.K_ENTRY_DAY.Width = 94
        '
        'K_CHANGE_DAY
        '
        Me.K_CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.K_CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.K_CHANGE_DAY.Name = "K_CHANGE_DAY"
        Me.K_CHANGE_DAY.ReadOnly = True
        Me.K_CHANGE_DAY.Width = 104
        '
        'StatusStrip_SYAIN
        '
        Me.StatusStrip_SYAIN.Location = New System.Drawing.Point(0, 607)
        Me.StatusStrip_SYAIN.Name = "StatusStrip_SYAIN"
        Me.StatusStrip_SYAIN.Size = New System.Drawing.Size(860, 22)
        Me.StatusStrip_SYAIN.TabIndex = 58
        Me.StatusStrip_SYAIN.Text = "StatusStrip1"
        '
        'Panel_List
        '
        Me.Panel_List.Controls.Add(Me.DataGridView_Torihiki)
        Me.Panel_List.Controls.Add(Me.TabControl_Sel)
        Me.Panel_List.Controls.Add(Me.Panel_Sel)
        Me.Panel_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_List.Location = New System.Drawing.Point(0, 0)
        Me.Panel_List.Name = "Panel_List"
        Me.Panel_List.Size = New System.Drawing.Size(193, 607)
        Me.Panel_List.TabIndex = 80
        '
        'Panel_Sel
        '
        Me.Panel_Sel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Sel.Controls.Add(Me.CheckBox_List_All)
        Me.Panel_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Sel.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Sel.Name = "Panel_Sel"
        Me.Panel_Sel.Size = New System.Drawing.Size(193, 22)
        Me.Panel_Sel.TabIndex = 3
        '
        'CheckBox_List_All
        '
        Me.CheckBox_List_All.AutoSize = True
        Me.CheckBox_List_All.Location = New System.Drawing.Point(1, 1)
        Me.CheckBox_List_All.Name = "CheckBox_List_All"
        Me.CheckBox_List_All.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_List_All.TabIndex = 59
        Me.CheckBox_List_All.Text = "削除データ表示"
        Me.CheckBox_List_All.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Del)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel_Bottom)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Add)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Save)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Cancel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox_Torihiki_Code)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel_Head)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BindingNavigator_TORI)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_List)
        Me.SplitContainer1.Size = New System.Drawing.Size(860, 607)
        Me.SplitContainer1.SplitterDistance = 663
        Me.SplitContainer1.TabIndex = 81
        '
        'Button_Add
        '
        Me.Button_Add.BackColor = System.Drawing.Color.White
        Me.Button_Add.Location = New System.Drawing.Point(201, 1)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(70, 23)
        Me.Button_Add.TabIndex = 110
        Me.Button_Add.TabStop = False
        Me.Button_Add.Text = "新規追加"
        Me.Button_Add.UseVisualStyleBackColor = False
        '
        'TableAdapter_T_KAISYA
        '
        Me.TableAdapter_T_KAISYA.ClearBeforeFill = True
        '
        'TableAdapter_T_GENBA
        '
        Me.TableAdapter_T_GENBA.ClearBeforeFill = True
        '
        'TableAdapter_T_TANTOU
        '
        Me.TableAdapter_T_TANTOU.ClearBeforeFill = True
        '
        'TableAdapter_J_SYOHIN_USE
        '
        Me.TableAdapter_J_SYOHIN_USE.ClearBeforeFill = True
        '
        'TableAdapter_NITEI_MST
        '
        Me.TableAdapter_NITEI_MST.ClearBeforeFill = True
        '
        'TableAdapter_J_SYOHIN_MST
        '
        Me.TableAdapter_J_SYOHIN_MST.ClearBeforeFill = True
        '
        'Form_TorihikiSaki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 629)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip_SYAIN)
        Me.Name = "Form_TorihikiSaki"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "取引先台帳"
        CType(Me.BindingNavigator_TORI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_TORI.ResumeLayout(False)
        Me.BindingNavigator_TORI.PerformLayout()
        CType(Me.BindingSource_TORI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Sel.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel_Bottom.ResumeLayout(False)
        Me.TabControl_TORI_DATA.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel_1.ResumeLayout(False)
        Me.Panel_1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.Panel_2.ResumeLayout(False)
        Me.Panel_2.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.Panel_3.ResumeLayout(False)
        Me.Panel_3.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        CType(Me.DataGridView_Tan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_TAN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Tan_Head.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabControl_Tanka_Type.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Syohin_Head.ResumeLayout(False)
        Me.Panel_Syohin_Head.PerformLayout()
        Me.TabControl_Mny_Sel.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        CType(Me.DataGridView_T_Genba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Gen_Head.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        CType(Me.DataGridView_NITEI_VIEW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DataGridView_Torihiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_List.ResumeLayout(False)
        Me.Panel_Sel.ResumeLayout(False)
        Me.Panel_Sel.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
