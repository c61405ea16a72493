<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_J_SET
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.F_SET_TabControl = New System.Windows.Forms.TabControl()
        Me.画面 = New System.Windows.Forms.TabPage()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.自社情報 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_SEL_Sime3 = New System.Windows.Forms.ComboBox()
        Me.BindingSource_Jisya = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox_SEL_Sime2 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox_SEL_Sime1 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox_Furi6 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox_Furi5 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox_Furi4 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_Furi3 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_Furi2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_Furi1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Koment = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_Atesaki = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox_Yubun = New System.Windows.Forms.TextBox()
        Me.TextBox_Code = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox_Tel = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox_Url = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox_Mail = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox_FAX = New System.Windows.Forms.TextBox()
        Me.TextBox_Jyusho3 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox_Jyusho2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Jyusho1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Kaisya_Name = New System.Windows.Forms.TextBox()
        Me.システム = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_DB_BAK_FLG = New System.Windows.Forms.CheckBox()
        Me.BindingSource_System = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox_Login_Sub = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox_Login_Pass = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox_BAN_PASS = New System.Windows.Forms.TextBox()
        Me.TextBox_BAN_ID = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBox_TRAIN_URL = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TextBox_MAP_URL = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_Syouhi_Zei = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TextBox_First_URL = New System.Windows.Forms.TextBox()
        Me.GroupBox_Deb = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Debag = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_DEF_SKILL = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DEF_Sitauke = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DEF_Man = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DEF_Bihin = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DEF_Buai = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DEF_Other = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DEF_Car = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_USE_SKILL = New System.Windows.Forms.CheckBox()
        Me.CheckBox_USE_Sitauke = New System.Windows.Forms.CheckBox()
        Me.CheckBox_USE_Man = New System.Windows.Forms.CheckBox()
        Me.CheckBox_USE_Bihin = New System.Windows.Forms.CheckBox()
        Me.CheckBox_USE_Buai = New System.Windows.Forms.CheckBox()
        Me.CheckBox_USE_Other = New System.Windows.Forms.CheckBox()
        Me.CheckBox_USE_Car = New System.Windows.Forms.CheckBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TableAdapter_J_KAISYA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_KAISYATableAdapter()
        Me.TableAdapter_SYSTEM = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.ZALREVAN_SYSTEMTableAdapter()
        Me.F_SET_TabControl.SuspendLayout()
        Me.画面.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.自社情報.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.BindingSource_Jisya, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.システム.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.BindingSource_System, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox_Deb.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'F_SET_TabControl
        '
        Me.F_SET_TabControl.Controls.Add(Me.画面)
        Me.F_SET_TabControl.Controls.Add(Me.自社情報)
        Me.F_SET_TabControl.Controls.Add(Me.システム)
        Me.F_SET_TabControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.F_SET_TabControl.Location = New System.Drawing.Point(0, 0)
        Me.F_SET_TabControl.Name = "F_SET_TabControl"
        Me.F_SET_TabControl.SelectedIndex = 0
        Me.F_SET_TabControl.Size = New System.Drawing.Size(585, 523)
        Me.F_SET_TabControl.TabIndex = 1
        '
        '画面
        '
        Me.画面.Controls.Add(Me.CheckBox4)
        Me.画面.Controls.Add(Me.CheckBox3)
        Me.画面.Controls.Add(Me.CheckBox2)
        Me.画面.Controls.Add(Me.CheckBox1)
        Me.画面.Controls.Add(Me.GroupBox3)
        Me.画面.Controls.Add(Me.GroupBox2)
        Me.画面.Controls.Add(Me.GroupBox1)
        Me.画面.Location = New System.Drawing.Point(4, 21)
        Me.画面.Name = "画面"
        Me.画面.Padding = New System.Windows.Forms.Padding(3)
        Me.画面.Size = New System.Drawing.Size(577, 498)
        Me.画面.TabIndex = 0
        Me.画面.Text = "画面"
        Me.画面.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(9, 352)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(141, 16)
        Me.CheckBox4.TabIndex = 7
        Me.CheckBox4.Text = "ステータスバーを表示する"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(9, 330)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(125, 16)
        Me.CheckBox3.TabIndex = 6
        Me.CheckBox3.Text = "ツールバーを表示する"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(9, 308)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(199, 16)
        Me.CheckBox2.TabIndex = 5
        Me.CheckBox2.Text = "起動時にダイレクトメニューを表示する"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(9, 286)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(191, 16)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "終了時にウインドの状態を保持する"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 172)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(432, 107)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "背景の模様"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.RadioButton6)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Location = New System.Drawing.Point(35, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(391, 53)
        Me.Panel1.TabIndex = 2
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(114, 30)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(80, 16)
        Me.RadioButton5.TabIndex = 6
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "中央に表示"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(13, 30)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(78, 16)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "並べて表示"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(302, 27)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "参照"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "ファイル名"
        '
        'TextBox3
        '
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3.Location = New System.Drawing.Point(68, 5)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(309, 19)
        Me.TextBox3.TabIndex = 3
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"月毎に自動更新", "ユーザ設定"})
        Me.ComboBox1.Location = New System.Drawing.Point(52, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "表示"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(315, 73)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ウィンドウの色設定"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(176, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "色の変更"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(176, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "色の変更"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(87, 42)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(73, 19)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "SAMPLE"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(87, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(73, 19)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "SAMPLE"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "偶数行"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "奇数行"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(315, 52)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "表示フォントサイズ"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(239, 18)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(51, 16)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "ラージ"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(164, 18)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(60, 16)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "ノーマル"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(87, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "スモール"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "システム"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        '自社情報
        '
        Me.自社情報.Controls.Add(Me.GroupBox7)
        Me.自社情報.Controls.Add(Me.Label16)
        Me.自社情報.Controls.Add(Me.TextBox_Furi6)
        Me.自社情報.Controls.Add(Me.Label15)
        Me.自社情報.Controls.Add(Me.TextBox_Furi5)
        Me.自社情報.Controls.Add(Me.Label14)
        Me.自社情報.Controls.Add(Me.TextBox_Furi4)
        Me.自社情報.Controls.Add(Me.Label13)
        Me.自社情報.Controls.Add(Me.TextBox_Furi3)
        Me.自社情報.Controls.Add(Me.Label12)
        Me.自社情報.Controls.Add(Me.TextBox_Furi2)
        Me.自社情報.Controls.Add(Me.Label11)
        Me.自社情報.Controls.Add(Me.TextBox_Furi1)
        Me.自社情報.Controls.Add(Me.TextBox_Koment)
        Me.自社情報.Controls.Add(Me.Label10)
        Me.自社情報.Controls.Add(Me.Label8)
        Me.自社情報.Controls.Add(Me.Label7)
        Me.自社情報.Controls.Add(Me.TextBox_Atesaki)
        Me.自社情報.Controls.Add(Me.Label6)
        Me.自社情報.Controls.Add(Me.Label19)
        Me.自社情報.Controls.Add(Me.TextBox_Yubun)
        Me.自社情報.Controls.Add(Me.TextBox_Code)
        Me.自社情報.Controls.Add(Me.Label34)
        Me.自社情報.Controls.Add(Me.TextBox_Tel)
        Me.自社情報.Controls.Add(Me.Label24)
        Me.自社情報.Controls.Add(Me.TextBox_Url)
        Me.自社情報.Controls.Add(Me.Label23)
        Me.自社情報.Controls.Add(Me.TextBox_Mail)
        Me.自社情報.Controls.Add(Me.Label21)
        Me.自社情報.Controls.Add(Me.TextBox_FAX)
        Me.自社情報.Controls.Add(Me.TextBox_Jyusho3)
        Me.自社情報.Controls.Add(Me.Label17)
        Me.自社情報.Controls.Add(Me.TextBox_Jyusho2)
        Me.自社情報.Controls.Add(Me.TextBox_Jyusho1)
        Me.自社情報.Controls.Add(Me.Label5)
        Me.自社情報.Controls.Add(Me.TextBox_Kaisya_Name)
        Me.自社情報.Location = New System.Drawing.Point(4, 21)
        Me.自社情報.Name = "自社情報"
        Me.自社情報.Size = New System.Drawing.Size(577, 498)
        Me.自社情報.TabIndex = 2
        Me.自社情報.Text = "自社情報"
        Me.自社情報.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox_SEL_Sime3)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.ComboBox_SEL_Sime2)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.ComboBox_SEL_Sime1)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Location = New System.Drawing.Point(439, 7)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(130, 90)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "社員〆日(複数可)"
        '
        'ComboBox_SEL_Sime3
        '
        Me.ComboBox_SEL_Sime3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "SYAIN_SIME_3", True))
        Me.ComboBox_SEL_Sime3.FormattingEnabled = True
        Me.ComboBox_SEL_Sime3.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_SEL_Sime3.Location = New System.Drawing.Point(44, 60)
        Me.ComboBox_SEL_Sime3.MaxLength = 10
        Me.ComboBox_SEL_Sime3.Name = "ComboBox_SEL_Sime3"
        Me.ComboBox_SEL_Sime3.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_SEL_Sime3.TabIndex = 3
        '
        'BindingSource_Jisya
        '
        Me.BindingSource_Jisya.DataMember = "J_KAISYA"
        Me.BindingSource_Jisya.DataSource = Me.PriviVexDataSet1
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 12)
        Me.Label20.TabIndex = 251
        Me.Label20.Text = "〆3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_SEL_Sime2
        '
        Me.ComboBox_SEL_Sime2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "SYAIN_SIME_2", True))
        Me.ComboBox_SEL_Sime2.FormattingEnabled = True
        Me.ComboBox_SEL_Sime2.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_SEL_Sime2.Location = New System.Drawing.Point(44, 39)
        Me.ComboBox_SEL_Sime2.MaxLength = 10
        Me.ComboBox_SEL_Sime2.Name = "ComboBox_SEL_Sime2"
        Me.ComboBox_SEL_Sime2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_SEL_Sime2.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(15, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 12)
        Me.Label18.TabIndex = 249
        Me.Label18.Text = "〆2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_SEL_Sime1
        '
        Me.ComboBox_SEL_Sime1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "SYAIN_SIME_1", True))
        Me.ComboBox_SEL_Sime1.FormattingEnabled = True
        Me.ComboBox_SEL_Sime1.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_SEL_Sime1.Location = New System.Drawing.Point(44, 18)
        Me.ComboBox_SEL_Sime1.MaxLength = 10
        Me.ComboBox_SEL_Sime1.Name = "ComboBox_SEL_Sime1"
        Me.ComboBox_SEL_Sime1.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_SEL_Sime1.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(15, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 12)
        Me.Label25.TabIndex = 247
        Me.Label25.Text = "〆1"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 393)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 12)
        Me.Label16.TabIndex = 244
        Me.Label16.Text = "振込先6"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Furi6
        '
        Me.TextBox_Furi6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "FURIKOMI_6", True))
        Me.TextBox_Furi6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Furi6.Location = New System.Drawing.Point(65, 390)
        Me.TextBox_Furi6.MaxLength = 100
        Me.TextBox_Furi6.Name = "TextBox_Furi6"
        Me.TextBox_Furi6.Size = New System.Drawing.Size(509, 19)
        Me.TextBox_Furi6.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 368)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 12)
        Me.Label15.TabIndex = 242
        Me.Label15.Text = "振込先5"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Furi5
        '
        Me.TextBox_Furi5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "FURIKOMI_5", True))
        Me.TextBox_Furi5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Furi5.Location = New System.Drawing.Point(65, 365)
        Me.TextBox_Furi5.MaxLength = 100
        Me.TextBox_Furi5.Name = "TextBox_Furi5"
        Me.TextBox_Furi5.Size = New System.Drawing.Size(509, 19)
        Me.TextBox_Furi5.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 343)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 12)
        Me.Label14.TabIndex = 240
        Me.Label14.Text = "振込先4"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Furi4
        '
        Me.TextBox_Furi4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "FURIKOMI_4", True))
        Me.TextBox_Furi4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Furi4.Location = New System.Drawing.Point(65, 340)
        Me.TextBox_Furi4.MaxLength = 100
        Me.TextBox_Furi4.Name = "TextBox_Furi4"
        Me.TextBox_Furi4.Size = New System.Drawing.Size(509, 19)
        Me.TextBox_Furi4.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 318)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 12)
        Me.Label13.TabIndex = 238
        Me.Label13.Text = "振込先3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Furi3
        '
        Me.TextBox_Furi3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "FURIKOMI_3", True))
        Me.TextBox_Furi3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Furi3.Location = New System.Drawing.Point(65, 315)
        Me.TextBox_Furi3.MaxLength = 100
        Me.TextBox_Furi3.Name = "TextBox_Furi3"
        Me.TextBox_Furi3.Size = New System.Drawing.Size(509, 19)
        Me.TextBox_Furi3.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 293)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 12)
        Me.Label12.TabIndex = 236
        Me.Label12.Text = "振込先2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Furi2
        '
        Me.TextBox_Furi2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "FURIKOMI_2", True))
        Me.TextBox_Furi2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Furi2.Location = New System.Drawing.Point(65, 290)
        Me.TextBox_Furi2.MaxLength = 100
        Me.TextBox_Furi2.Name = "TextBox_Furi2"
        Me.TextBox_Furi2.Size = New System.Drawing.Size(509, 19)
        Me.TextBox_Furi2.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 268)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 12)
        Me.Label11.TabIndex = 234
        Me.Label11.Text = "振込先1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Furi1
        '
        Me.TextBox_Furi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Furi1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "FURIKOMI_1", True))
        Me.TextBox_Furi1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Furi1.Location = New System.Drawing.Point(65, 265)
        Me.TextBox_Furi1.MaxLength = 100
        Me.TextBox_Furi1.Name = "TextBox_Furi1"
        Me.TextBox_Furi1.Size = New System.Drawing.Size(509, 19)
        Me.TextBox_Furi1.TabIndex = 11
        '
        'TextBox_Koment
        '
        Me.TextBox_Koment.AcceptsReturn = True
        Me.TextBox_Koment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Koment.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Koment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "BIKOU", True))
        Me.TextBox_Koment.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Koment.Location = New System.Drawing.Point(65, 415)
        Me.TextBox_Koment.Multiline = True
        Me.TextBox_Koment.Name = "TextBox_Koment"
        Me.TextBox_Koment.Size = New System.Drawing.Size(509, 78)
        Me.TextBox_Koment.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 418)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 12)
        Me.Label10.TabIndex = 232
        Me.Label10.Text = "コメント"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(30, 146)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 229
        Me.Label8.Text = "宛先"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 12)
        Me.Label7.TabIndex = 228
        Me.Label7.Text = "住所3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Atesaki
        '
        Me.TextBox_Atesaki.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Atesaki.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "JISTA_ATESAKI", True))
        Me.TextBox_Atesaki.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Atesaki.Location = New System.Drawing.Point(65, 143)
        Me.TextBox_Atesaki.MaxLength = 30
        Me.TextBox_Atesaki.Name = "TextBox_Atesaki"
        Me.TextBox_Atesaki.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Atesaki.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 12)
        Me.Label6.TabIndex = 226
        Me.Label6.Text = "住所1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(24, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 12)
        Me.Label19.TabIndex = 224
        Me.Label19.Text = "〒7桁"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Yubun
        '
        Me.TextBox_Yubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Yubun.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "JISYA_ZIP", True))
        Me.TextBox_Yubun.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Yubun.Location = New System.Drawing.Point(65, 42)
        Me.TextBox_Yubun.MaxLength = 8
        Me.TextBox_Yubun.Name = "TextBox_Yubun"
        Me.TextBox_Yubun.Size = New System.Drawing.Size(57, 19)
        Me.TextBox_Yubun.TabIndex = 2
        Me.TextBox_Yubun.Text = "123-4567"
        '
        'TextBox_Code
        '
        Me.TextBox_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "JISYA_CODE", True))
        Me.TextBox_Code.Enabled = False
        Me.TextBox_Code.Location = New System.Drawing.Point(285, 7)
        Me.TextBox_Code.Name = "TextBox_Code"
        Me.TextBox_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_Code.TabIndex = 223
        Me.TextBox_Code.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(34, 168)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(25, 12)
        Me.Label34.TabIndex = 214
        Me.Label34.Text = "TEL"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tel
        '
        Me.TextBox_Tel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Tel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "TEL", True))
        Me.TextBox_Tel.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Tel.Location = New System.Drawing.Point(65, 165)
        Me.TextBox_Tel.MaxLength = 30
        Me.TextBox_Tel.Name = "TextBox_Tel"
        Me.TextBox_Tel.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Tel.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(32, 243)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 12)
        Me.Label24.TabIndex = 213
        Me.Label24.Text = "URL"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Url
        '
        Me.TextBox_Url.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "KAISYA_URL", True))
        Me.TextBox_Url.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Url.Location = New System.Drawing.Point(65, 240)
        Me.TextBox_Url.MaxLength = 100
        Me.TextBox_Url.Name = "TextBox_Url"
        Me.TextBox_Url.Size = New System.Drawing.Size(509, 19)
        Me.TextBox_Url.TabIndex = 10
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(15, 218)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 12)
        Me.Label23.TabIndex = 212
        Me.Label23.Text = "E-MAIL"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Mail
        '
        Me.TextBox_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "KAISYA_MAIL", True))
        Me.TextBox_Mail.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Mail.Location = New System.Drawing.Point(65, 215)
        Me.TextBox_Mail.MaxLength = 100
        Me.TextBox_Mail.Name = "TextBox_Mail"
        Me.TextBox_Mail.Size = New System.Drawing.Size(509, 19)
        Me.TextBox_Mail.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(28, 193)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 12)
        Me.Label21.TabIndex = 211
        Me.Label21.Text = "FAX"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_FAX
        '
        Me.TextBox_FAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "FAX", True))
        Me.TextBox_FAX.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_FAX.Location = New System.Drawing.Point(65, 190)
        Me.TextBox_FAX.MaxLength = 30
        Me.TextBox_FAX.Name = "TextBox_FAX"
        Me.TextBox_FAX.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_FAX.TabIndex = 8
        '
        'TextBox_Jyusho3
        '
        Me.TextBox_Jyusho3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "JISYA_JYUSYO3", True))
        Me.TextBox_Jyusho3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusho3.Location = New System.Drawing.Point(65, 118)
        Me.TextBox_Jyusho3.MaxLength = 50
        Me.TextBox_Jyusho3.Name = "TextBox_Jyusho3"
        Me.TextBox_Jyusho3.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Jyusho3.TabIndex = 5
        Me.TextBox_Jyusho3.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(24, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 12)
        Me.Label17.TabIndex = 209
        Me.Label17.Text = "住所2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Jyusho2
        '
        Me.TextBox_Jyusho2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Jyusho2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "JISYA_JYUSYO2", True))
        Me.TextBox_Jyusho2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusho2.Location = New System.Drawing.Point(65, 93)
        Me.TextBox_Jyusho2.MaxLength = 50
        Me.TextBox_Jyusho2.Name = "TextBox_Jyusho2"
        Me.TextBox_Jyusho2.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Jyusho2.TabIndex = 4
        Me.TextBox_Jyusho2.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'TextBox_Jyusho1
        '
        Me.TextBox_Jyusho1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Jyusho1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "JISYA_JYUSYO1", True))
        Me.TextBox_Jyusho1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Jyusho1.Location = New System.Drawing.Point(65, 67)
        Me.TextBox_Jyusho1.MaxLength = 50
        Me.TextBox_Jyusho1.Name = "TextBox_Jyusho1"
        Me.TextBox_Jyusho1.Size = New System.Drawing.Size(349, 19)
        Me.TextBox_Jyusho1.TabIndex = 3
        Me.TextBox_Jyusho1.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "会社名"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Kaisya_Name
        '
        Me.TextBox_Kaisya_Name.AcceptsReturn = True
        Me.TextBox_Kaisya_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Kaisya_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Jisya, "JISYA_NAME", True))
        Me.TextBox_Kaisya_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Kaisya_Name.Location = New System.Drawing.Point(65, 7)
        Me.TextBox_Kaisya_Name.Multiline = True
        Me.TextBox_Kaisya_Name.Name = "TextBox_Kaisya_Name"
        Me.TextBox_Kaisya_Name.Size = New System.Drawing.Size(214, 33)
        Me.TextBox_Kaisya_Name.TabIndex = 1
        '
        'システム
        '
        Me.システム.Controls.Add(Me.GroupBox14)
        Me.システム.Controls.Add(Me.GroupBox13)
        Me.システム.Controls.Add(Me.GroupBox12)
        Me.システム.Controls.Add(Me.GroupBox11)
        Me.システム.Controls.Add(Me.GroupBox10)
        Me.システム.Controls.Add(Me.GroupBox9)
        Me.システム.Controls.Add(Me.GroupBox8)
        Me.システム.Controls.Add(Me.GroupBox_Deb)
        Me.システム.Controls.Add(Me.GroupBox5)
        Me.システム.Controls.Add(Me.GroupBox4)
        Me.システム.Location = New System.Drawing.Point(4, 21)
        Me.システム.Name = "システム"
        Me.システム.Padding = New System.Windows.Forms.Padding(3)
        Me.システム.Size = New System.Drawing.Size(577, 498)
        Me.システム.TabIndex = 1
        Me.システム.Text = "システム"
        Me.システム.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckBox_DB_BAK_FLG)
        Me.GroupBox14.Location = New System.Drawing.Point(137, 104)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(147, 40)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "データのバックアップ"
        '
        'CheckBox_DB_BAK_FLG
        '
        Me.CheckBox_DB_BAK_FLG.AutoSize = True
        Me.CheckBox_DB_BAK_FLG.Checked = True
        Me.CheckBox_DB_BAK_FLG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_DB_BAK_FLG.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "DB_BAK_FLG", True))
        Me.CheckBox_DB_BAK_FLG.Location = New System.Drawing.Point(9, 16)
        Me.CheckBox_DB_BAK_FLG.Name = "CheckBox_DB_BAK_FLG"
        Me.CheckBox_DB_BAK_FLG.Size = New System.Drawing.Size(112, 16)
        Me.CheckBox_DB_BAK_FLG.TabIndex = 1
        Me.CheckBox_DB_BAK_FLG.Text = "終了時に保存する"
        Me.CheckBox_DB_BAK_FLG.UseVisualStyleBackColor = True
        '
        'BindingSource_System
        '
        Me.BindingSource_System.DataMember = "ZALREVAN_SYSTEM"
        Me.BindingSource_System.DataSource = Me.PriviVexDataSet1
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.Label29)
        Me.GroupBox13.Controls.Add(Me.TextBox_Login_Sub)
        Me.GroupBox13.Controls.Add(Me.Label28)
        Me.GroupBox13.Controls.Add(Me.TextBox_Login_Pass)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 288)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(563, 40)
        Me.GroupBox13.TabIndex = 8
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "ログインパスワード（設定すると起動時にパスワード入力が必要になります）"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(269, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(83, 12)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "確認パスワード"
        '
        'TextBox_Login_Sub
        '
        Me.TextBox_Login_Sub.BackColor = System.Drawing.Color.White
        Me.TextBox_Login_Sub.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox_Login_Sub.Location = New System.Drawing.Point(358, 15)
        Me.TextBox_Login_Sub.Name = "TextBox_Login_Sub"
        Me.TextBox_Login_Sub.Size = New System.Drawing.Size(181, 19)
        Me.TextBox_Login_Sub.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 12)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "パスワード"
        '
        'TextBox_Login_Pass
        '
        Me.TextBox_Login_Pass.BackColor = System.Drawing.Color.White
        Me.TextBox_Login_Pass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_System, "LOGIN_Pass", True))
        Me.TextBox_Login_Pass.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox_Login_Pass.Location = New System.Drawing.Point(69, 15)
        Me.TextBox_Login_Pass.Name = "TextBox_Login_Pass"
        Me.TextBox_Login_Pass.Size = New System.Drawing.Size(181, 19)
        Me.TextBox_Login_Pass.TabIndex = 1
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.TextBox_BAN_PASS)
        Me.GroupBox12.Controls.Add(Me.TextBox_BAN_ID)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 334)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(563, 40)
        Me.GroupBox12.TabIndex = 9
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "シェアキー設定"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(237, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(57, 12)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "パスワード"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 12)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "ID"
        '
        'TextBox_BAN_PASS
        '
        Me.TextBox_BAN_PASS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_System, "BAN_Pass", True))
        Me.TextBox_BAN_PASS.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_BAN_PASS.Location = New System.Drawing.Point(300, 15)
        Me.TextBox_BAN_PASS.Name = "TextBox_BAN_PASS"
        Me.TextBox_BAN_PASS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_BAN_PASS.Size = New System.Drawing.Size(107, 19)
        Me.TextBox_BAN_PASS.TabIndex = 2
        '
        'TextBox_BAN_ID
        '
        Me.TextBox_BAN_ID.BackColor = System.Drawing.Color.White
        Me.TextBox_BAN_ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_System, "BAN_ID", True))
        Me.TextBox_BAN_ID.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_BAN_ID.Location = New System.Drawing.Point(28, 15)
        Me.TextBox_BAN_ID.Name = "TextBox_BAN_ID"
        Me.TextBox_BAN_ID.ReadOnly = True
        Me.TextBox_BAN_ID.Size = New System.Drawing.Size(181, 19)
        Me.TextBox_BAN_ID.TabIndex = 1
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.TextBox_TRAIN_URL)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 242)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(563, 40)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "路線検索URL"
        '
        'TextBox_TRAIN_URL
        '
        Me.TextBox_TRAIN_URL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_TRAIN_URL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_System, "TRAIN_URL", True))
        Me.TextBox_TRAIN_URL.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_TRAIN_URL.Location = New System.Drawing.Point(13, 16)
        Me.TextBox_TRAIN_URL.Name = "TextBox_TRAIN_URL"
        Me.TextBox_TRAIN_URL.Size = New System.Drawing.Size(544, 19)
        Me.TextBox_TRAIN_URL.TabIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.TextBox_MAP_URL)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 196)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(563, 40)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "地図検索URL"
        '
        'TextBox_MAP_URL
        '
        Me.TextBox_MAP_URL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_MAP_URL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_System, "MAP_URL", True))
        Me.TextBox_MAP_URL.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_MAP_URL.Location = New System.Drawing.Point(13, 16)
        Me.TextBox_MAP_URL.Name = "TextBox_MAP_URL"
        Me.TextBox_MAP_URL.Size = New System.Drawing.Size(544, 19)
        Me.TextBox_MAP_URL.TabIndex = 1
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.TextBox_Syouhi_Zei)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(121, 40)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "消費税（0-100％）"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(59, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 15)
        Me.Label22.TabIndex = 156
        Me.Label22.Text = "%"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Syouhi_Zei
        '
        Me.TextBox_Syouhi_Zei.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_System, "Syohi_Zei", True))
        Me.TextBox_Syouhi_Zei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_Syouhi_Zei.Location = New System.Drawing.Point(13, 15)
        Me.TextBox_Syouhi_Zei.Name = "TextBox_Syouhi_Zei"
        Me.TextBox_Syouhi_Zei.Size = New System.Drawing.Size(40, 19)
        Me.TextBox_Syouhi_Zei.TabIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.TextBox_First_URL)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 150)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(563, 40)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "WEB表示の初期URL"
        '
        'TextBox_First_URL
        '
        Me.TextBox_First_URL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_First_URL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_System, "FIRST_URL", True))
        Me.TextBox_First_URL.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_First_URL.Location = New System.Drawing.Point(13, 16)
        Me.TextBox_First_URL.Name = "TextBox_First_URL"
        Me.TextBox_First_URL.Size = New System.Drawing.Size(544, 19)
        Me.TextBox_First_URL.TabIndex = 1
        '
        'GroupBox_Deb
        '
        Me.GroupBox_Deb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Deb.Controls.Add(Me.CheckBox_Debag)
        Me.GroupBox_Deb.Location = New System.Drawing.Point(424, 435)
        Me.GroupBox_Deb.Name = "GroupBox_Deb"
        Me.GroupBox_Deb.Size = New System.Drawing.Size(147, 48)
        Me.GroupBox_Deb.TabIndex = 20
        Me.GroupBox_Deb.TabStop = False
        Me.GroupBox_Deb.Text = "デバッグ"
        '
        'CheckBox_Debag
        '
        Me.CheckBox_Debag.AutoSize = True
        Me.CheckBox_Debag.Checked = True
        Me.CheckBox_Debag.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Debag.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "USE_FLG_DEBAG", True))
        Me.CheckBox_Debag.Location = New System.Drawing.Point(9, 18)
        Me.CheckBox_Debag.Name = "CheckBox_Debag"
        Me.CheckBox_Debag.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Debag.TabIndex = 205
        Me.CheckBox_Debag.Text = "デバッグモード"
        Me.CheckBox_Debag.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.CheckBox_DEF_SKILL)
        Me.GroupBox5.Controls.Add(Me.CheckBox_DEF_Sitauke)
        Me.GroupBox5.Controls.Add(Me.CheckBox_DEF_Man)
        Me.GroupBox5.Controls.Add(Me.CheckBox_DEF_Bihin)
        Me.GroupBox5.Controls.Add(Me.CheckBox_DEF_Buai)
        Me.GroupBox5.Controls.Add(Me.CheckBox_DEF_Other)
        Me.GroupBox5.Controls.Add(Me.CheckBox_DEF_Car)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 55)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(563, 43)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "初期表示での使用"
        '
        'CheckBox_DEF_SKILL
        '
        Me.CheckBox_DEF_SKILL.AutoSize = True
        Me.CheckBox_DEF_SKILL.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "DEF_FLG_SKILL", True))
        Me.CheckBox_DEF_SKILL.Location = New System.Drawing.Point(129, 18)
        Me.CheckBox_DEF_SKILL.Name = "CheckBox_DEF_SKILL"
        Me.CheckBox_DEF_SKILL.Size = New System.Drawing.Size(53, 16)
        Me.CheckBox_DEF_SKILL.TabIndex = 3
        Me.CheckBox_DEF_SKILL.Text = "スキル"
        Me.CheckBox_DEF_SKILL.UseVisualStyleBackColor = True
        '
        'CheckBox_DEF_Sitauke
        '
        Me.CheckBox_DEF_Sitauke.AutoSize = True
        Me.CheckBox_DEF_Sitauke.Checked = True
        Me.CheckBox_DEF_Sitauke.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_DEF_Sitauke.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "DEF_FLG_SITAUKE", True))
        Me.CheckBox_DEF_Sitauke.Location = New System.Drawing.Point(188, 18)
        Me.CheckBox_DEF_Sitauke.Name = "CheckBox_DEF_Sitauke"
        Me.CheckBox_DEF_Sitauke.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_DEF_Sitauke.TabIndex = 4
        Me.CheckBox_DEF_Sitauke.Text = "下請"
        Me.CheckBox_DEF_Sitauke.UseVisualStyleBackColor = True
        '
        'CheckBox_DEF_Man
        '
        Me.CheckBox_DEF_Man.AutoSize = True
        Me.CheckBox_DEF_Man.Checked = True
        Me.CheckBox_DEF_Man.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_DEF_Man.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "DEF_FLG_SYAIN", True))
        Me.CheckBox_DEF_Man.Location = New System.Drawing.Point(75, 18)
        Me.CheckBox_DEF_Man.Name = "CheckBox_DEF_Man"
        Me.CheckBox_DEF_Man.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_DEF_Man.TabIndex = 2
        Me.CheckBox_DEF_Man.Text = "社員"
        Me.CheckBox_DEF_Man.UseVisualStyleBackColor = True
        '
        'CheckBox_DEF_Bihin
        '
        Me.CheckBox_DEF_Bihin.AutoSize = True
        Me.CheckBox_DEF_Bihin.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "DEF_FLG_BIHIN", True))
        Me.CheckBox_DEF_Bihin.Location = New System.Drawing.Point(250, 18)
        Me.CheckBox_DEF_Bihin.Name = "CheckBox_DEF_Bihin"
        Me.CheckBox_DEF_Bihin.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_DEF_Bihin.TabIndex = 5
        Me.CheckBox_DEF_Bihin.Text = "備品"
        Me.CheckBox_DEF_Bihin.UseVisualStyleBackColor = True
        '
        'CheckBox_DEF_Buai
        '
        Me.CheckBox_DEF_Buai.AutoSize = True
        Me.CheckBox_DEF_Buai.Checked = True
        Me.CheckBox_DEF_Buai.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_DEF_Buai.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "DEF_FLG_BUAI", True))
        Me.CheckBox_DEF_Buai.Location = New System.Drawing.Point(381, 18)
        Me.CheckBox_DEF_Buai.Name = "CheckBox_DEF_Buai"
        Me.CheckBox_DEF_Buai.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_DEF_Buai.TabIndex = 7
        Me.CheckBox_DEF_Buai.Text = "出来高"
        Me.CheckBox_DEF_Buai.UseVisualStyleBackColor = True
        '
        'CheckBox_DEF_Other
        '
        Me.CheckBox_DEF_Other.AutoSize = True
        Me.CheckBox_DEF_Other.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "DEF_FLG_OTHER", True))
        Me.CheckBox_DEF_Other.Location = New System.Drawing.Point(312, 18)
        Me.CheckBox_DEF_Other.Name = "CheckBox_DEF_Other"
        Me.CheckBox_DEF_Other.Size = New System.Drawing.Size(55, 16)
        Me.CheckBox_DEF_Other.TabIndex = 6
        Me.CheckBox_DEF_Other.Text = "その他"
        Me.CheckBox_DEF_Other.UseVisualStyleBackColor = True
        '
        'CheckBox_DEF_Car
        '
        Me.CheckBox_DEF_Car.AutoSize = True
        Me.CheckBox_DEF_Car.Checked = True
        Me.CheckBox_DEF_Car.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_DEF_Car.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "DEF_FLG_CAR", True))
        Me.CheckBox_DEF_Car.Location = New System.Drawing.Point(13, 18)
        Me.CheckBox_DEF_Car.Name = "CheckBox_DEF_Car"
        Me.CheckBox_DEF_Car.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_DEF_Car.TabIndex = 1
        Me.CheckBox_DEF_Car.Text = "車両"
        Me.CheckBox_DEF_Car.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.CheckBox_USE_SKILL)
        Me.GroupBox4.Controls.Add(Me.CheckBox_USE_Sitauke)
        Me.GroupBox4.Controls.Add(Me.CheckBox_USE_Man)
        Me.GroupBox4.Controls.Add(Me.CheckBox_USE_Bihin)
        Me.GroupBox4.Controls.Add(Me.CheckBox_USE_Buai)
        Me.GroupBox4.Controls.Add(Me.CheckBox_USE_Other)
        Me.GroupBox4.Controls.Add(Me.CheckBox_USE_Car)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(563, 43)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "システムで使用するデータ"
        '
        'CheckBox_USE_SKILL
        '
        Me.CheckBox_USE_SKILL.AutoSize = True
        Me.CheckBox_USE_SKILL.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "USE_FLG_SKILL", True))
        Me.CheckBox_USE_SKILL.Location = New System.Drawing.Point(129, 18)
        Me.CheckBox_USE_SKILL.Name = "CheckBox_USE_SKILL"
        Me.CheckBox_USE_SKILL.Size = New System.Drawing.Size(53, 16)
        Me.CheckBox_USE_SKILL.TabIndex = 3
        Me.CheckBox_USE_SKILL.Text = "スキル"
        Me.CheckBox_USE_SKILL.UseVisualStyleBackColor = True
        '
        'CheckBox_USE_Sitauke
        '
        Me.CheckBox_USE_Sitauke.AutoSize = True
        Me.CheckBox_USE_Sitauke.Checked = True
        Me.CheckBox_USE_Sitauke.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_USE_Sitauke.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "USE_FLG_SITAUKE", True))
        Me.CheckBox_USE_Sitauke.Location = New System.Drawing.Point(188, 18)
        Me.CheckBox_USE_Sitauke.Name = "CheckBox_USE_Sitauke"
        Me.CheckBox_USE_Sitauke.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_USE_Sitauke.TabIndex = 4
        Me.CheckBox_USE_Sitauke.Text = "下請"
        Me.CheckBox_USE_Sitauke.UseVisualStyleBackColor = True
        '
        'CheckBox_USE_Man
        '
        Me.CheckBox_USE_Man.AutoSize = True
        Me.CheckBox_USE_Man.Checked = True
        Me.CheckBox_USE_Man.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_USE_Man.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "USE_FLG_SYAIN", True))
        Me.CheckBox_USE_Man.Location = New System.Drawing.Point(75, 18)
        Me.CheckBox_USE_Man.Name = "CheckBox_USE_Man"
        Me.CheckBox_USE_Man.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_USE_Man.TabIndex = 2
        Me.CheckBox_USE_Man.Text = "社員"
        Me.CheckBox_USE_Man.UseVisualStyleBackColor = True
        '
        'CheckBox_USE_Bihin
        '
        Me.CheckBox_USE_Bihin.AutoSize = True
        Me.CheckBox_USE_Bihin.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "USE_FLG_BIHIN", True))
        Me.CheckBox_USE_Bihin.Location = New System.Drawing.Point(250, 18)
        Me.CheckBox_USE_Bihin.Name = "CheckBox_USE_Bihin"
        Me.CheckBox_USE_Bihin.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_USE_Bihin.TabIndex = 5
        Me.CheckBox_USE_Bihin.Text = "備品"
        Me.CheckBox_USE_Bihin.UseVisualStyleBackColor = True
        '
        'CheckBox_USE_Buai
        '
        Me.CheckBox_USE_Buai.AutoSize = True
        Me.CheckBox_USE_Buai.Checked = True
        Me.CheckBox_USE_Buai.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_USE_Buai.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "USE_FLG_BUAI", True))
        Me.CheckBox_USE_Buai.Location = New System.Drawing.Point(381, 18)
        Me.CheckBox_USE_Buai.Name = "CheckBox_USE_Buai"
        Me.CheckBox_USE_Buai.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_USE_Buai.TabIndex = 7
        Me.CheckBox_USE_Buai.Text = "出来高"
        Me.CheckBox_USE_Buai.UseVisualStyleBackColor = True
        '
        'CheckBox_USE_Other
        '
        Me.CheckBox_USE_Other.AutoSize = True
        Me.CheckBox_USE_Other.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "USE_FLG_OTHER", True))
        Me.CheckBox_USE_Other.Location = New System.Drawing.Point(312, 18)
        Me.CheckBox_USE_Other.Name = "CheckBox_USE_Other"
        Me.CheckBox_USE_Other.Size = New System.Drawing.Size(55, 16)
        Me.CheckBox_USE_Other.TabIndex = 6
        Me.CheckBox_USE_Other.Text = "その他"
        Me.CheckBox_USE_Other.UseVisualStyleBackColor = True
        '
        'CheckBox_USE_Car
        '
        Me.CheckBox_USE_Car.AutoSize = True
        Me.CheckBox_USE_Car.Checked = True
        Me.CheckBox_USE_Car.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_USE_Car.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_System, "USE_FLG_CAR", True))
        Me.CheckBox_USE_Car.Location = New System.Drawing.Point(13, 18)
        Me.CheckBox_USE_Car.Name = "CheckBox_USE_Car"
        Me.CheckBox_USE_Car.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_USE_Car.TabIndex = 1
        Me.CheckBox_USE_Car.Text = "車両"
        Me.CheckBox_USE_Car.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(160, 525)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 100
        Me.Button4.Text = "設定"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(251, 525)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 101
        Me.Button5.Text = "キャンセル"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(344, 525)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 102
        Me.Button6.Text = "ヘルプ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TableAdapter_J_KAISYA
        '
        Me.TableAdapter_J_KAISYA.ClearBeforeFill = True
        '
        'TableAdapter_SYSTEM
        '
        Me.TableAdapter_SYSTEM.ClearBeforeFill = True
        '
        'Form_J_SET
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 551)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.F_SET_TabControl)
        Me.Name = "Form_J_SET"
        Me.ShowIcon = False
        Me.Text = "環境設定"
        Me.F_SET_TabControl.ResumeLayout(False)
        Me.画面.ResumeLayout(False)
        Me.画面.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.自社情報.ResumeLayout(False)
        Me.自社情報.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.BindingSource_Jisya, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.システム.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.BindingSource_System, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox_Deb.ResumeLayout(False)
        Me.GroupBox_Deb.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents F_SET_TabControl As System.Windows.Forms.TabControl
    Friend WithEvents 画面 As System.Windows.Forms.TabPage
    Friend WithEvents システム As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents 自社情報 As System.Windows.Forms.TabPage
    Friend WithEvents BindingSource_Jisya As System.Windows.Forms.BindingSource
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents TableAdapter_J_KAISYA As PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_KAISYATableAdapter
    Friend WithEvents TextBox_Kaisya_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tel As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Url As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Mail As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FAX As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Jyusho3 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Jyusho2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Jyusho1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Code As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Furi6 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Furi5 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Furi4 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Furi3 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Furi2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Furi1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Koment As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Atesaki As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Yubun As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_DEF_Man As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DEF_Bihin As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DEF_Buai As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DEF_Other As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DEF_Car As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_USE_Man As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_USE_Bihin As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_USE_Buai As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_USE_Other As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_USE_Car As System.Windows.Forms.CheckBox
    Friend WithEvents BindingSource_System As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_SYSTEM As PRIVIVEX.PRIVIVEXDataSetTableAdapters.ZALREVAN_SYSTEMTableAdapter
    Friend WithEvents CheckBox_DEF_Sitauke As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_USE_Sitauke As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_Deb As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Debag As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_SEL_Sime1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_SEL_Sime3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_SEL_Sime2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_First_URL As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Syouhi_Zei As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_DEF_SKILL As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_USE_SKILL As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox_BAN_PASS As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_BAN_ID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_TRAIN_URL As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_MAP_URL As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Login_Sub As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Login_Pass As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_DB_BAK_FLG As System.Windows.Forms.CheckBox
End Class
