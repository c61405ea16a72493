Partial Class Form_Syohin
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl_Sel = New System.Windows.Forms.TabControl()
        Me.車両 = New System.Windows.Forms.TabPage()
        Me.社員 = New System.Windows.Forms.TabPage()
        Me.スキル = New System.Windows.Forms.TabPage()
        Me.備品 = New System.Windows.Forms.TabPage()
        Me.その他 = New System.Windows.Forms.TabPage()
        Me.出来高 = New System.Windows.Forms.TabPage()
        Me.Panel_Main = New System.Windows.Forms.Panel()
        Me.Button_CSV_Read = New System.Windows.Forms.Button()
        Me.Button_CSV_Write = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox_OYA_CODE = New System.Windows.Forms.TextBox()
        Me.BindingSource_SHO = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet()
        Me.TextBox_SHO_CODE = New System.Windows.Forms.TextBox()
        Me.TextBox_OYA = New System.Windows.Forms.TextBox()
        Me.GroupBox_View_Set = New System.Windows.Forms.GroupBox()
        Me.Button_Up = New System.Windows.Forms.Button()
        Me.Button_Down = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_No_Set = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_MONEY_KAI = New System.Windows.Forms.TextBox()
        Me.TextBox_MONEY_URI = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.CheckBox_Deki_Flg = New System.Windows.Forms.CheckBox()
        Me.ComboBox_SAGYO_NAME2 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox_Yotei_Flg = New System.Windows.Forms.CheckBox()
        Me.Button_Del = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Yasumi_Time = New System.Windows.Forms.ComboBox()
        Me.ComboBox_End_Time = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Start_Time = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox_Jitu_Time = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox_SAGYO_NAME = New System.Windows.Forms.ComboBox()
        Me.ComboBox_SYOHIN_NAME = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox_Day_Class = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox_yotei_Sel = New System.Windows.Forms.CheckBox()
        Me.Button_Add = New System.Windows.Forms.Button()
        Me.DataGridView_Main = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JISYACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPE_S = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OYA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OYA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOHIN_Flg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BUAI_Flg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MONEY_URI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_URI_CyakuCyusi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MONEY_KAI_CyakuCyusi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_KOUSOKU_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_Yasumi_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_S_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEF_E_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox_Cnt = New System.Windows.Forms.TextBox()
        Me.Button_TYPE_COPY = New System.Windows.Forms.Button()
        Me.ComboBox_SAGYO2_SEL = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox_SAGYO1_SEL = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox_SYOHIN_SEL = New System.Windows.Forms.ComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabControl_TYPE = New System.Windows.Forms.TabControl()
        Me.A = New System.Windows.Forms.TabPage()
        Me.B = New System.Windows.Forms.TabPage()
        Me.C = New System.Windows.Forms.TabPage()
        Me.D = New System.Windows.Forms.TabPage()
        Me.E = New System.Windows.Forms.TabPage()
        Me.TableAdapter_J_SYOHIN_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_MSTTableAdapter()
        Me.TabControl_Sel.SuspendLayout()
        Me.Panel_Main.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_View_Set.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabControl_TYPE.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_Sel
        '
        Me.TabControl_Sel.Controls.Add(Me.車両)
        Me.TabControl_Sel.Controls.Add(Me.社員)
        Me.TabControl_Sel.Controls.Add(Me.スキル)
        Me.TabControl_Sel.Controls.Add(Me.備品)
        Me.TabControl_Sel.Controls.Add(Me.その他)
        Me.TabControl_Sel.Controls.Add(Me.出来高)
        Me.TabControl_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_Sel.ItemSize = New System.Drawing.Size(60, 17)
        Me.TabControl_Sel.Location = New System.Drawing.Point(0, 19)
        Me.TabControl_Sel.Name = "TabControl_Sel"
        Me.TabControl_Sel.SelectedIndex = 0
        Me.TabControl_Sel.Size = New System.Drawing.Size(792, 20)
        Me.TabControl_Sel.TabIndex = 2
        '
        '車両
        '
        Me.車両.Location = New System.Drawing.Point(4, 21)
        Me.車両.Name = "車両"
        Me.車両.Size = New System.Drawing.Size(784, 0)
        Me.車両.TabIndex = 11
        Me.車両.Text = "車両"
        Me.車両.UseVisualStyleBackColor = True
        '
        '社員
        '
        Me.社員.Location = New System.Drawing.Point(4, 21)
        Me.社員.Name = "社員"
        Me.社員.Size = New System.Drawing.Size(784, 0)
        Me.社員.TabIndex = 12
        Me.社員.Text = "社員"
        Me.社員.UseVisualStyleBackColor = True
        '
        'スキル
        '
        Me.スキル.Location = New System.Drawing.Point(4, 21)
        Me.スキル.Name = "スキル"
        Me.スキル.Size = New System.Drawing.Size(784, 0)
        Me.スキル.TabIndex = 13
        Me.スキル.Text = "スキル"
        Me.スキル.UseVisualStyleBackColor = True
        '
        '備品
        '
        Me.備品.Location = New System.Drawing.Point(4, 21)
        Me.備品.Name = "備品"
        Me.備品.Size = New System.Drawing.Size(784, 0)
        Me.備品.TabIndex = 14
        Me.備品.Text = "備品"
        Me.備品.UseVisualStyleBackColor = True
        '
        'その他
        '
        Me.その他.Location = New System.Drawing.Point(4, 21)
        Me.その他.Name = "その他"
        Me.その他.Size = New System.Drawing.Size(784, 0)
        Me.その他.TabIndex = 15
        Me.その他.Text = "その他"
        Me.その他.UseVisualStyleBackColor = True
        '
        '出来高
        '
        Me.出来高.Location = New System.Drawing.Point(4, 21)
        Me.出来高.Name = "出来高"
        Me.出来高.Size = New System.Drawing.Size(784, 0)
        Me.出来高.TabIndex = 16
        Me.出来高.Text = "出来高"
        Me.出来高.UseVisualStyleBackColor = True
        '
        'Panel_Main
        '
        Me.Panel_Main.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Main.Controls.Add(Me.Button_CSV_Read)
        Me.Panel_Main.Controls.Add(Me.Button_CSV_Write)
        Me.Panel_Main.Controls.Add(Me.GroupBox1)
        Me.Panel_Main.Controls.Add(Me.GroupBox_View_Set)
        Me.Panel_Main.Controls.Add(Me.GroupBox3)
        Me.Panel_Main.Controls.Add(Me.CheckBox_Deki_Flg)
        Me.Panel_Main.Controls.Add(Me.ComboBox_SAGYO_NAME2)
        Me.Panel_Main.Controls.Add(Me.Label16)
        Me.Panel_Main.Controls.Add(Me.CheckBox_Yotei_Flg)
        Me.Panel_Main.Controls.Add(Me.Button_Del)
        Me.Panel_Main.Controls.Add(Me.GroupBox2)
        Me.Panel_Main.Controls.Add(Me.ComboBox_SAGYO_NAME)
        Me.Panel_Main.Controls.Add(Me.ComboBox_SYOHIN_NAME)
        Me.Panel_Main.Controls.Add(Me.Label7)
        Me.Panel_Main.Controls.Add(Me.ComboBox_Day_Class)
        Me.Panel_Main.Controls.Add(Me.Label8)
        Me.Panel_Main.Controls.Add(Me.Label5)
        Me.Panel_Main.Controls.Add(Me.Button_Save)
        Me.Panel_Main.Controls.Add(Me.Button_Cancel)
        Me.Panel_Main.Controls.Add(Me.Label2)
        Me.Panel_Main.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Main.Enabled = False
        Me.Panel_Main.Location = New System.Drawing.Point(0, 39)
        Me.Panel_Main.Name = "Panel_Main"
        Me.Panel_Main.Size = New System.Drawing.Size(792, 137)
        Me.Panel_Main.TabIndex = 3
        '
        'Button_CSV_Read
        '
        Me.Button_CSV_Read.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_CSV_Read.Location = New System.Drawing.Point(601, 34)
        Me.Button_CSV_Read.Name = "Button_CSV_Read"
        Me.Button_CSV_Read.Size = New System.Drawing.Size(70, 23)
        Me.Button_CSV_Read.TabIndex = 246
        Me.Button_CSV_Read.TabStop = False
        Me.Button_CSV_Read.Text = "CSV読込"
        Me.Button_CSV_Read.UseVisualStyleBackColor = False
        '
        'Button_CSV_Write
        '
        Me.Button_CSV_Write.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_CSV_Write.Location = New System.Drawing.Point(601, 10)
        Me.Button_CSV_Write.Name = "Button_CSV_Write"
        Me.Button_CSV_Write.Size = New System.Drawing.Size(70, 23)
        Me.Button_CSV_Write.TabIndex = 245
        Me.Button_CSV_Write.TabStop = False
        Me.Button_CSV_Write.Text = "CSV保存"
        Me.Button_CSV_Write.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox_OYA_CODE)
        Me.GroupBox1.Controls.Add(Me.TextBox_SHO_CODE)
        Me.GroupBox1.Controls.Add(Me.TextBox_OYA)
        Me.GroupBox1.Location = New System.Drawing.Point(679, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(107, 72)
        Me.GroupBox1.TabIndex = 186
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "デバッグ"
        '
        'TextBox_OYA_CODE
        '
        Me.TextBox_OYA_CODE.BackColor = System.Drawing.Color.White
        Me.TextBox_OYA_CODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "OYA_CODE", True))
        Me.TextBox_OYA_CODE.Location = New System.Drawing.Point(6, 50)
        Me.TextBox_OYA_CODE.Name = "TextBox_OYA_CODE"
        Me.TextBox_OYA_CODE.ReadOnly = True
        Me.TextBox_OYA_CODE.Size = New System.Drawing.Size(91, 19)
        Me.TextBox_OYA_CODE.TabIndex = 186
        Me.TextBox_OYA_CODE.TabStop = False
        '
        'BindingSource_SHO
        '
        Me.BindingSource_SHO.DataMember = "J_SYOHIN_MST"
        Me.BindingSource_SHO.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SHO.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_SHO.Sort = "OYA ASC, SYOHIN_NAME ASC, VIEW_ORDER ASC"
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox_SHO_CODE
        '
        Me.TextBox_SHO_CODE.BackColor = System.Drawing.Color.White
        Me.TextBox_SHO_CODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "SYOHIN_CODE", True))
        Me.TextBox_SHO_CODE.Location = New System.Drawing.Point(6, 12)
        Me.TextBox_SHO_CODE.Name = "TextBox_SHO_CODE"
        Me.TextBox_SHO_CODE.ReadOnly = True
        Me.TextBox_SHO_CODE.Size = New System.Drawing.Size(91, 19)
        Me.TextBox_SHO_CODE.TabIndex = 184
        Me.TextBox_SHO_CODE.TabStop = False
        '
        'TextBox_OYA
        '
        Me.TextBox_OYA.BackColor = System.Drawing.Color.White
        Me.TextBox_OYA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "OYA", True))
        Me.TextBox_OYA.Location = New System.Drawing.Point(6, 31)
        Me.TextBox_OYA.Name = "TextBox_OYA"
        Me.TextBox_OYA.ReadOnly = True
        Me.TextBox_OYA.Size = New System.Drawing.Size(91, 19)
        Me.TextBox_OYA.TabIndex = 185
        Me.TextBox_OYA.TabStop = False
        '
        'GroupBox_View_Set
        '
        Me.GroupBox_View_Set.Controls.Add(Me.Button_Up)
        Me.GroupBox_View_Set.Controls.Add(Me.Button_Down)
        Me.GroupBox_View_Set.Controls.Add(Me.Label4)
        Me.GroupBox_View_Set.Controls.Add(Me.Button_No_Set)
        Me.GroupBox_View_Set.Location = New System.Drawing.Point(602, 63)
        Me.GroupBox_View_Set.Name = "GroupBox_View_Set"
        Me.GroupBox_View_Set.Size = New System.Drawing.Size(176, 68)
        Me.GroupBox_View_Set.TabIndex = 9
        Me.GroupBox_View_Set.TabStop = False
        Me.GroupBox_View_Set.Text = "表示順"
        '
        'Button_Up
        '
        Me.Button_Up.Location = New System.Drawing.Point(38, 17)
        Me.Button_Up.Name = "Button_Up"
        Me.Button_Up.Size = New System.Drawing.Size(52, 23)
        Me.Button_Up.TabIndex = 1
        Me.Button_Up.Text = "↑"
        Me.Button_Up.UseVisualStyleBackColor = True
        '
        'Button_Down
        '
        Me.Button_Down.Location = New System.Drawing.Point(38, 40)
        Me.Button_Down.Name = "Button_Down"
        Me.Button_Down.Size = New System.Drawing.Size(52, 23)
        Me.Button_Down.TabIndex = 2
        Me.Button_Down.Text = "↓"
        Me.Button_Down.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "移動"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_No_Set
        '
        Me.Button_No_Set.Location = New System.Drawing.Point(96, 40)
        Me.Button_No_Set.Name = "Button_No_Set"
        Me.Button_No_Set.Size = New System.Drawing.Size(70, 23)
        Me.Button_No_Set.TabIndex = 3
        Me.Button_No_Set.Text = "再付番"
        Me.Button_No_Set.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TextBox_MONEY_KAI)
        Me.GroupBox3.Controls.Add(Me.TextBox_MONEY_URI)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Location = New System.Drawing.Point(387, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(207, 125)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "単価"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "MONEY_KAI_CyakuCyusi", True))
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox5.Location = New System.Drawing.Point(133, 94)
        Me.TextBox5.MaxLength = 20
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(67, 19)
        Me.TextBox5.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 207
        Me.Label6.Text = "現着中止"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "MONEY_URI_CyakuCyusi", True))
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox6.Location = New System.Drawing.Point(61, 95)
        Me.TextBox6.MaxLength = 20
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(67, 19)
        Me.TextBox6.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(140, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 12)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "買い"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(70, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 12)
        Me.Label21.TabIndex = 203
        Me.Label21.Text = "売り"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 191
        Me.Label9.Text = "基本単価"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_MONEY_KAI
        '
        Me.TextBox_MONEY_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_MONEY_KAI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "MONEY_KAI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox_MONEY_KAI.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_MONEY_KAI.Location = New System.Drawing.Point(133, 30)
        Me.TextBox_MONEY_KAI.MaxLength = 20
        Me.TextBox_MONEY_KAI.Name = "TextBox_MONEY_KAI"
        Me.TextBox_MONEY_KAI.Size = New System.Drawing.Size(67, 19)
        Me.TextBox_MONEY_KAI.TabIndex = 2
        '
        'TextBox_MONEY_URI
        '
        Me.TextBox_MONEY_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_MONEY_URI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "MONEY_URI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox_MONEY_URI.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_MONEY_URI.Location = New System.Drawing.Point(61, 30)
        Me.TextBox_MONEY_URI.MaxLength = 20
        Me.TextBox_MONEY_URI.Name = "TextBox_MONEY_URI"
        Me.TextBox_MONEY_URI.Size = New System.Drawing.Size(67, 19)
        Me.TextBox_MONEY_URI.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "MONEY_KAI_Zan", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(133, 51)
        Me.TextBox1.MaxLength = 20
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(67, 19)
        Me.TextBox1.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "MONEY_URI_Zan", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(61, 52)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(67, 19)
        Me.TextBox2.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 198
        Me.Label10.Text = "残業単価"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "MONEY_KAI_Cikoku", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(133, 72)
        Me.TextBox4.MaxLength = 20
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(67, 19)
        Me.TextBox4.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 202
        Me.Label11.Text = "遅刻単価"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "MONEY_URI_Cikoku", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox3.Location = New System.Drawing.Point(61, 73)
        Me.TextBox3.MaxLength = 20
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(67, 19)
        Me.TextBox3.TabIndex = 5
        '
        'CheckBox_Deki_Flg
        '
        Me.CheckBox_Deki_Flg.AutoSize = True
        Me.CheckBox_Deki_Flg.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_Deki_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_SHO, "BUAI_Flg", True))
        Me.CheckBox_Deki_Flg.Location = New System.Drawing.Point(156, 91)
        Me.CheckBox_Deki_Flg.Name = "CheckBox_Deki_Flg"
        Me.CheckBox_Deki_Flg.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Deki_Flg.TabIndex = 6
        Me.CheckBox_Deki_Flg.Text = "出来高有"
        Me.CheckBox_Deki_Flg.UseVisualStyleBackColor = True
        '
        'ComboBox_SAGYO_NAME2
        '
        Me.ComboBox_SAGYO_NAME2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_SAGYO_NAME2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "SAGYO_NAME2", True))
        Me.ComboBox_SAGYO_NAME2.FormattingEnabled = True
        Me.ComboBox_SAGYO_NAME2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_SAGYO_NAME2.Location = New System.Drawing.Point(79, 68)
        Me.ComboBox_SAGYO_NAME2.MaxLength = 20
        Me.ComboBox_SAGYO_NAME2.Name = "ComboBox_SAGYO_NAME2"
        Me.ComboBox_SAGYO_NAME2.Size = New System.Drawing.Size(181, 20)
        Me.ComboBox_SAGYO_NAME2.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 11)
        Me.Label16.TabIndex = 208
        Me.Label16.Text = "作業2(詳細)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Yotei_Flg
        '
        Me.CheckBox_Yotei_Flg.AutoSize = True
        Me.CheckBox_Yotei_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_SHO, "SYOHIN_Flg", True))
        Me.CheckBox_Yotei_Flg.Location = New System.Drawing.Point(22, 91)
        Me.CheckBox_Yotei_Flg.Name = "CheckBox_Yotei_Flg"
        Me.CheckBox_Yotei_Flg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox_Yotei_Flg.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Yotei_Flg.TabIndex = 5
        Me.CheckBox_Yotei_Flg.Text = "予定表示"
        Me.CheckBox_Yotei_Flg.UseVisualStyleBackColor = True
        '
        'Button_Del
        '
        Me.Button_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Del.Location = New System.Drawing.Point(191, 109)
        Me.Button_Del.Name = "Button_Del"
        Me.Button_Del.Size = New System.Drawing.Size(70, 23)
        Me.Button_Del.TabIndex = 12
        Me.Button_Del.Text = "削除"
        Me.Button_Del.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox_Yasumi_Time)
        Me.GroupBox2.Controls.Add(Me.ComboBox_End_Time)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Start_Time)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Jitu_Time)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(275, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(106, 107)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "時間"
        '
        'ComboBox_Yasumi_Time
        '
        Me.ComboBox_Yasumi_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Yasumi_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "DEF_Yasumi_TIME", True))
        Me.ComboBox_Yasumi_Time.FormattingEnabled = True
        Me.ComboBox_Yasumi_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Yasumi_Time.Location = New System.Drawing.Point(47, 36)
        Me.ComboBox_Yasumi_Time.MaxLength = 5
        Me.ComboBox_Yasumi_Time.Name = "ComboBox_Yasumi_Time"
        Me.ComboBox_Yasumi_Time.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_Yasumi_Time.TabIndex = 2
        Me.ComboBox_Yasumi_Time.Text = "01:00"
        '
        'ComboBox_End_Time
        '
        Me.ComboBox_End_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_End_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "DEF_E_TIME", True))
        Me.ComboBox_End_Time.FormattingEnabled = True
        Me.ComboBox_End_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_End_Time.Location = New System.Drawing.Point(47, 82)
        Me.ComboBox_End_Time.MaxLength = 5
        Me.ComboBox_End_Time.Name = "ComboBox_End_Time"
        Me.ComboBox_End_Time.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_End_Time.TabIndex = 4
        Me.ComboBox_End_Time.Text = "17:00"
        '
        'ComboBox_Start_Time
        '
        Me.ComboBox_Start_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Start_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "DEF_S_TIME", True))
        Me.ComboBox_Start_Time.FormattingEnabled = True
        Me.ComboBox_Start_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Start_Time.Location = New System.Drawing.Point(47, 59)
        Me.ComboBox_Start_Time.MaxLength = 5
        Me.ComboBox_Start_Time.Name = "ComboBox_Start_Time"
        Me.ComboBox_Start_Time.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_Start_Time.TabIndex = 3
        Me.ComboBox_Start_Time.Text = "08:00"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 225
        Me.Label18.Text = "休憩"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 85)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 200
        Me.Label14.Text = "終了"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Jitu_Time
        '
        Me.ComboBox_Jitu_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Jitu_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "DEF_KOUSOKU_TIME", True))
        Me.ComboBox_Jitu_Time.FormattingEnabled = True
        Me.ComboBox_Jitu_Time.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Jitu_Time.Location = New System.Drawing.Point(47, 13)
        Me.ComboBox_Jitu_Time.MaxLength = 5
        Me.ComboBox_Jitu_Time.Name = "ComboBox_Jitu_Time"
        Me.ComboBox_Jitu_Time.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_Jitu_Time.TabIndex = 1
        Me.ComboBox_Jitu_Time.Text = "08:00"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 202
        Me.Label15.Text = "実働"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 63)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 198
        Me.Label13.Text = "開始"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_SAGYO_NAME
        '
        Me.ComboBox_SAGYO_NAME.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_SAGYO_NAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "SAGYO_NAME", True))
        Me.ComboBox_SAGYO_NAME.FormattingEnabled = True
        Me.ComboBox_SAGYO_NAME.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_SAGYO_NAME.Location = New System.Drawing.Point(79, 46)
        Me.ComboBox_SAGYO_NAME.MaxLength = 20
        Me.ComboBox_SAGYO_NAME.Name = "ComboBox_SAGYO_NAME"
        Me.ComboBox_SAGYO_NAME.Size = New System.Drawing.Size(181, 20)
        Me.ComboBox_SAGYO_NAME.TabIndex = 3
        '
        'ComboBox_SYOHIN_NAME
        '
        Me.ComboBox_SYOHIN_NAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_SYOHIN_NAME.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "SYOHIN_NAME", True))
        Me.ComboBox_SYOHIN_NAME.FormattingEnabled = True
        Me.ComboBox_SYOHIN_NAME.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_SYOHIN_NAME.Location = New System.Drawing.Point(79, 24)
        Me.ComboBox_SYOHIN_NAME.MaxLength = 20
        Me.ComboBox_SYOHIN_NAME.Name = "ComboBox_SYOHIN_NAME"
        Me.ComboBox_SYOHIN_NAME.Size = New System.Drawing.Size(181, 20)
        Me.ComboBox_SYOHIN_NAME.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 11)
        Me.Label7.TabIndex = 188
        Me.Label7.Text = "作業(名称)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Day_Class
        '
        Me.ComboBox_Day_Class.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Day_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SHO, "DAY_CLASS", True))
        Me.ComboBox_Day_Class.FormattingEnabled = True
        Me.ComboBox_Day_Class.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Day_Class.Location = New System.Drawing.Point(79, 2)
        Me.ComboBox_Day_Class.MaxLength = 20
        Me.ComboBox_Day_Class.Name = "ComboBox_Day_Class"
        Me.ComboBox_Day_Class.Size = New System.Drawing.Size(81, 20)
        Me.ComboBox_Day_Class.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 183
        Me.Label8.Text = "日付区分"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(166, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 12)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "※時間帯で単価が違う場合は設定"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Save.Location = New System.Drawing.Point(39, 109)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(70, 23)
        Me.Button_Save.TabIndex = 10
        Me.Button_Save.Text = "保存"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Cancel.Location = New System.Drawing.Point(115, 109)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Cancel.TabIndex = 11
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 11)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "商品(管理)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_yotei_Sel
        '
        Me.CheckBox_yotei_Sel.AutoSize = True
        Me.CheckBox_yotei_Sel.Location = New System.Drawing.Point(79, 4)
        Me.CheckBox_yotei_Sel.Name = "CheckBox_yotei_Sel"
        Me.CheckBox_yotei_Sel.Size = New System.Drawing.Size(134, 16)
        Me.CheckBox_yotei_Sel.TabIndex = 1
        Me.CheckBox_yotei_Sel.Text = "予定表示データで絞込"
        Me.CheckBox_yotei_Sel.UseVisualStyleBackColor = True
        '
        'Button_Add
        '
        Me.Button_Add.BackColor = System.Drawing.Color.White
        Me.Button_Add.Location = New System.Drawing.Point(3, 23)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(70, 23)
        Me.Button_Add.TabIndex = 5
        Me.Button_Add.Text = "新規追加"
        Me.Button_Add.UseVisualStyleBackColor = False
        '
        'DataGridView_Main
        '
        Me.DataGridView_Main.AllowUserToAddRows = False
        Me.DataGridView_Main.AllowUserToDeleteRows = False
        Me.DataGridView_Main.AutoGenerateColumns = False
        Me.DataGridView_Main.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Main.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.JISYACODEDataGridViewTextBoxColumn, Me.TYPE_S, Me.SYOHIN_CODE, Me.HISTORY_FLG, Me.ENTRY_DAY, Me.CHANGE_DAY, Me.OYA_CODE, Me.DIVISION_FLG, Me.DAY_CLASS, Me.OYA, Me.SYOHIN_NAME, Me.SAGYO_NAME, Me.SAGYO_NAME2, Me.VIEW_ORDER, Me.SYOHIN_Flg, Me.BUAI_Flg, Me.MONEY_URI, Me.MONEY_URI_Zan, Me.MONEY_URI_Cikoku, Me.MONEY_URI_CyakuCyusi, Me.MONEY_KAI, Me.MONEY_KAI_Zan, Me.MONEY_KAI_Cikoku, Me.MONEY_KAI_CyakuCyusi, Me.DEF_KOUSOKU_TIME, Me.DEF_Yasumi_TIME, Me.DEF_S_TIME, Me.DEF_E_TIME})
        Me.DataGridView_Main.DataSource = Me.BindingSource_SHO
        Me.DataGridView_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Main.Location = New System.Drawing.Point(0, 227)
        Me.DataGridView_Main.MultiSelect = False
        Me.DataGridView_Main.Name = "DataGridView_Main"
        Me.DataGridView_Main.RowHeadersWidth = 15
        Me.DataGridView_Main.RowTemplate.Height = 21
        Me.DataGridView_Main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Main.Size = New System.Drawing.Size(792, 317)
        Me.DataGridView_Main.TabIndex = 5
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn
        '
        Me.JISYACODEDataGridViewTextBoxColumn.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.Name = "JISYACODEDataGridViewTextBoxColumn"
        Me.JISYACODEDataGridViewTextBoxColumn.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn.Width = 78
        '
        'TYPE_S
        '
        Me.TYPE_S.DataPropertyName = "TYPE_S"
        Me.TYPE_S.HeaderText = "TYPE"
        Me.TYPE_S.Name = "TYPE_S"
        Me.TYPE_S.ReadOnly = True
        Me.TYPE_S.Width = 58
        '
        'SYOHIN_CODE
        '
        Me.SYOHIN_CODE.DataPropertyName = "SYOHIN_CODE"
        Me.SYOHIN_CODE.HeaderText = "商品コード"
        Me.SYOHIN_CODE.Name = "SYOHIN_CODE"
        Me.SYOHIN_CODE.ReadOnly = True
        Me.SYOHIN_CODE.Width = 81
        '
        'HISTORY_FLG
        '
        Me.HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.HISTORY_FLG.Name = "HISTORY_FLG"
        Me.HISTORY_FLG.Visible = False
        Me.HISTORY_FLG.Width = 103
        '
        'ENTRY_DAY
        '
        Me.ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.ENTRY_DAY.Name = "ENTRY_DAY"
        Me.ENTRY_DAY.Visible = False
        Me.ENTRY_DAY.Width = 94
        '
        'CHANGE_DAY
        '
        Me.CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.CHANGE_DAY.Name = "CHANGE_DAY"
        Me.CHANGE_DAY.Visible = False
        Me.CHANGE_DAY.Width = 104
        '
        'OYA_CODE
        '
        Me.OYA_CODE.DataPropertyName = "OYA_CODE"
        Me.OYA_CODE.HeaderText = "OYA_CODE"
        Me.OYA_CODE.Name = "OYA_CODE"
        Me.OYA_CODE.Visible = False
        Me.OYA_CODE.Width = 88
        '
        'DIVISION_FLG
        '
        Me.DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.DIVISION_FLG.HeaderText = "使用"
        Me.DIVISION_FLG.Name = "DIVISION_FLG"
        Me.DIVISION_FLG.ReadOnly = True
        Me.DIVISION_FLG.Visible = False
        Me.DIVISION_FLG.Width = 54
        '
        'DAY_CLASS
        '
        Me.DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.DAY_CLASS.HeaderText = "日付区分"
        Me.DAY_CLASS.Name = "DAY_CLASS"
        Me.DAY_CLASS.ReadOnly = True
        Me.DAY_CLASS.Width = 78
        '
        'OYA
        '
        Me.OYA.DataPropertyName = "OYA"
        Me.OYA.HeaderText = "管理"
        Me.OYA.Name = "OYA"
        Me.OYA.ReadOnly = True
        Me.OYA.Width = 54
        '
        'SYOHIN_NAME
        '
        Me.SYOHIN_NAME.DataPropertyName = "SYOHIN_NAME"
        Me.SYOHIN_NAME.HeaderText = "商品名"
        Me.SYOHIN_NAME.Name = "SYOHIN_NAME"
        Me.SYOHIN_NAME.ReadOnly = True
        Me.SYOHIN_NAME.Width = 66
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
        'VIEW_ORDER
        '
        Me.VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.VIEW_ORDER.HeaderText = "表示順"
        Me.VIEW_ORDER.Name = "VIEW_ORDER"
        Me.VIEW_ORDER.ReadOnly = True
        Me.VIEW_ORDER.Width = 66
        '
        'SYOHIN_Flg
        '
        Me.SYOHIN_Flg.DataPropertyName = "SYOHIN_Flg"
        Me.SYOHIN_Flg.HeaderText = "予定表示"
        Me.SYOHIN_Flg.Name = "SYOHIN_Flg"
        Me.SYOHIN_Flg.Width = 59
        '
        'BUAI_Flg
        '
        Me.BUAI_Flg.DataPropertyName = "BUAI_Flg"
        Me.BUAI_Flg.HeaderText = "出来高有"
        Me.BUAI_Flg.Name = "BUAI_Flg"
        Me.BUAI_Flg.Width = 59
        '
        'MONEY_URI
        '
        Me.MONEY_URI.DataPropertyName = "MONEY_URI"
        Me.MONEY_URI.HeaderText = "売金額"
        Me.MONEY_URI.Name = "MONEY_URI"
        Me.MONEY_URI.Width = 66
        '
        'MONEY_URI_Zan
        '
        Me.MONEY_URI_Zan.DataPropertyName = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.HeaderText = "売残業単価"
        Me.MONEY_URI_Zan.Name = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.Width = 90
        '
        'MONEY_URI_Cikoku
        '
        Me.MONEY_URI_Cikoku.DataPropertyName = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.HeaderText = "売遅刻単価"
        Me.MONEY_URI_Cikoku.Name = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.Width = 90
        '
        'MONEY_URI_CyakuCyusi
        '
        Me.MONEY_URI_CyakuCyusi.DataPropertyName = "MONEY_URI_CyakuCyusi"
        Me.MONEY_URI_CyakuCyusi.HeaderText = "売現着中止"
        Me.MONEY_URI_CyakuCyusi.Name = "MONEY_URI_CyakuCyusi"
        Me.MONEY_URI_CyakuCyusi.Width = 90
        '
        'MONEY_KAI
        '
        Me.MONEY_KAI.DataPropertyName = "MONEY_KAI"
        Me.MONEY_KAI.HeaderText = "買金額"
        Me.MONEY_KAI.Name = "MONEY_KAI"
        Me.MONEY_KAI.Width = 66
        '
        'MONEY_KAI_Zan
        '
        Me.MONEY_KAI_Zan.DataPropertyName = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.HeaderText = "買残業単価"
        Me.MONEY_KAI_Zan.Name = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.Width = 90
        '
        'MONEY_KAI_Cikoku
        '
        Me.MONEY_KAI_Cikoku.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.HeaderText = "買遅刻単価"
        Me.MONEY_KAI_Cikoku.Name = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.Width = 90
        '
        'MONEY_KAI_CyakuCyusi
        '
        Me.MONEY_KAI_CyakuCyusi.DataPropertyName = "MONEY_KAI_CyakuCyusi"
        Me.MONEY_KAI_CyakuCyusi.HeaderText = "買現着中止"
        Me.MONEY_KAI_CyakuCyusi.Name = "MONEY_KAI_CyakuCyusi"
        Me.MONEY_KAI_CyakuCyusi.Width = 90
        '
        'DEF_KOUSOKU_TIME
        '
        Me.DEF_KOUSOKU_TIME.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.HeaderText = "実動時間"
        Me.DEF_KOUSOKU_TIME.Name = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.Width = 78
        '
        'DEF_Yasumi_TIME
        '
        Me.DEF_Yasumi_TIME.DataPropertyName = "DEF_Yasumi_TIME"
        Me.DEF_Yasumi_TIME.HeaderText = "休憩時間"
        Me.DEF_Yasumi_TIME.Name = "DEF_Yasumi_TIME"
        Me.DEF_Yasumi_TIME.Width = 78
        '
        'DEF_S_TIME
        '
        Me.DEF_S_TIME.DataPropertyName = "DEF_S_TIME"
        Me.DEF_S_TIME.HeaderText = "開始時間"
        Me.DEF_S_TIME.Name = "DEF_S_TIME"
        Me.DEF_S_TIME.Width = 78
        '
        'DEF_E_TIME
        '
        Me.DEF_E_TIME.DataPropertyName = "DEF_E_TIME"
        Me.DEF_E_TIME.HeaderText = "終了時間"
        Me.DEF_E_TIME.Name = "DEF_E_TIME"
        Me.DEF_E_TIME.Width = 78
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TextBox_Cnt)
        Me.Panel1.Controls.Add(Me.Button_TYPE_COPY)
        Me.Panel1.Controls.Add(Me.ComboBox_SAGYO2_SEL)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.ComboBox_SAGYO1_SEL)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.ComboBox_SYOHIN_SEL)
        Me.Panel1.Controls.Add(Me.CheckBox_yotei_Sel)
        Me.Panel1.Controls.Add(Me.Button_Add)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 176)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 51)
        Me.Panel1.TabIndex = 4
        '
        'TextBox_Cnt
        '
        Me.TextBox_Cnt.BackColor = System.Drawing.Color.White
        Me.TextBox_Cnt.Location = New System.Drawing.Point(4, 2)
        Me.TextBox_Cnt.Name = "TextBox_Cnt"
        Me.TextBox_Cnt.ReadOnly = True
        Me.TextBox_Cnt.Size = New System.Drawing.Size(44, 19)
        Me.TextBox_Cnt.TabIndex = 215
        Me.TextBox_Cnt.TabStop = False
        '
        'Button_TYPE_COPY
        '
        Me.Button_TYPE_COPY.BackColor = System.Drawing.Color.White
        Me.Button_TYPE_COPY.Location = New System.Drawing.Point(79, 23)
        Me.Button_TYPE_COPY.Name = "Button_TYPE_COPY"
        Me.Button_TYPE_COPY.Size = New System.Drawing.Size(130, 23)
        Me.Button_TYPE_COPY.TabIndex = 6
        Me.Button_TYPE_COPY.Text = "単価Aから商品コピー"
        Me.Button_TYPE_COPY.UseVisualStyleBackColor = False
        Me.Button_TYPE_COPY.Visible = False
        '
        'ComboBox_SAGYO2_SEL
        '
        Me.ComboBox_SAGYO2_SEL.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_SAGYO2_SEL.FormattingEnabled = True
        Me.ComboBox_SAGYO2_SEL.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_SAGYO2_SEL.Location = New System.Drawing.Point(651, 2)
        Me.ComboBox_SAGYO2_SEL.MaxLength = 20
        Me.ComboBox_SAGYO2_SEL.Name = "ComboBox_SAGYO2_SEL"
        Me.ComboBox_SAGYO2_SEL.Size = New System.Drawing.Size(119, 20)
        Me.ComboBox_SAGYO2_SEL.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(618, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 11)
        Me.Label20.TabIndex = 213
        Me.Label20.Text = "作業2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_SAGYO1_SEL
        '
        Me.ComboBox_SAGYO1_SEL.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_SAGYO1_SEL.FormattingEnabled = True
        Me.ComboBox_SAGYO1_SEL.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_SAGYO1_SEL.Location = New System.Drawing.Point(490, 2)
        Me.ComboBox_SAGYO1_SEL.MaxLength = 20
        Me.ComboBox_SAGYO1_SEL.Name = "ComboBox_SAGYO1_SEL"
        Me.ComboBox_SAGYO1_SEL.Size = New System.Drawing.Size(119, 20)
        Me.ComboBox_SAGYO1_SEL.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(457, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 11)
        Me.Label19.TabIndex = 211
        Me.Label19.Text = "作業1"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(231, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 11)
        Me.Label17.TabIndex = 211
        Me.Label17.Text = "商品名で絞込"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_SYOHIN_SEL
        '
        Me.ComboBox_SYOHIN_SEL.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_SYOHIN_SEL.FormattingEnabled = True
        Me.ComboBox_SYOHIN_SEL.Location = New System.Drawing.Point(306, 2)
        Me.ComboBox_SYOHIN_SEL.MaxLength = 20
        Me.ComboBox_SYOHIN_SEL.Name = "ComboBox_SYOHIN_SEL"
        Me.ComboBox_SYOHIN_SEL.Size = New System.Drawing.Size(146, 20)
        Me.ComboBox_SYOHIN_SEL.TabIndex = 2
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 544)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 55
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(784, 0)
        Me.TabPage6.TabIndex = 11
        Me.TabPage6.Text = "車両"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(784, 0)
        Me.TabPage7.TabIndex = 12
        Me.TabPage7.Text = "社員"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(784, 0)
        Me.TabPage8.TabIndex = 13
        Me.TabPage8.Text = "スキル"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(784, 0)
        Me.TabPage9.TabIndex = 14
        Me.TabPage9.Text = "備品"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(784, 0)
        Me.TabPage10.TabIndex = 15
        Me.TabPage10.Text = "その他"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 21)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(784, 0)
        Me.TabPage11.TabIndex = 16
        Me.TabPage11.Text = "出来高"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabControl_TYPE
        '
        Me.TabControl_TYPE.Controls.Add(Me.A)
        Me.TabControl_TYPE.Controls.Add(Me.B)
        Me.TabControl_TYPE.Controls.Add(Me.C)
        Me.TabControl_TYPE.Controls.Add(Me.D)
        Me.TabControl_TYPE.Controls.Add(Me.E)
        Me.TabControl_TYPE.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_TYPE.ItemSize = New System.Drawing.Size(60, 17)
        Me.TabControl_TYPE.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_TYPE.Name = "TabControl_TYPE"
        Me.TabControl_TYPE.SelectedIndex = 0
        Me.TabControl_TYPE.Size = New System.Drawing.Size(792, 19)
        Me.TabControl_TYPE.TabIndex = 1
        '
        'A
        '
        Me.A.Location = New System.Drawing.Point(4, 21)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(784, 0)
        Me.A.TabIndex = 11
        Me.A.Text = "A"
        Me.A.UseVisualStyleBackColor = True
        '
        'B
        '
        Me.B.Location = New System.Drawing.Point(4, 21)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(784, 0)
        Me.B.TabIndex = 12
        Me.B.Text = "B"
        Me.B.UseVisualStyleBackColor = True
        '
        'C
        '
        Me.C.Location = New System.Drawing.Point(4, 21)
        Me.C.Name = "C"
        Me.C.Size = New System.Drawing.Size(784, 0)
        Me.C.TabIndex = 13
        Me.C.Text = "C"
        Me.C.UseVisualStyleBackColor = True
        '
        'D
        '
        Me.D.Location = New System.Drawing.Point(4, 21)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(784, 0)
        Me.D.TabIndex = 14
        Me.D.Text = "D"
        Me.D.UseVisualStyleBackColor = True
        '
        'E
        '
        Me.E.Location = New System.Drawing.Point(4, 21)
        Me.E.Name = "E"
        Me.E.Size = New System.Drawing.Size(784, 0)
        Me.E.TabIndex = 15
        Me.E.Text = "E"
        Me.E.UseVisualStyleBackColor = True
        '
        'TableAdapter_J_SYOHIN_MST
        '
        Me.TableAdapter_J_SYOHIN_MST.ClearBeforeFill = True
        '
        'Form_Syohin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.DataGridView_Main)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel_Main)
        Me.Controls.Add(Me.TabControl_Sel)
        Me.Controls.Add(Me.TabControl_TYPE)
        Me.Name = "Form_Syohin"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "商品管理"
        Me.TabControl_Sel.ResumeLayout(False)
        Me.Panel_Main.ResumeLayout(False)
        Me.Panel_Main.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_View_Set.ResumeLayout(False)
        Me.GroupBox_View_Set.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl_TYPE.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
