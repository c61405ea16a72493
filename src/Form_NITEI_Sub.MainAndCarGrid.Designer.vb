Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox_Yotei_cName = New System.Windows.Forms.TextBox()
        Me.Button_Yotei_S5_Cls = New System.Windows.Forms.Button()
        Me.TextBox_Yotei_cCode = New System.Windows.Forms.TextBox()
        Me.Panel_Uke = New System.Windows.Forms.Panel()
        Me.Button_Yotei_Uke = New System.Windows.Forms.Button()
        Me.TextBox_Yotei_Uke_Name = New System.Windows.Forms.TextBox()
        Me.TextBox_Yotei_Uke_Code = New System.Windows.Forms.TextBox()
        Me.ComboBox_Yotei_Bihi_Cnt = New System.Windows.Forms.ComboBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.ComboBox_Yotei_Sya_Cnt = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ComboBox_Yotei_Car_Cnt = New System.Windows.Forms.ComboBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox_Yotei_Sagyo1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Yotei_Oya = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ComboBox_Yotei_eTime = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Yotei_sTime = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Yotei_Sagyo2 = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox_Yotei_Syohin = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.GroupBox_Sagyo = New System.Windows.Forms.GroupBox()
        Me.TableAdapter_J_SYAIN_YOTEI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYAIN_YOTEITableAdapter()
        Me.TableAdapter_J_CAR_YOTEI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_CAR_YOTEITableAdapter()
        Me.TableAdapter_J_BIHIN_MOVE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_BIHIN_MOVETableAdapter()
        Me.TableAdapter_N_BUAI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_BUAITableAdapter()
        Me.TableAdapter_N_OTHER = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_OTHERTableAdapter()
        Me.TableAdapter_NITEI_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.NITEI_MSTTableAdapter()
        Me.TableAdapter_N_SYOHIN = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SYOHINTableAdapter()
        Me.TableAdapter_J_SYOHIN_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_MSTTableAdapter()
        Me.TableAdapter_N_SITAUKE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SITAUKETableAdapter()
        Me.TableAdapter_N_SEIKYU = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SEIKYUTableAdapter()
        Me.TableAdapter_MEISAI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_MEISAITableAdapter()
        Me.StatusStrip_nSub.SuspendLayout()
        Me.TabControl_Sel_Mode.SuspendLayout()
        Me.予定.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Yotei_Sel.SuspendLayout()
        Me.GroupBox_Main_Seikyu.SuspendLayout()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.車両.SuspendLayout()
        Me.GroupBox_Car_Deb.SuspendLayout()
        CType(Me.BindingSource_C_YOTEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Car, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_Car_Sel.SuspendLayout()
        Me.GroupBox_Car_Yotei.SuspendLayout()
        Me.GroupBox_C_End.SuspendLayout()
        Me.社員.SuspendLayout()
        Me.GroupBox_Sya_Deb.SuspendLayout()
        CType(Me.BindingSource_S_YOTEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Sya, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel_Syain.SuspendLayout()
        Me.GroupBox_Sya_Yotei.SuspendLayout()
        Me.GroupBox_S_End.SuspendLayout()
        Me.備品.SuspendLayout()
        Me.GroupBox_BIHI_Deb.SuspendLayout()
        CType(Me.BindingSource_B_Move, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_B_Move, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip_Del_San.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel_Bihin.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox_BI_End.SuspendLayout()
        Me.その他.SuspendLayout()
        Me.GroupBox_Oth_Deb.SuspendLayout()
        CType(Me.BindingSource_N_Other, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Other, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.Panel_Oth_Add.SuspendLayout()
        Me.Panel_Other.SuspendLayout()
        Me.出来高.SuspendLayout()
        CType(Me.DataGridView_N_BUAI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_N_BUAI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Buai_Add.SuspendLayout()
        Me.Panel_Buai.SuspendLayout()
        Me.GroupBox_Deki_Deb.SuspendLayout()
        CType(Me.BindingNavigator_BUAI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_BUAI.SuspendLayout()
        Me.下請.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSource_N_SITAUKE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Sitauke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel_SITAUKE.SuspendLayout()
        Me.GroupBox_Uke_Sagyo.SuspendLayout()
        Me.GroupBox_Uke_End.SuspendLayout()
        Me.請求データ.SuspendLayout()
        CType(Me.DataGridView_Seikyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SEIKYU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.支払データ.SuspendLayout()
        CType(Me.DataGridView_Meisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_MEISAI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.日程MST.SuspendLayout()
        CType(Me.DataGridView_NITEI_MST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.デバッグ.SuspendLayout()
        CType(Me.DataGridView_S_Yotei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_N_SYOHIN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Head.SuspendLayout()
        Me.GroupBox_End.SuspendLayout()
        Me.GroupBox_Sagyo_Min.SuspendLayout()
        Me.Panel_Yotei_Main.SuspendLayout()
        Me.Panel_Yotei.SuspendLayout()
        Me.Panel_Uke.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.GroupBox_Sagyo.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip_nSub
        '
        Me.StatusStrip_nSub.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip_nSub.Location = New System.Drawing.Point(0, 694)
        Me.StatusStrip_nSub.Name = "StatusStrip_nSub"
        Me.StatusStrip_nSub.Size = New System.Drawing.Size(978, 22)
        Me.StatusStrip_nSub.TabIndex = 11
        Me.StatusStrip_nSub.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'RichTextBox_DEV
        '
        Me.RichTextBox_DEV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox_DEV.Location = New System.Drawing.Point(0, 35)
        Me.RichTextBox_DEV.Name = "RichTextBox_DEV"
        Me.RichTextBox_DEV.Size = New System.Drawing.Size(970, 234)
        Me.RichTextBox_DEV.TabIndex = 2
        Me.RichTextBox_DEV.Text = ""
        '
        'TabControl_Sel_Mode
        '
        Me.TabControl_Sel_Mode.Controls.Add(Me.予定)
        Me.TabControl_Sel_Mode.Controls.Add(Me.車両)
        Me.TabControl_Sel_Mode.Controls.Add(Me.社員)
        Me.TabControl_Sel_Mode.Controls.Add(Me.備品)
        Me.TabControl_Sel_Mode.Controls.Add(Me.その他)
        Me.TabControl_Sel_Mode.Controls.Add(Me.出来高)
        Me.TabControl_Sel_Mode.Controls.Add(Me.下請)
        Me.TabControl_Sel_Mode.Controls.Add(Me.請求データ)
        Me.TabControl_Sel_Mode.Controls.Add(Me.支払データ)
        Me.TabControl_Sel_Mode.Controls.Add(Me.日程MST)
        Me.TabControl_Sel_Mode.Controls.Add(Me.デバッグ)
        Me.TabControl_Sel_Mode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_Sel_Mode.Location = New System.Drawing.Point(0, 400)
        Me.TabControl_Sel_Mode.Name = "TabControl_Sel_Mode"
        Me.TabControl_Sel_Mode.SelectedIndex = 0
        Me.TabControl_Sel_Mode.Size = New System.Drawing.Size(978, 294)
        Me.TabControl_Sel_Mode.TabIndex = 2
        '
        '予定
        '
        Me.予定.Controls.Add(Me.Label62)
        Me.予定.Controls.Add(Me.ComboBox_Yotei_Sel)
        Me.予定.Controls.Add(Me.GroupBox3)
        Me.予定.Controls.Add(Me.DataGridView_Main)
        Me.予定.Controls.Add(Me.TabControl_Yotei_Sel)
        Me.予定.Controls.Add(Me.GroupBox_Main_Seikyu)
        Me.予定.Controls.Add(Me.RichTextBox_Bikou)
        Me.予定.ForeColor = System.Drawing.SystemColors.ControlText
        Me.予定.Location = New System.Drawing.Point(4, 21)
        Me.予定.Name = "予定"
        Me.予定.Size = New System.Drawing.Size(970, 269)
        Me.予定.TabIndex = 6
        Me.予定.Text = "予定"
        Me.予定.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(914, 54)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 12)
        Me.Label62.TabIndex = 210
        Me.Label62.Text = "備考"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Yotei_Sel
        '
        Me.ComboBox_Yotei_Sel.FormattingEnabled = True
        Me.ComboBox_Yotei_Sel.Location = New System.Drawing.Point(3, 29)
        Me.ComboBox_Yotei_Sel.Name = "ComboBox_Yotei_Sel"
        Me.ComboBox_Yotei_Sel.Size = New System.Drawing.Size(163, 20)
        Me.ComboBox_Yotei_Sel.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.TextBox_S_ADD_Sagyo)
        Me.GroupBox3.Controls.Add(Me.Label77)
        Me.GroupBox3.Controls.Add(Me.TextBox_S_ADD_Syohin)
        Me.GroupBox3.Controls.Add(Me.Label76)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.Button_S_ADD)
        Me.GroupBox3.Controls.Add(Me.ComboBox_S_ADD_Bunrui)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 221)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(474, 44)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "例外商品の追加(通常商品とは別データです)"
        '
        'TextBox_S_ADD_Sagyo
        '
        Me.TextBox_S_ADD_Sagyo.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_S_ADD_Sagyo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_S_ADD_Sagyo.Location = New System.Drawing.Point(302, 15)
        Me.TextBox_S_ADD_Sagyo.MaxLength = 7
        Me.TextBox_S_ADD_Sagyo.Name = "TextBox_S_ADD_Sagyo"
        Me.TextBox_S_ADD_Sagyo.Size = New System.Drawing.Size(93, 19)
        Me.TextBox_S_ADD_Sagyo.TabIndex = 3
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(262, 18)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(41, 12)
        Me.Label77.TabIndex = 228
        Me.Label77.Text = "作業名"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_S_ADD_Syohin
        '
        Me.TextBox_S_ADD_Syohin.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_S_ADD_Syohin.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_S_ADD_Syohin.Location = New System.Drawing.Point(167, 15)
        Me.TextBox_S_ADD_Syohin.MaxLength = 7
        Me.TextBox_S_ADD_Syohin.Name = "TextBox_S_ADD_Syohin"
        Me.TextBox_S_ADD_Syohin.Size = New System.Drawing.Size(93, 19)
        Me.TextBox_S_ADD_Syohin.TabIndex = 2
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(126, 18)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(41, 12)
        Me.Label76.TabIndex = 226
        Me.Label76.Text = "商品名"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(4, 21)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(29, 12)
        Me.Label75.TabIndex = 225
        Me.Label75.Text = "分類"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_S_ADD
        '
        Me.Button_S_ADD.BackColor = System.Drawing.Color.White
        Me.Button_S_ADD.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_S_ADD.Location = New System.Drawing.Point(424, 14)
        Me.Button_S_ADD.Name = "Button_S_ADD"
        Me.Button_S_ADD.Size = New System.Drawing.Size(37, 20)
        Me.Button_S_ADD.TabIndex = 4
        Me.Button_S_ADD.Text = "追加"
        Me.Button_S_ADD.UseVisualStyleBackColor = False
        '
        'ComboBox_S_ADD_Bunrui
        '
        Me.ComboBox_S_ADD_Bunrui.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_S_ADD_Bunrui.FormattingEnabled = True
        Me.ComboBox_S_ADD_Bunrui.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_S_ADD_Bunrui.Location = New System.Drawing.Point(34, 15)
        Me.ComboBox_S_ADD_Bunrui.MaxLength = 20
        Me.ComboBox_S_ADD_Bunrui.Name = "ComboBox_S_ADD_Bunrui"
        Me.ComboBox_S_ADD_Bunrui.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox_S_ADD_Bunrui.TabIndex = 1
        '
        'DataGridView_Main
        '
        Me.DataGridView_Main.AllowUserToAddRows = False
        Me.DataGridView_Main.AllowUserToDeleteRows = False
        Me.DataGridView_Main.AllowUserToOrderColumns = True
        Me.DataGridView_Main.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Main.AutoGenerateColumns = False
        Me.DataGridView_Main.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Main.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.ENTRY_DAY, Me.CHANGE_DAY, Me.SYOHIN_CODE, Me.OYA, Me.OYA_CODE, Me.DAY_CLASS, Me.VIEW_ORDER, Me.SYOHIN_NAME, Me.SAGYO_NAME, Me.MONEY_KAI, Me.MONEY_URI, Me.MONEY_KAI_Zan, Me.MONEY_URI_Zan, Me.MONEY_KAI_Cikoku, Me.MONEY_URI_Cikoku, Me.DEF_S_TIME, Me.DEF_E_TIME, Me.DEF_KOUSOKU_TIME})
        Me.DataGridView_Main.DataSource = Me.BindingSource_SHO
        Me.DataGridView_Main.Location = New System.Drawing.Point(3, 50)
        Me.DataGridView_Main.MultiSelect = False
        Me.DataGridView_Main.Name = "DataGridView_Main"
        Me.DataGridView_Main.ReadOnly = True
        Me.DataGridView_Main.RowHeadersWidth = 20
        Me.DataGridView_Main.RowTemplate.Height = 21
        Me.DataGridView_Main.Size = New System.Drawing.Size(474, 169)
        Me.DataGridView_Main.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 22
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "JISYA_CODE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 78
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "HISTORY_FLG"
        Me.DataGridViewTextBoxColumn5.HeaderText = "HISTORY_FLG"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 84
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DIVISION_FLG"
        Me.DataGridViewTextBoxColumn6.HeaderText = "使用"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 35
        '
        'ENTRY_DAY
        '
        Me.ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.ENTRY_DAY.Name = "ENTRY_DAY"
        Me.ENTRY_DAY.ReadOnly = True
        Me.ENTRY_DAY.Visible = False
        Me.ENTRY_DAY.Width = 75
        '
        'CHANGE_DAY
        '
        Me.CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.CHANGE_DAY.Name = "CHANGE_DAY"
        Me.CHANGE_DAY.ReadOnly = True
        Me.CHANGE_DAY.Visible = False
        Me.CHANGE_DAY.Width = 85
        '
        'SYOHIN_CODE
        '
        Me.SYOHIN_CODE.DataPropertyName = "SYOHIN_CODE"
        Me.SYOHIN_CODE.HeaderText = "管理コード"
        Me.SYOHIN_CODE.Name = "SYOHIN_CODE"
        Me.SYOHIN_CODE.ReadOnly = True
        Me.SYOHIN_CODE.Visible = False
        Me.SYOHIN_CODE.Width = 62
        '
        'OYA
        '
        Me.OYA.DataPropertyName = "OYA"
        Me.OYA.HeaderText = "分類"
        Me.OYA.Name = "OYA"
        Me.OYA.ReadOnly = True
        Me.OYA.Width = 54
        '
        'OYA_CODE
        '
        Me.OYA_CODE.DataPropertyName = "OYA_CODE"
        Me.OYA_CODE.HeaderText = "OYA_CODE"
        Me.OYA_CODE.Name = "OYA_CODE"
        Me.OYA_CODE.ReadOnly = True
        Me.OYA_CODE.Visible = False
        Me.OYA_CODE.Width = 88
        '
        'DAY_CLASS
        '
        Me.DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.DAY_CLASS.HeaderText = "日区分"
        Me.DAY_CLASS.Name = "DAY_CLASS"
        Me.DAY_CLASS.ReadOnly = True
        Me.DAY_CLASS.Width = 66
        '
        'VIEW_ORDER
        '
        Me.VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.VIEW_ORDER.HeaderText = "表示順"
        Me.VIEW_ORDER.Name = "VIEW_ORDER"
        Me.VIEW_ORDER.ReadOnly = True
        Me.VIEW_ORDER.Visible = False
        Me.VIEW_ORDER.Width = 66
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
        'MONEY_KAI
        '
        Me.MONEY_KAI.DataPropertyName = "MONEY_KAI"
        Me.MONEY_KAI.HeaderText = "買"
        Me.MONEY_KAI.Name = "MONEY_KAI"
        Me.MONEY_KAI.ReadOnly = True
        Me.MONEY_KAI.Visible = False
        Me.MONEY_KAI.Width = 42
        '
        'MONEY_URI
        '
        Me.MONEY_URI.DataPropertyName = "MONEY_URI"
        Me.MONEY_URI.HeaderText = "売"
        Me.MONEY_URI.Name = "MONEY_URI"
        Me.MONEY_URI.ReadOnly = True
        Me.MONEY_URI.Visible = False
        Me.MONEY_URI.Width = 42
        '
        'MONEY_KAI_Zan
        '
        Me.MONEY_KAI_Zan.DataPropertyName = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.HeaderText = "買残業単価"
        Me.MONEY_KAI_Zan.Name = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.ReadOnly = True
        Me.MONEY_KAI_Zan.Visible = False
        Me.MONEY_KAI_Zan.Width = 90
        '
        'MONEY_URI_Zan
        '
        Me.MONEY_URI_Zan.DataPropertyName = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.HeaderText = "売残業単価"
        Me.MONEY_URI_Zan.Name = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.ReadOnly = True
        Me.MONEY_URI_Zan.Visible = False
        Me.MONEY_URI_Zan.Width = 90
        '
        'MONEY_KAI_Cikoku
        '
        Me.MONEY_KAI_Cikoku.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.HeaderText = "買遅刻単価"
        Me.MONEY_KAI_Cikoku.Name = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.ReadOnly = True
        Me.MONEY_KAI_Cikoku.Visible = False
        Me.MONEY_KAI_Cikoku.Width = 90
        '
        'MONEY_URI_Cikoku
        '
        Me.MONEY_URI_Cikoku.DataPropertyName = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.HeaderText = "売遅刻単価"
        Me.MONEY_URI_Cikoku.Name = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.ReadOnly = True
        Me.MONEY_URI_Cikoku.Visible = False
        Me.MONEY_URI_Cikoku.Width = 90
        '
        'DEF_S_TIME
        '
        Me.DEF_S_TIME.DataPropertyName = "DEF_S_TIME"
        Me.DEF_S_TIME.HeaderText = "開始時間"
        Me.DEF_S_TIME.Name = "DEF_S_TIME"
        Me.DEF_S_TIME.ReadOnly = True
        Me.DEF_S_TIME.Visible = False
        Me.DEF_S_TIME.Width = 78
        '
        'DEF_E_TIME
        '
        Me.DEF_E_TIME.DataPropertyName = "DEF_E_TIME"
        Me.DEF_E_TIME.HeaderText = "終了時間"
        Me.DEF_E_TIME.Name = "DEF_E_TIME"
        Me.DEF_E_TIME.ReadOnly = True
        Me.DEF_E_TIME.Visible = False
        Me.DEF_E_TIME.Width = 78
        '
        'DEF_KOUSOKU_TIME
        '
        Me.DEF_KOUSOKU_TIME.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.HeaderText = "拘束時間"
        Me.DEF_KOUSOKU_TIME.Name = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.ReadOnly = True
        Me.DEF_KOUSOKU_TIME.Visible = False
        Me.DEF_KOUSOKU_TIME.Width = 78
        '
        'BindingSource_SHO
        '
        Me.BindingSource_SHO.DataMember = "J_SYOHIN_MST"
        Me.BindingSource_SHO.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SHO.Filter = "HISTORY_FLG='0' And DIVISION_FLG='0' And SYOHIN_FLG=True And Type_S='A'"
        Me.BindingSource_SHO.Sort = "DAY_CLASS ASC, OYA ASC, SYOHIN_NAME ASC, SAGYO_NAME ASC"
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl_Yotei_Sel
        '
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage18)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage22)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage23)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage24)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage25)
        Me.TabControl_Yotei_Sel.Controls.Add(Me.TabPage1)
        Me.TabControl_Yotei_Sel.ItemSize = New System.Drawing.Size(60, 17)
        Me.TabControl_Yotei_Sel.Location = New System.Drawing.Point(3, 2)
        Me.TabControl_Yotei_Sel.Multiline = True
        Me.TabControl_Yotei_Sel.Name = "TabControl_Yotei_Sel"
        Me.TabControl_Yotei_Sel.SelectedIndex = 0
        Me.TabControl_Yotei_Sel.Size = New System.Drawing.Size(436, 25)
        Me.TabControl_Yotei_Sel.TabIndex = 1
        '
        'TabPage18
        '
        Me.TabPage18.Location = New System.Drawing.Point(4, 21)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(428, 0)
        Me.TabPage18.TabIndex = 11
        Me.TabPage18.Text = "車両"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Location = New System.Drawing.Point(4, 21)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(428, 0)
        Me.TabPage22.TabIndex = 12
        Me.TabPage22.Text = "社員"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Location = New System.Drawing.Point(4, 21)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(428, 0)
        Me.TabPage23.TabIndex = 13
        Me.TabPage23.Text = "スキル"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Location = New System.Drawing.Point(4, 21)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(428, 0)
        Me.TabPage24.TabIndex = 14
        Me.TabPage24.Text = "備品"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Location = New System.Drawing.Point(4, 21)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(428, 0)
        Me.TabPage25.TabIndex = 15
        Me.TabPage25.Text = "その他"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(428, 0)
        Me.TabPage1.TabIndex = 16
        Me.TabPage1.Text = "出来高"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox_Main_Seikyu
        '
        Me.GroupBox_Main_Seikyu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Main_Seikyu.Controls.Add(Me.Label68)
        Me.GroupBox_Main_Seikyu.Controls.Add(Me.RichTextBox_SEIKYU_KOMENTO)
        Me.GroupBox_Main_Seikyu.Location = New System.Drawing.Point(485, 133)
        Me.GroupBox_Main_Seikyu.Name = "GroupBox_Main_Seikyu"
        Me.GroupBox_Main_Seikyu.Size = New System.Drawing.Size(468, 139)
        Me.GroupBox_Main_Seikyu.TabIndex = 6
        Me.GroupBox_Main_Seikyu.TabStop = False
        Me.GroupBox_Main_Seikyu.Text = "終了時状況"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(8, 15)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(167, 12)
        Me.Label68.TabIndex = 212
        Me.Label68.Text = "コメント(請求書に追加記載します)"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RichTextBox_SEIKYU_KOMENTO
        '
        Me.RichTextBox_SEIKYU_KOMENTO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox_SEIKYU_KOMENTO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox_SEIKYU_KOMENTO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "SEIKYU_KOMENTO", True))
        Me.RichTextBox_SEIKYU_KOMENTO.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox_SEIKYU_KOMENTO.Location = New System.Drawing.Point(6, 36)
        Me.RichTextBox_SEIKYU_KOMENTO.Name = "RichTextBox_SEIKYU_KOMENTO"
        Me.RichTextBox_SEIKYU_KOMENTO.Size = New System.Drawing.Size(456, 97)
        Me.RichTextBox_SEIKYU_KOMENTO.TabIndex = 1
        Me.RichTextBox_SEIKYU_KOMENTO.Text = ""
        '
        'BindingSource_NITEI_MST
        '
        Me.BindingSource_NITEI_MST.DataMember = "NITEI_MST"
        Me.BindingSource_NITEI_MST.DataSource = Me.PriviVexDataSet1
        '
        'RichTextBox_Bikou
        '
        Me.RichTextBox_Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox_Bikou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox_Bikou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_GENBA_BIKOU", True))
        Me.RichTextBox_Bikou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox_Bikou.Location = New System.Drawing.Point(483, 50)
        Me.RichTextBox_Bikou.Name = "RichTextBox_Bikou"
        Me.RichTextBox_Bikou.Size = New System.Drawing.Size(464, 77)
        Me.RichTextBox_Bikou.TabIndex = 5
        Me.RichTextBox_Bikou.Text = ""
        '
        '車両
        '
        Me.車両.Controls.Add(Me.GroupBox_Car_Deb)
        Me.車両.Controls.Add(Me.DataGridView_Car)
        Me.車両.Controls.Add(Me.Panel1)
        Me.車両.Controls.Add(Me.Panel_Car_Sel)
        Me.車両.Location = New System.Drawing.Point(4, 21)
        Me.車両.Name = "車両"
        Me.車両.Size = New System.Drawing.Size(970, 269)
        Me.車両.TabIndex = 0
        Me.車両.Text = "車両"
        Me.車両.UseVisualStyleBackColor = True
        '
        'GroupBox_Car_Deb
        '
        Me.GroupBox_Car_Deb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Car_Deb.Controls.Add(Me.TextBox_C_NITEI_CODE)
        Me.GroupBox_Car_Deb.Controls.Add(Me.TextBox_C_Day_Class)
        Me.GroupBox_Car_Deb.Controls.Add(Me.TextBox_C_Genba_Code)
        Me.GroupBox_Car_Deb.Controls.Add(Me.TextBox_C_Torihiki_Code)
        Me.GroupBox_Car_Deb.Controls.Add(Me.TextBox_Car_Code)
        Me.GroupBox_Car_Deb.Controls.Add(Me.TextBox_C_Set_Day)
        Me.GroupBox_Car_Deb.Location = New System.Drawing.Point(745, 198)
        Me.GroupBox_Car_Deb.Name = "GroupBox_Car_Deb"
        Me.GroupBox_Car_Deb.Size = New System.Drawing.Size(225, 67)
        Me.GroupBox_Car_Deb.TabIndex = 212
        Me.GroupBox_Car_Deb.TabStop = False
        Me.GroupBox_Car_Deb.Text = "車両"
        '
        'TextBox_C_NITEI_CODE
        '
        Me.TextBox_C_NITEI_CODE.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_NITEI_CODE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "NITEI_CODE", True))
        Me.TextBox_C_NITEI_CODE.Enabled = False
        Me.TextBox_C_NITEI_CODE.Location = New System.Drawing.Point(6, 18)
        Me.TextBox_C_NITEI_CODE.Name = "TextBox_C_NITEI_CODE"
        Me.TextBox_C_NITEI_CODE.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_C_NITEI_CODE.TabIndex = 209
        Me.TextBox_C_NITEI_CODE.TabStop = False
        '
        'BindingSource_C_YOTEI
        '
        Me.BindingSource_C_YOTEI.DataMember = "J_CAR_YOTEI"
        Me.BindingSource_C_YOTEI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_C_YOTEI.Filter = ""
        Me.BindingSource_C_YOTEI.Sort = "SET_DAY ASC, CAR_TYPE ASC, CAR_NO ASC"
        '
        'TextBox_C_Day_Class
        '
        Me.TextBox_C_Day_Class.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_Day_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "SY_DAY_CLASS", True))
        Me.TextBox_C_Day_Class.Enabled = False
        Me.TextBox_C_Day_Class.Location = New System.Drawing.Point(78, 40)
        Me.TextBox_C_Day_Class.Name = "TextBox_C_Day_Class"
        Me.TextBox_C_Day_Class.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_C_Day_Class.TabIndex = 211
        Me.TextBox_C_Day_Class.TabStop = False
        '
        'TextBox_C_Genba_Code
        '
        Me.TextBox_C_Genba_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_Genba_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "N_GENBA_CODE", True))
        Me.TextBox_C_Genba_Code.Enabled = False
        Me.TextBox_C_Genba_Code.Location = New System.Drawing.Point(150, 18)
        Me.TextBox_C_Genba_Code.Name = "TextBox_C_Genba_Code"
        Me.TextBox_C_Genba_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_C_Genba_Code.TabIndex = 208
        Me.TextBox_C_Genba_Code.TabStop = False
        '
        'TextBox_C_Torihiki_Code
        '
        Me.TextBox_C_Torihiki_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "N_TORIHIKI_CODE", True))
        Me.TextBox_C_Torihiki_Code.Enabled = False
        Me.TextBox_C_Torihiki_Code.Location = New System.Drawing.Point(78, 18)
        Me.TextBox_C_Torihiki_Code.Name = "TextBox_C_Torihiki_Code"
        Me.TextBox_C_Torihiki_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_C_Torihiki_Code.TabIndex = 207
        Me.TextBox_C_Torihiki_Code.TabStop = False
        '
        'TextBox_Car_Code
        '
        Me.TextBox_Car_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Car_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "CAR_CODE", True))
        Me.TextBox_Car_Code.Enabled = False
        Me.TextBox_Car_Code.Location = New System.Drawing.Point(150, 40)
        Me.TextBox_Car_Code.Name = "TextBox_Car_Code"
        Me.TextBox_Car_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_Car_Code.TabIndex = 195
        Me.TextBox_Car_Code.TabStop = False
        '
        'TextBox_C_Set_Day
        '
        Me.TextBox_C_Set_Day.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_C_Set_Day.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_C_YOTEI, "SET_DAY", True))
        Me.TextBox_C_Set_Day.Enabled = False
        Me.TextBox_C_Set_Day.Location = New System.Drawing.Point(6, 40)
        Me.TextBox_C_Set_Day.Name = "TextBox_C_Set_Day"
        Me.TextBox_C_Set_Day.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_C_Set_Day.TabIndex = 210
        Me.TextBox_C_Set_Day.TabStop = False
        '
        'DataGridView_Car
        '
        Me.DataGridView_Car.AllowUserToAddRows = False
        Me.DataGridView_Car.AllowUserToDeleteRows = False
        Me.DataGridView_Car.AllowUserToOrderColumns = True
        Me.DataGridView_Car.AutoGenerateColumns = False
        Me.DataGridView_Car.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Car.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Car.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CY_ID, Me.YC_HISTORY_FLG, Me.YC_DIVISION_FLG, Me.CAR_TYPE, Me.CAR_NAME, Me.SAGYO_NAME2, Me.CAR_NO, Me.YC_CAR_CODE, Me.SET_DAY, Me.SY_DAY_CLASS, Me.SY_YOTEI_FLG1, Me.SY_DAY_BIKOU, Me.NCY_NITEI_CODE, Me.NCY_TORIHIKI_CODE, Me.NCY_GENBA_CODE, Me.CAR_END_FLG, Me.END_STATE, Me.CAR_SHIME_FLG, Me.JITU_TIME_START, Me.JITU_TIME_END, Me.C_JITU_TIME_KYUKEI, Me.CHIKOKU_TIME, Me.ZANGYO_TIME, Me.C_JITU_URI, Me.C_JITU_KAI, Me.NCY_TIME_START, Me.NCY_TIME_END})
        Me.DataGridView_Car.ContextMenuStrip = Me.ContextMenuStrip3
        Me.DataGridView_Car.DataSource = Me.BindingSource_C_YOTEI
        Me.DataGridView_Car.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Car.Location = New System.Drawing.Point(0, 163)
        Me.DataGridView_Car.MultiSelect = False
        Me.DataGridView_Car.Name = "DataGridView_Car"
        Me.DataGridView_Car.ReadOnly = True
        Me.DataGridView_Car.RowHeadersWidth = 15
        Me.DataGridView_Car.RowTemplate.Height = 21
        Me.DataGridView_Car.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Car.Size = New System.Drawing.Size(970, 106)
        Me.DataGridView_Car.TabIndex = 3
        '
        'CY_ID
        '
        Me.CY_ID.DataPropertyName = "ID"
        Me.CY_ID.HeaderText = "ID"
        Me.CY_ID.Name = "CY_ID"
        Me.CY_ID.ReadOnly = True
        Me.CY_ID.Width = 41
        '
        'YC_HISTORY_FLG
        '
        Me.YC_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.YC_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.YC_HISTORY_FLG.Name = "YC_HISTORY_FLG"
        Me.YC_HISTORY_FLG.ReadOnly = True
        Me.YC_HISTORY_FLG.Visible = False
        Me.YC_HISTORY_FLG.Width = 103
        '
        'YC_DIVISION_FLG
        '
        Me.YC_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.YC_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.YC_DIVISION_FLG.Name = "YC_DIVISION_FLG"
        Me.YC_DIVISION_FLG.ReadOnly = True
        Me.YC_DIVISION_FLG.Visible = False
        Me.YC_DIVISION_FLG.Width = 103
        '
        'CAR_TYPE
        '
        Me.CAR_TYPE.DataPropertyName = "CAR_TYPE"
        Me.CAR_TYPE.HeaderText = "車両"
        Me.CAR_TYPE.Name = "CAR_TYPE"
        Me.CAR_TYPE.ReadOnly = True
        Me.CAR_TYPE.Width = 54
        '
        'CAR_NAME
        '
        Me.CAR_NAME.DataPropertyName = "CAR_NAME"
        Me.CAR_NAME.HeaderText = "作業"
        Me.CAR_NAME.Name = "CAR_NAME"
        Me.CAR_NAME.ReadOnly = True
        Me.CAR_NAME.Width = 54
        '
        'SAGYO_NAME2
        '
        Me.SAGYO_NAME2.DataPropertyName = "SAGYO_NAME2"
        Me.SAGYO_NAME2.HeaderText = "作業2"
        Me.SAGYO_NAME2.Name = "SAGYO_NAME2"
        Me.SAGYO_NAME2.ReadOnly = True
        Me.SAGYO_NAME2.Width = 60
        '
        'CAR_NO
        '
        Me.CAR_NO.DataPropertyName = "CAR_NO"
        Me.CAR_NO.HeaderText = "ナンバー"
        Me.CAR_NO.Name = "CAR_NO"
        Me.CAR_NO.ReadOnly = True
        Me.CAR_NO.Width = 69
        '
        'YC_CAR_CODE
        '
        Me.YC_CAR_CODE.DataPropertyName = "CAR_CODE"
        Me.YC_CAR_CODE.HeaderText = "車両コード"
        Me.YC_CAR_CODE.Name = "YC_CAR_CODE"
        Me.YC_CAR_CODE.ReadOnly = True
        Me.YC_CAR_CODE.Width = 81
        '
        'SET_DAY
        '
        Me.SET_DAY.DataPropertyName = "SET_DAY"
        Me.SET_DAY.HeaderText = "日付"
        Me.SET_DAY.Name = "SET_DAY"
        Me.SET_DAY.ReadOnly = True
        Me.SET_DAY.Width = 54
        '
        'SY_DAY_CLASS
        '
        Me.SY_DAY_CLASS.DataPropertyName = "SY_DAY_CLASS"
        Me.SY_DAY_CLASS.HeaderText = "区分"
        Me.SY_DAY_CLASS.Name = "SY_DAY_CLASS"
        Me.SY_DAY_CLASS.ReadOnly = True
        Me.SY_DAY_CLASS.Width = 54
        '
        'SY_YOTEI_FLG1
        '
        Me.SY_YOTEI_FLG1.DataPropertyName = "SY_YOTEI_FLG1"
        Me.SY_YOTEI_FLG1.HeaderText = "可否"
        Me.SY_YOTEI_FLG1.Name = "SY_YOTEI_FLG1"
        Me.SY_YOTEI_FLG1.ReadOnly = True
        Me.SY_YOTEI_FLG1.Width = 35
        '
        'SY_DAY_BIKOU
        '
        Me.SY_DAY_BIKOU.DataPropertyName = "SY_DAY_BIKOU"
        Me.SY_DAY_BIKOU.HeaderText = "備考"
        Me.SY_DAY_BIKOU.Name = "SY_DAY_BIKOU"
        Me.SY_DAY_BIKOU.ReadOnly = True
        Me.SY_DAY_BIKOU.Width = 54
        '
        'NCY_NITEI_CODE
        '
        Me.NCY_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NCY_NITEI_CODE.HeaderText = "日程コード"
        Me.NCY_NITEI_CODE.Name = "NCY_NITEI_CODE"
        Me.NCY_NITEI_CODE.ReadOnly = True
        Me.NCY_NITEI_CODE.Width = 81
        '
        'NCY_TORIHIKI_CODE
        '
        Me.NCY_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NCY_TORIHIKI_CODE.HeaderText = "取引先コード"
        Me.NCY_TORIHIKI_CODE.Name = "NCY_TORIHIKI_CODE"
        Me.NCY_TORIHIKI_CODE.ReadOnly = True
        Me.NCY_TORIHIKI_CODE.Width = 93
        '
        'NCY_GENBA_CODE
        '
        Me.NCY_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.NCY_GENBA_CODE.HeaderText = "現場コード"
        Me.NCY_GENBA_CODE.Name = "NCY_GENBA_CODE"
        Me.NCY_GENBA_CODE.ReadOnly = True
        Me.NCY_GENBA_CODE.Width = 81
        '
        'CAR_END_FLG
        '
        Me.CAR_END_FLG.DataPropertyName = "CAR_END_FLG"
        Me.CAR_END_FLG.HeaderText = "現場終了"
        Me.CAR_END_FLG.Name = "CAR_END_FLG"
        Me.CAR_END_FLG.ReadOnly = True
        Me.CAR_END_FLG.Width = 59
        '
        'END_STATE
        '
        Me.END_STATE.DataPropertyName = "END_STATE"
        Me.END_STATE.HeaderText = "終了状況"
        Me.END_STATE.Name = "END_STATE"
        Me.END_STATE.ReadOnly = True
        Me.END_STATE.Width = 78
        '
        'CAR_SHIME_FLG
        '
        Me.CAR_SHIME_FLG.DataPropertyName = "CAR_SHIME_FLG"
        Me.CAR_SHIME_FLG.HeaderText = "請求〆"
        Me.CAR_SHIME_FLG.Name = "CAR_SHIME_FLG"
        Me.CAR_SHIME_FLG.ReadOnly = True
        Me.CAR_SHIME_FLG.Width = 47
        '
        'JITU_TIME_START
        '
        Me.JITU_TIME_START.DataPropertyName = "JITU_TIME_START"
        Me.JITU_TIME_START.HeaderText = "開始時間"
        Me.JITU_TIME_START.Name = "JITU_TIME_START"
        Me.JITU_TIME_START.ReadOnly = True
        Me.JITU_TIME_START.Width = 78
        '
        'JITU_TIME_END
        '
        Me.JITU_TIME_END.DataPropertyName = "JITU_TIME_END"
        Me.JITU_TIME_END.HeaderText = "終了時間"
        Me.JITU_TIME_END.Name = "JITU_TIME_END"
        Me.JITU_TIME_END.ReadOnly = True
        Me.JITU_TIME_END.Width = 78
        '
        'C_JITU_TIME_KYUKEI
        '
        Me.C_JITU_TIME_KYUKEI.DataPropertyName = "JITU_TIME_KYUKEI"
        Me.C_JITU_TIME_KYUKEI.HeaderText = "休憩時間"
        Me.C_JITU_TIME_KYUKEI.Name = "C_JITU_TIME_KYUKEI"
        Me.C_JITU_TIME_KYUKEI.ReadOnly = True
        Me.C_JITU_TIME_KYUKEI.Width = 78
        '
        'CHIKOKU_TIME
        '
        Me.CHIKOKU_TIME.DataPropertyName = "CHIKOKU_TIME"
        Me.CHIKOKU_TIME.HeaderText = "遅刻"
        Me.CHIKOKU_TIME.Name = "CHIKOKU_TIME"
        Me.CHIKOKU_TIME.ReadOnly = True
        Me.CHIKOKU_TIME.Width = 54
        '
        'ZANGYO_TIME
        '
        Me.ZANGYO_TIME.DataPropertyName = "ZANGYO_TIME"
        Me.ZANGYO_TIME.HeaderText = "残業"
        Me.ZANGYO_TIME.Name = "ZANGYO_TIME"
        Me.ZANGYO_TIME.ReadOnly = True
        Me.ZANGYO_TIME.Width = 54
        '
        'C_JITU_URI
        '
        Me.C_JITU_URI.DataPropertyName = "C_JITU_URI"
        Me.C_JITU_URI.HeaderText = "売金額"
        Me.C_JITU_URI.Name = "C_JITU_URI"
        Me.C_JITU_URI.ReadOnly = True
        Me.C_JITU_URI.Width = 66
        '
        'C_JITU_KAI
        '
        Me.C_JITU_KAI.DataPropertyName = "C_JITU_KAI"
        Me.C_JITU_KAI.HeaderText = "買金額"
        Me.C_JITU_KAI.Name = "C_JITU_KAI"
        Me.C_JITU_KAI.ReadOnly = True
        Me.C_JITU_KAI.Width = 66
        '
        'NCY_TIME_START
        '
        Me.NCY_TIME_START.DataPropertyName = "N_TIME_START"
        Me.NCY_TIME_START.HeaderText = "N_TIME_START"
        Me.NCY_TIME_START.Name = "NCY_TIME_START"
        Me.NCY_TIME_START.ReadOnly = True
        Me.NCY_TIME_START.Visible = False
        Me.NCY_TIME_START.Width = 109
        '
        'NCY_TIME_END
        '
        Me.NCY_TIME_END.DataPropertyName = "N_TIME_END"
        Me.NCY_TIME_END.HeaderText = "N_TIME_END"
        Me.NCY_TIME_END.Name = "NCY_TIME_END"
        Me.NCY_TIME_END.ReadOnly = True
        Me.NCY_TIME_END.Visible = False
        Me.NCY_TIME_END.Width = 95
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(119, 26)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem6.Text = "詳細参照"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TextBox_YC_KAI)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.TextBox_YC_URI)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 133)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(970, 30)
        Me.Panel1.TabIndex = 2
        '
        'TextBox_YC_KAI
        '
        Me.TextBox_YC_KAI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YC_KAI.Location = New System.Drawing.Point(225, 3)
        Me.TextBox_YC_KAI.Name = "TextBox_YC_KAI"
        Me.TextBox_YC_KAI.ReadOnly = True
        Me.TextBox_YC_KAI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YC_KAI.TabIndex = 2
        Me.TextBox_YC_KAI.TabStop = False
        Me.TextBox_YC_KAI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_YC_KAI.Visible = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(170, 6)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(149, 16)
        Me.Label80.TabIndex = 232
        Me.Label80.Text = "買合計               "
        Me.Label80.Visible = False
        '
        'TextBox_YC_URI
        '
        Me.TextBox_YC_URI.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_YC_URI.Location = New System.Drawing.Point(67, 3)
        Me.TextBox_YC_URI.Name = "TextBox_YC_URI"
        Me.TextBox_YC_URI.ReadOnly = True
        Me.TextBox_YC_URI.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_YC_URI.TabIndex = 1
        Me.TextBox_YC_URI.TabStop = False
        Me.TextBox_YC_URI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(12, 6)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(149, 16)
        Me.Label79.TabIndex = 228
        Me.Label79.Text = "売合計               "
        '
        'Panel_Car_Sel
        '
        Me.Panel_Car_Sel.Controls.Add(Me.CheckBox_C_SIME_Flg)
        Me.Panel_Car_Sel.Controls.Add(Me.Button_Car_CyakuCyusi)
        Me.Panel_Car_Sel.Controls.Add(Me.Button_Car_Cyusi)
        Me.Panel_Car_Sel.Controls.Add(Me.Label35)
        Me.Panel_Car_Sel.Controls.Add(Me.Button_Car_Cls)
        Me.Panel_Car_Sel.Controls.Add(Me.Button_Car_End)
        Me.Panel_Car_Sel.Controls.Add(Me.GroupBox_Car_Yotei)
        Me.Panel_Car_Sel.Controls.Add(Me.GroupBox_C_End)
        Me.Panel_Car_Sel.Controls.Add(Me.TextBox_Car_End_State)
        Me.Panel_Car_Sel.Controls.Add(Me.CheckBox_C_End_Flg)
        Me.Panel_Car_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Car_Sel.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Car_Sel.Name = "Panel_Car_Sel"
        Me.Panel_Car_Sel.Size = New System.Drawing.Size(970, 133)
        Me.Panel_Car_Sel.TabIndex = 1
        '
        'CheckBox_C_SIME_Flg
        '
        Me.CheckBox_C_SIME_Flg.AutoSize = True
        Me.CheckBox_C_SIME_Flg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_C_YOTEI, "CAR_SHIME_FLG", True))
        Me.CheckBox_C_SIME_Flg.Enabled = False
        Me.CheckBox_C_SIME_Flg.Location = New System.Drawing.Point(807, 87)
        Me.CheckBox_C_SIME_Flg.Name = "CheckBox_C_SIME_Flg"
        Me.CheckBox_C_SIME_Flg.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_C_SIME_Flg.TabIndex = 9
        Me.CheckBox_C_SIME_Flg.Text = "請求〆"
        Me.CheckBox_C_SIME_Flg.UseVisualStyleBackColor = True
        '
        'Button_Car_CyakuCyusi
        '
        Me.Button_Car_CyakuCyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Car_CyakuCyusi.Location = New System.Drawing.Point(878, 6)
        Me.Button_Car_CyakuCyusi.Name = "Button_Car_CyakuCyusi"
        Me.Button_Car_CyakuCyusi.Size = New System.Drawing.Size(54, 23)
        Me.Button_Car_CyakuCyusi.TabIndex = 5
        Me.Button_Car_CyakuCyusi.Text = "現着中"
        Me.Button_Car_CyakuCyusi.UseVisualStyleBackColor = False
        '
        'Button_Car_Cyusi
        '
        Me.Button_Car_Cyusi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_Car_Cyusi.Location = New System.Drawing.Point(820, 6)
        Me.Button_Car_Cyusi.Name = "Button_Car_Cyusi"
        Me.Button_Car_Cyusi.Size = New System.Drawing.Size(54, 23)
        Me.Button_Car_Cyusi.TabIndex = 4
        Me.Button_Car_Cyusi.Text = "中止"
        Me.Button_Car_Cyusi.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(760, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 230
        Me.Label35.Text = "状況"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Car_Cls
        '
        Me.Button_Car_Cls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Car_Cls.Location = New System.Drawing.Point(762, 33)
        Me.Button_Car_Cls.Name = "Button_Car_Cls"
        Me.Button_Car_Cls.Size = New System.Drawing.Size(54, 23)
        Me.Button_Car_Cls.TabIndex = 6
        Me.Button_Car_Cls.Text = "クリア"
        Me.Button_Car_Cls.UseVisualStyleBackColor = False
        '
        'Button_Car_End
        '
        Me.Button_Car_End.AccessibleDescription = "作業終了時の時間と金額を設定します。"
        Me.Button_Car_End.AccessibleRole = System.Windows.Forms.AccessibleRole.Client
        Me.Button_Car_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Car_End.Location = New System.Drawing.Point(762, 6)
        Me.Button_Car_End.Name = "Button_Car_End"
    End Sub
End Class
