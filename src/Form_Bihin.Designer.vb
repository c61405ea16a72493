Partial Class Form_Bihin
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Bihin))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView_B_Move = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JISYACODEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BY_BIHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HISTORYFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIVISIONFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENTRYDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHANGEDAYDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BY_BIHIN_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BY_BIHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BY_BIHIN_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BY_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BY_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BY_BIKOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.USER_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.N_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.N_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BIHIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.BIHIN_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.JITU_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JITU_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_MONEY_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_MONEY_URI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_JITU_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_JITU_URI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_JITU__Add_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_JITU_KAI_Add = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_JITU_URI_Add = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RETURN_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.RET_PLACE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.BindingSource_B_Idou = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox_JITU_KEI = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox_JITU_KAI = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox_K_CNT = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox_YO_Start = New System.Windows.Forms.TextBox
        Me.TextBox_JITU_URI = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox_YO_End = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox_Y_Sime = New System.Windows.Forms.CheckBox
        Me.CheckBox_Y_Genba = New System.Windows.Forms.CheckBox
        Me.ComboBox_Y_Day_Kubun = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.RadioButton_SEL_Tuki = New System.Windows.Forms.RadioButton
        Me.RadioButton_SEL_KIKAN = New System.Windows.Forms.RadioButton
        Me.DateTimePicker_K_ED = New System.Windows.Forms.DateTimePicker
        Me.Button_Y_Day_Set = New System.Windows.Forms.Button
        Me.DateTimePicker_K_ST = New System.Windows.Forms.DateTimePicker
        Me.ComboBox_Y_Simebi = New System.Windows.Forms.ComboBox
        Me.ComboBox_Y_Month = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView_Tanka_List = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JISYACODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYOHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHANGEDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OYA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OYA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_URI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_KAI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_URI_Zan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_KAI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MONEY_URI_Cikoku = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEF_S_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEF_E_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEF_KOUSOKU_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_Tanka = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button_T_UP = New System.Windows.Forms.Button
        Me.Button_T_ADD = New System.Windows.Forms.Button
        Me.DataGridView_Bihin = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JISYACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BIHIN_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BIHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BIHIN_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BIHIN_BIKOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAR_PHOTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_BIHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_Bihin = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Head = New System.Windows.Forms.Panel
        Me.Button_Data_Chk = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox_Bihin_Name = New System.Windows.Forms.ComboBox
        Me.TextBox_File_Name = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox_Bikou = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_Bihin_No = New System.Windows.Forms.TextBox
        Me.ComboBox_Bihin_Type = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox_Bihin = New System.Windows.Forms.PictureBox
        Me.Panel_Sel = New System.Windows.Forms.Panel
        Me.CheckBox_List_All = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox_B_Type_Sel = New System.Windows.Forms.ComboBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TextBox_bihin_Code = New System.Windows.Forms.TextBox
        Me.TableAdapter_J_BIHIN = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_BIHINTableAdapter
        Me.TableAdapter_J_SYOHIN_USE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_USETableAdapter
        Me.TableAdapter_J_BIHIN_MOVE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_BIHIN_MOVETableAdapter
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Button_Del = New System.Windows.Forms.Button
        Me.Button_Add = New System.Windows.Forms.Button
        Me.Button_Save = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView_B_Move, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BindingSource_B_Idou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView_Bihin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Bihin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Head.SuspendLayout()
        CType(Me.PictureBox_Bihin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Sel.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 555)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(912, 22)
        Me.StatusStrip1.TabIndex = 54
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 192)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(683, 363)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView_B_Move)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(675, 338)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "移動"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView_B_Move
        '
        Me.DataGridView_B_Move.AllowUserToAddRows = False
        Me.DataGridView_B_Move.AllowUserToDeleteRows = False
        Me.DataGridView_B_Move.AllowUserToOrderColumns = True
        Me.DataGridView_B_Move.AutoGenerateColumns = False
        Me.DataGridView_B_Move.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_B_Move.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_B_Move.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_B_Move.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.JISYACODEDataGridViewTextBoxColumn2, Me.BY_BIHIN_CODE, Me.HISTORYFLGDataGridViewTextBoxColumn1, Me.DIVISIONFLGDataGridViewTextBoxColumn1, Me.ENTRYDAYDataGridViewTextBoxColumn1, Me.CHANGEDAYDataGridViewTextBoxColumn2, Me.BY_BIHIN_TYPE, Me.BY_BIHIN_NAME, Me.BY_BIHIN_NO, Me.BY_SET_DAY, Me.BY_DAY_CLASS, Me.BY_BIKOU, Me.USER_CODE, Me.N_TIME_START, Me.N_TIME_END, Me.BIHIN_END_FLG, Me.BIHIN_SHIME_FLG, Me.JITU_TIME_START, Me.JITU_TIME_END, Me.B_MONEY_KAI, Me.B_MONEY_URI, Me.C_JITU_KAI, Me.C_JITU_URI, Me.C_JITU__Add_NAME, Me.C_JITU_KAI_Add, Me.C_JITU_URI_Add, Me.RETURN_FLG, Me.RET_PLACE, Me.END_STATE})
        Me.DataGridView_B_Move.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_B_Move.DataSource = Me.BindingSource_B_Idou
        Me.DataGridView_B_Move.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_B_Move.Location = New System.Drawing.Point(3, 82)
        Me.DataGridView_B_Move.Name = "DataGridView_B_Move"
        Me.DataGridView_B_Move.ReadOnly = True
        Me.DataGridView_B_Move.RowHeadersWidth = 15
        Me.DataGridView_B_Move.RowTemplate.Height = 21
        Me.DataGridView_B_Move.Size = New System.Drawing.Size(669, 226)
        Me.DataGridView_B_Move.TabIndex = 3
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn2.Visible = False
        Me.IDDataGridViewTextBoxColumn2.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn2
        '
        Me.JISYACODEDataGridViewTextBoxColumn2.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn2.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn2.Name = "JISYACODEDataGridViewTextBoxColumn2"
        Me.JISYACODEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn2.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn2.Width = 78
        '
        'BY_BIHIN_CODE
        '
        Me.BY_BIHIN_CODE.DataPropertyName = "BIHIN_CODE"
        Me.BY_BIHIN_CODE.HeaderText = "コード"
        Me.BY_BIHIN_CODE.Name = "BY_BIHIN_CODE"
        Me.BY_BIHIN_CODE.ReadOnly = True
        Me.BY_BIHIN_CODE.Visible = False
        Me.BY_BIHIN_CODE.Width = 38
        '
        'HISTORYFLGDataGridViewTextBoxColumn1
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn1.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Name = "HISTORYFLGDataGridViewTextBoxColumn1"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Width = 84
        '
        'DIVISIONFLGDataGridViewTextBoxColumn1
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Name = "DIVISIONFLGDataGridViewTextBoxColumn1"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Width = 84
        '
        'ENTRYDAYDataGridViewTextBoxColumn1
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn1.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Name = "ENTRYDAYDataGridViewTextBoxColumn1"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Width = 75
        '
        'CHANGEDAYDataGridViewTextBoxColumn2
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn2.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Name = "CHANGEDAYDataGridViewTextBoxColumn2"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Width = 85
        '
        'BY_BIHIN_TYPE
        '
        Me.BY_BIHIN_TYPE.DataPropertyName = "BIHIN_TYPE"
        Me.BY_BIHIN_TYPE.HeaderText = "管理属性"
        Me.BY_BIHIN_TYPE.Name = "BY_BIHIN_TYPE"
        Me.BY_BIHIN_TYPE.ReadOnly = True
        Me.BY_BIHIN_TYPE.Width = 78
        '
        'BY_BIHIN_NAME
        '
        Me.BY_BIHIN_NAME.DataPropertyName = "BIHIN_NAME"
        Me.BY_BIHIN_NAME.HeaderText = "名称"
        Me.BY_BIHIN_NAME.Name = "BY_BIHIN_NAME"
        Me.BY_BIHIN_NAME.ReadOnly = True
        Me.BY_BIHIN_NAME.Width = 54
        '
        'BY_BIHIN_NO
        '
        Me.BY_BIHIN_NO.DataPropertyName = "BIHIN_NO"
        Me.BY_BIHIN_NO.HeaderText = "管理番号"
        Me.BY_BIHIN_NO.Name = "BY_BIHIN_NO"
        Me.BY_BIHIN_NO.ReadOnly = True
        Me.BY_BIHIN_NO.Width = 78
        '
        'BY_SET_DAY
        '
        Me.BY_SET_DAY.DataPropertyName = "SET_DAY"
        Me.BY_SET_DAY.HeaderText = "日付"
        Me.BY_SET_DAY.Name = "BY_SET_DAY"
        Me.BY_SET_DAY.ReadOnly = True
        Me.BY_SET_DAY.Width = 54
        '
        'BY_DAY_CLASS
        '
        Me.BY_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.BY_DAY_CLASS.HeaderText = "日区分"
        Me.BY_DAY_CLASS.Name = "BY_DAY_CLASS"
        Me.BY_DAY_CLASS.ReadOnly = True
        Me.BY_DAY_CLASS.Width = 66
        '
        'BY_BIKOU
        '
        Me.BY_BIKOU.DataPropertyName = "BIKOU"
        Me.BY_BIKOU.HeaderText = "備考"
        Me.BY_BIKOU.Name = "BY_BIKOU"
        Me.BY_BIKOU.ReadOnly = True
        Me.BY_BIKOU.Visible = False
        Me.BY_BIKOU.Width = 54
        '
        'USER_CODE
        '
        Me.USER_CODE.DataPropertyName = "USER_CODE"
        Me.USER_CODE.HeaderText = "所有者コード"
        Me.USER_CODE.Name = "USER_CODE"
        Me.USER_CODE.ReadOnly = True
        Me.USER_CODE.Width = 93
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
        'BIHIN_END_FLG
        '
        Me.BIHIN_END_FLG.DataPropertyName = "BIHIN_END_FLG"
        Me.BIHIN_END_FLG.HeaderText = "現場終了"
        Me.BIHIN_END_FLG.Name = "BIHIN_END_FLG"
        Me.BIHIN_END_FLG.ReadOnly = True
        Me.BIHIN_END_FLG.Width = 59
        '
        'BIHIN_SHIME_FLG
        '
        Me.BIHIN_SHIME_FLG.DataPropertyName = "BIHIN_SHIME_FLG"
        Me.BIHIN_SHIME_FLG.HeaderText = "閉め終了"
        Me.BIHIN_SHIME_FLG.Name = "BIHIN_SHIME_FLG"
        Me.BIHIN_SHIME_FLG.ReadOnly = True
        Me.BIHIN_SHIME_FLG.Width = 57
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
        'B_MONEY_KAI
        '
        Me.B_MONEY_KAI.DataPropertyName = "B_MONEY_KAI"
        Me.B_MONEY_KAI.HeaderText = "買"
        Me.B_MONEY_KAI.Name = "B_MONEY_KAI"
        Me.B_MONEY_KAI.ReadOnly = True
        Me.B_MONEY_KAI.Visible = False
        Me.B_MONEY_KAI.Width = 42
        '
        'B_MONEY_URI
        '
        Me.B_MONEY_URI.DataPropertyName = "B_MONEY_URI"
        Me.B_MONEY_URI.HeaderText = "売"
        Me.B_MONEY_URI.Name = "B_MONEY_URI"
        Me.B_MONEY_URI.ReadOnly = True
        Me.B_MONEY_URI.Visible = False
        Me.B_MONEY_URI.Width = 42
        '
        'C_JITU_KAI
        '
        Me.C_JITU_KAI.DataPropertyName = "C_JITU_KAI"
        Me.C_JITU_KAI.HeaderText = "買"
        Me.C_JITU_KAI.Name = "C_JITU_KAI"
        Me.C_JITU_KAI.ReadOnly = True
        Me.C_JITU_KAI.Width = 42
        '
        'C_JITU_URI
        '
        Me.C_JITU_URI.DataPropertyName = "C_JITU_URI"
        Me.C_JITU_URI.HeaderText = "売"
        Me.C_JITU_URI.Name = "C_JITU_URI"
        Me.C_JITU_URI.ReadOnly = True
        Me.C_JITU_URI.Width = 42
        '
        'C_JITU__Add_NAME
        '
        Me.C_JITU__Add_NAME.DataPropertyName = "C_JITU__Add_NAME"
        Me.C_JITU__Add_NAME.HeaderText = "追加名称"
        Me.C_JITU__Add_NAME.Name = "C_JITU__Add_NAME"
        Me.C_JITU__Add_NAME.ReadOnly = True
        Me.C_JITU__Add_NAME.Width = 78
        '
        'C_JITU_KAI_Add
        '
        Me.C_JITU_KAI_Add.DataPropertyName = "C_JITU_KAI_Add"
        Me.C_JITU_KAI_Add.HeaderText = "買追加"
        Me.C_JITU_KAI_Add.Name = "C_JITU_KAI_Add"
        Me.C_JITU_KAI_Add.ReadOnly = True
        Me.C_JITU_KAI_Add.Width = 66
        '
        'C_JITU_URI_Add
        '
        Me.C_JITU_URI_Add.DataPropertyName = "C_JITU_URI_Add"
        Me.C_JITU_URI_Add.HeaderText = "売追加"
        Me.C_JITU_URI_Add.Name = "C_JITU_URI_Add"
        Me.C_JITU_URI_Add.ReadOnly = True
        Me.C_JITU_URI_Add.Width = 66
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
        'END_STATE
        '
        Me.END_STATE.DataPropertyName = "END_STATE"
        Me.END_STATE.HeaderText = "END_STATE"
        Me.END_STATE.Name = "END_STATE"
        Me.END_STATE.ReadOnly = True
        Me.END_STATE.Visible = False
        Me.END_STATE.Width = 93
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(95, 26)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem6.Text = "削除"
        '
        'BindingSource_B_Idou
        '
        Me.BindingSource_B_Idou.DataMember = "J_BIHIN_MOVE"
        Me.BindingSource_B_Idou.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_B_Idou.Filter = ""
        Me.BindingSource_B_Idou.Sort = ""
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_KEI)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_KAI)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.TextBox_K_CNT)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.TextBox_YO_Start)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_URI)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.TextBox_YO_End)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 308)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(669, 27)
        Me.Panel1.TabIndex = 4
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(5, 6)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(29, 12)
        Me.Label51.TabIndex = 231
        Me.Label51.Text = "期間"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(550, 5)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(35, 13)
        Me.Label52.TabIndex = 230
        Me.Label52.Text = "利潤"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(417, 5)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(49, 13)
        Me.Label53.TabIndex = 228
        Me.Label53.Text = "買合計"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(213, 6)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 12)
        Me.Label54.TabIndex = 226
        Me.Label54.Text = "件数"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(105, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 222
        Me.Label56.Text = "～"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(284, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(49, 13)
        Me.Label58.TabIndex = 219
        Me.Label58.Text = "売合計"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(669, 79)
        Me.Panel3.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Sime)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Genba)
        Me.GroupBox7.Controls.Add(Me.ComboBox_Y_Day_Kubun)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Location = New System.Drawing.Point(410, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(257, 69)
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
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_Tuki)
        Me.GroupBox6.Controls.Add(Me.RadioButton_SEL_KIKAN)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker_K_ED)
        Me.GroupBox6.Controls.Add(Me.Button_Y_Day_Set)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker_K_ST)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Y_Simebi)
        Me.GroupBox6.Controls.Add(Me.ComboBox_Y_Month)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(397, 69)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "期間設定"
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
        'RadioButton_SEL_Tuki
        '
        Me.RadioButton_SEL_Tuki.AutoSize = True
        Me.RadioButton_SEL_Tuki.Checked = True
        Me.RadioButton_SEL_Tuki.Location = New System.Drawing.Point(6, 41)
        Me.RadioButton_SEL_Tuki.Name = "RadioButton_SEL_Tuki"
        Me.RadioButton_SEL_Tuki.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButton_SEL_Tuki.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_SEL_Tuki.TabIndex = 1
        Me.RadioButton_SEL_Tuki.TabStop = True
        Me.RadioButton_SEL_Tuki.Text = "月〆"
        Me.RadioButton_SEL_Tuki.UseVisualStyleBackColor = True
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
        'DateTimePicker_K_ED
        '
        Me.DateTimePicker_K_ED.Location = New System.Drawing.Point(217, 18)
        Me.DateTimePicker_K_ED.Name = "DateTimePicker_K_ED"
        Me.DateTimePicker_K_ED.Size = New System.Drawing.Size(121, 19)
        Me.DateTimePicker_K_ED.TabIndex = 3
        '
        'Button_Y_Day_Set
        '
        Me.Button_Y_Day_Set.Location = New System.Drawing.Point(300, 41)
        Me.Button_Y_Day_Set.Name = "Button_Y_Day_Set"
        Me.Button_Y_Day_Set.Size = New System.Drawing.Size(75, 23)
        Me.Button_Y_Day_Set.TabIndex = 6
        Me.Button_Y_Day_Set.Text = "設定"
        Me.Button_Y_Day_Set.UseVisualStyleBackColor = True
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
        Me.ComboBox_Y_Simebi.Location = New System.Drawing.Point(147, 40)
        Me.ComboBox_Y_Simebi.Name = "ComboBox_Y_Simebi"
        Me.ComboBox_Y_Simebi.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_Y_Simebi.TabIndex = 5
        Me.ComboBox_Y_Simebi.Text = "末日"
        '
        'ComboBox_Y_Month
        '
        Me.ComboBox_Y_Month.BackColor = System.Drawing.Color.White
        Me.ComboBox_Y_Month.FormattingEnabled = True
        Me.ComboBox_Y_Month.Location = New System.Drawing.Point(75, 40)
        Me.ComboBox_Y_Month.Name = "ComboBox_Y_Month"
        Me.ComboBox_Y_Month.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox_Y_Month.TabIndex = 4
        Me.ComboBox_Y_Month.Text = "2008/10"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView_Tanka_List)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(675, 338)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "単価"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView_Tanka_List
        '
        Me.DataGridView_Tanka_List.AllowUserToAddRows = False
        Me.DataGridView_Tanka_List.AllowUserToDeleteRows = False
        Me.DataGridView_Tanka_List.AllowUserToOrderColumns = True
        Me.DataGridView_Tanka_List.AutoGenerateColumns = False
        Me.DataGridView_Tanka_List.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Tanka_List.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Tanka_List.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Tanka_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.JISYACODEDataGridViewTextBoxColumn1, Me.SYOHIN_CODE, Me.HISTORY_FLG, Me.DIVISION_FLG, Me.ENTRY_DAY, Me.CHANGEDAYDataGridViewTextBoxColumn1, Me.OYA, Me.OYA_CODE, Me.DAY_CLASS, Me.VIEW_ORDER, Me.SYOHIN_NAME, Me.SAGYO_NAME, Me.MONEY_KAI, Me.MONEY_URI, Me.MONEY_KAI_Zan, Me.MONEY_URI_Zan, Me.MONEY_KAI_Cikoku, Me.MONEY_URI_Cikoku, Me.DEF_S_TIME, Me.DEF_E_TIME, Me.DEF_KOUSOKU_TIME})
        Me.DataGridView_Tanka_List.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Tanka_List.DataSource = Me.BindingSource_Tanka
        Me.DataGridView_Tanka_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Tanka_List.Location = New System.Drawing.Point(3, 36)
        Me.DataGridView_Tanka_List.Name = "DataGridView_Tanka_List"
        Me.DataGridView_Tanka_List.RowHeadersWidth = 15
        Me.DataGridView_Tanka_List.RowTemplate.Height = 21
        Me.DataGridView_Tanka_List.Size = New System.Drawing.Size(669, 299)
        Me.DataGridView_Tanka_List.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        Me.IDDataGridViewTextBoxColumn1.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn1
        '
        Me.JISYACODEDataGridViewTextBoxColumn1.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn1.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn1.Name = "JISYACODEDataGridViewTextBoxColumn1"
        Me.JISYACODEDataGridViewTextBoxColumn1.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn1.Width = 78
        '
        'SYOHIN_CODE
        '
        Me.SYOHIN_CODE.DataPropertyName = "SYOHIN_CODE"
        Me.SYOHIN_CODE.HeaderText = "商品番号"
        Me.SYOHIN_CODE.Name = "SYOHIN_CODE"
        Me.SYOHIN_CODE.Visible = False
        Me.SYOHIN_CODE.Width = 59
        '
        'HISTORY_FLG
        '
        Me.HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.HISTORY_FLG.Name = "HISTORY_FLG"
        Me.HISTORY_FLG.Visible = False
        Me.HISTORY_FLG.Width = 84
        '
        'DIVISION_FLG
        '
        Me.DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.DIVISION_FLG.HeaderText = "使用可否"
        Me.DIVISION_FLG.Name = "DIVISION_FLG"
        Me.DIVISION_FLG.Visible = False
        Me.DIVISION_FLG.Width = 59
        '
        'ENTRY_DAY
        '
        Me.ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.ENTRY_DAY.Name = "ENTRY_DAY"
        Me.ENTRY_DAY.Visible = False
        Me.ENTRY_DAY.Width = 75
        '
        'CHANGEDAYDataGridViewTextBoxColumn1
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn1.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Name = "CHANGEDAYDataGridViewTextBoxColumn1"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Width = 85
        '
        'OYA
        '
        Me.OYA.DataPropertyName = "OYA"
        Me.OYA.HeaderText = "属性"
        Me.OYA.Name = "OYA"
        Me.OYA.ReadOnly = True
        Me.OYA.Width = 54
        '
        'OYA_CODE
        '
        Me.OYA_CODE.DataPropertyName = "OYA_CODE"
        Me.OYA_CODE.HeaderText = "元番号"
        Me.OYA_CODE.Name = "OYA_CODE"
        Me.OYA_CODE.ReadOnly = True
        Me.OYA_CODE.Width = 66
        '
        'DAY_CLASS
        '
        Me.DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.DAY_CLASS.HeaderText = "DAY_CLASS"
        Me.DAY_CLASS.Name = "DAY_CLASS"
        Me.DAY_CLASS.Visible = False
        Me.DAY_CLASS.Width = 93
        '
        'VIEW_ORDER
        '
        Me.VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.VIEW_ORDER.HeaderText = "VIEW_ORDER"
        Me.VIEW_ORDER.Name = "VIEW_ORDER"
        Me.VIEW_ORDER.Visible = False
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
        Me.MONEY_KAI.HeaderText = "買単価"
        Me.MONEY_KAI.Name = "MONEY_KAI"
        Me.MONEY_KAI.Width = 66
        '
        'MONEY_URI
        '
        Me.MONEY_URI.DataPropertyName = "MONEY_URI"
        Me.MONEY_URI.HeaderText = "売単価"
        Me.MONEY_URI.Name = "MONEY_URI"
        Me.MONEY_URI.Width = 66
        '
        'MONEY_KAI_Zan
        '
        Me.MONEY_KAI_Zan.DataPropertyName = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.HeaderText = "買残業単価"
        Me.MONEY_KAI_Zan.Name = "MONEY_KAI_Zan"
        Me.MONEY_KAI_Zan.Width = 90
        '
        'MONEY_URI_Zan
        '
        Me.MONEY_URI_Zan.DataPropertyName = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.HeaderText = "売残業単価"
        Me.MONEY_URI_Zan.Name = "MONEY_URI_Zan"
        Me.MONEY_URI_Zan.Width = 90
        '
        'MONEY_KAI_Cikoku
        '
        Me.MONEY_KAI_Cikoku.DataPropertyName = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.HeaderText = "買遅刻単価"
        Me.MONEY_KAI_Cikoku.Name = "MONEY_KAI_Cikoku"
        Me.MONEY_KAI_Cikoku.Width = 90
        '
        'MONEY_URI_Cikoku
        '
        Me.MONEY_URI_Cikoku.DataPropertyName = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.HeaderText = "売遅刻単価"
        Me.MONEY_URI_Cikoku.Name = "MONEY_URI_Cikoku"
        Me.MONEY_URI_Cikoku.Width = 90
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
        'DEF_KOUSOKU_TIME
        '
        Me.DEF_KOUSOKU_TIME.DataPropertyName = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.HeaderText = "拘束時間"
        Me.DEF_KOUSOKU_TIME.Name = "DEF_KOUSOKU_TIME"
        Me.DEF_KOUSOKU_TIME.Width = 78
        '
        'BindingSource_Tanka
        '
        Me.BindingSource_Tanka.DataMember = "J_SYOHIN_USE"
        Me.BindingSource_Tanka.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Tanka.Sort = "OYA ASC, VIEW_ORDER ASC"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Button_T_UP)
        Me.Panel2.Controls.Add(Me.Button_T_ADD)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(669, 33)
        Me.Panel2.TabIndex = 1
        '
        'Button_T_UP
        '
        Me.Button_T_UP.Location = New System.Drawing.Point(90, 3)
        Me.Button_T_UP.Name = "Button_T_UP"
        Me.Button_T_UP.Size = New System.Drawing.Size(70, 23)
        Me.Button_T_UP.TabIndex = 2
        Me.Button_T_UP.Text = "単価登録"
        Me.Button_T_UP.UseVisualStyleBackColor = True
        '
        'Button_T_ADD
        '
        Me.Button_T_ADD.Location = New System.Drawing.Point(4, 3)
        Me.Button_T_ADD.Name = "Button_T_ADD"
        Me.Button_T_ADD.Size = New System.Drawing.Size(80, 23)
        Me.Button_T_ADD.TabIndex = 1
        Me.Button_T_ADD.Text = "単価追加"
        Me.Button_T_ADD.UseVisualStyleBackColor = True
        '
        'DataGridView_Bihin
        '
        Me.DataGridView_Bihin.AllowUserToAddRows = False
        Me.DataGridView_Bihin.AllowUserToDeleteRows = False
        Me.DataGridView_Bihin.AllowUserToOrderColumns = True
        Me.DataGridView_Bihin.AutoGenerateColumns = False
        Me.DataGridView_Bihin.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Bihin.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Bihin.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Bihin.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.JISYACODEDataGridViewTextBoxColumn, Me.BIHIN_TYPE, Me.BIHIN_NAME, Me.BIHIN_NO, Me.BIHIN_BIKOU, Me.CAR_PHOTO, Me.B_BIHIN_CODE, Me.B_HISTORY_FLG, Me.B_DIVISION_FLG, Me.B_ENTRY_DAY, Me.B_CHANGE_DAY})
        Me.DataGridView_Bihin.DataSource = Me.BindingSource_Bihin
        Me.DataGridView_Bihin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Bihin.Location = New System.Drawing.Point(0, 47)
        Me.DataGridView_Bihin.Name = "DataGridView_Bihin"
        Me.DataGridView_Bihin.ReadOnly = True
        Me.DataGridView_Bihin.RowHeadersVisible = False
        Me.DataGridView_Bihin.RowTemplate.Height = 21
        Me.DataGridView_Bihin.Size = New System.Drawing.Size(225, 508)
        Me.DataGridView_Bihin.TabIndex = 4
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 50
        '
        'JISYACODEDataGridViewTextBoxColumn
        '
        Me.JISYACODEDataGridViewTextBoxColumn.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.Name = "JISYACODEDataGridViewTextBoxColumn"
        Me.JISYACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn.Visible = False
        '
        'BIHIN_TYPE
        '
        Me.BIHIN_TYPE.DataPropertyName = "BIHIN_TYPE"
        Me.BIHIN_TYPE.HeaderText = "種類"
        Me.BIHIN_TYPE.Name = "BIHIN_TYPE"
        Me.BIHIN_TYPE.ReadOnly = True
        Me.BIHIN_TYPE.Width = 54
        '
        'BIHIN_NAME
        '
        Me.BIHIN_NAME.DataPropertyName = "BIHIN_NAME"
        Me.BIHIN_NAME.HeaderText = "名称"
        Me.BIHIN_NAME.Name = "BIHIN_NAME"
        Me.BIHIN_NAME.ReadOnly = True
        Me.BIHIN_NAME.Width = 54
        '
        'BIHIN_NO
        '
        Me.BIHIN_NO.DataPropertyName = "BIHIN_NO"
        Me.BIHIN_NO.HeaderText = "管理番号"
        Me.BIHIN_NO.Name = "BIHIN_NO"
        Me.BIHIN_NO.ReadOnly = True
        Me.BIHIN_NO.Width = 78
        '
        'BIHIN_BIKOU
        '
        Me.BIHIN_BIKOU.DataPropertyName = "BIHIN_BIKOU"
        Me.BIHIN_BIKOU.HeaderText = "備考"
        Me.BIHIN_BIKOU.Name = "BIHIN_BIKOU"
        Me.BIHIN_BIKOU.ReadOnly = True
        Me.BIHIN_BIKOU.Width = 54
        '
        'CAR_PHOTO
        '
        Me.CAR_PHOTO.DataPropertyName = "CAR_PHOTO"
        Me.CAR_PHOTO.HeaderText = "写真"
        Me.CAR_PHOTO.Name = "CAR_PHOTO"
        Me.CAR_PHOTO.ReadOnly = True
        Me.CAR_PHOTO.Width = 54
        '
        'B_BIHIN_CODE
        '
        Me.B_BIHIN_CODE.DataPropertyName = "BIHIN_CODE"
        Me.B_BIHIN_CODE.HeaderText = "コード"
        Me.B_BIHIN_CODE.Name = "B_BIHIN_CODE"
        Me.B_BIHIN_CODE.ReadOnly = True
        Me.B_BIHIN_CODE.Width = 57
        '
        'B_HISTORY_FLG
        '
        Me.B_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.B_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.B_HISTORY_FLG.Name = "B_HISTORY_FLG"
        Me.B_HISTORY_FLG.ReadOnly = True
        Me.B_HISTORY_FLG.Visible = False
        '
        'B_DIVISION_FLG
        '
        Me.B_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.B_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.B_DIVISION_FLG.Name = "B_DIVISION_FLG"
        Me.B_DIVISION_FLG.ReadOnly = True
        Me.B_DIVISION_FLG.Visible = False
        '
        'B_ENTRY_DAY
        '
        Me.B_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.B_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.B_ENTRY_DAY.Name = "B_ENTRY_DAY"
        Me.B_ENTRY_DAY.ReadOnly = True
        Me.B_ENTRY_DAY.Visible = False
        '
        'B_CHANGE_DAY
        '
        Me.B_CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.B_CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.B_CHANGE_DAY.Name = "B_CHANGE_DAY"
        Me.B_CHANGE_DAY.ReadOnly = True
        Me.B_CHANGE_DAY.Visible = False
        '
        'BindingSource_Bihin
        '
        Me.BindingSource_Bihin.DataMember = "J_BIHIN"
        Me.BindingSource_Bihin.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Bihin.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_Bihin.Sort = ""
        '
        'Panel_Head
        '
        Me.Panel_Head.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Head.Controls.Add(Me.Button_Data_Chk)
        Me.Panel_Head.Controls.Add(Me.Label4)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Bihin_Name)
        Me.Panel_Head.Controls.Add(Me.TextBox_File_Name)
        Me.Panel_Head.Controls.Add(Me.Button1)
        Me.Panel_Head.Controls.Add(Me.Label3)
        Me.Panel_Head.Controls.Add(Me.TextBox_Bikou)
        Me.Panel_Head.Controls.Add(Me.Label1)
        Me.Panel_Head.Controls.Add(Me.TextBox_Bihin_No)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Bihin_Type)
        Me.Panel_Head.Controls.Add(Me.Label2)
        Me.Panel_Head.Controls.Add(Me.PictureBox_Bihin)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Head.Location = New System.Drawing.Point(0, 25)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(683, 167)
        Me.Panel_Head.TabIndex = 1
        '
        'Button_Data_Chk
        '
        Me.Button_Data_Chk.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Data_Chk.Location = New System.Drawing.Point(400, 26)
        Me.Button_Data_Chk.Name = "Button_Data_Chk"
        Me.Button_Data_Chk.Size = New System.Drawing.Size(75, 18)
        Me.Button_Data_Chk.TabIndex = 4
        Me.Button_Data_Chk.Text = "重複チェック"
        Me.Button_Data_Chk.UseVisualStyleBackColor = True
        Me.Button_Data_Chk.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(171, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "管理属性"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Bihin_Name
        '
        Me.ComboBox_Bihin_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Bihin_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Bihin, "BIHIN_NAME", True))
        Me.ComboBox_Bihin_Name.FormattingEnabled = True
        Me.ComboBox_Bihin_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Bihin_Name.Location = New System.Drawing.Point(433, 0)
        Me.ComboBox_Bihin_Name.MaxLength = 30
        Me.ComboBox_Bihin_Name.Name = "ComboBox_Bihin_Name"
        Me.ComboBox_Bihin_Name.Size = New System.Drawing.Size(159, 20)
        Me.ComboBox_Bihin_Name.TabIndex = 2
        '
        'TextBox_File_Name
        '
        Me.TextBox_File_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_File_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_File_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Bihin, "CAR_PHOTO", True))
        Me.TextBox_File_Name.Enabled = False
        Me.TextBox_File_Name.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_File_Name.Location = New System.Drawing.Point(251, 137)
        Me.TextBox_File_Name.MaxLength = 150
        Me.TextBox_File_Name.Name = "TextBox_File_Name"
        Me.TextBox_File_Name.Size = New System.Drawing.Size(423, 19)
        Me.TextBox_File_Name.TabIndex = 66
        Me.TextBox_File_Name.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(169, 135)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "写真登録"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(171, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "備考"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Bikou
        '
        Me.TextBox_Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Bikou.BackColor = System.Drawing.Color.White
        Me.TextBox_Bikou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Bihin, "BIHIN_BIKOU", True))
        Me.TextBox_Bikou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Bikou.Location = New System.Drawing.Point(169, 61)
        Me.TextBox_Bikou.Multiline = True
        Me.TextBox_Bikou.Name = "TextBox_Bikou"
        Me.TextBox_Bikou.Size = New System.Drawing.Size(505, 68)
        Me.TextBox_Bikou.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(171, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "管理番号"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Bihin_No
        '
        Me.TextBox_Bihin_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Bihin_No.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Bihin, "BIHIN_NO", True))
        Me.TextBox_Bihin_No.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Bihin_No.Location = New System.Drawing.Point(230, 25)
        Me.TextBox_Bihin_No.MaxLength = 30
        Me.TextBox_Bihin_No.Name = "TextBox_Bihin_No"
        Me.TextBox_Bihin_No.Size = New System.Drawing.Size(159, 19)
        Me.TextBox_Bihin_No.TabIndex = 3
        '
        'ComboBox_Bihin_Type
        '
        Me.ComboBox_Bihin_Type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Bihin_Type.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Bihin, "BIHIN_TYPE", True))
        Me.ComboBox_Bihin_Type.FormattingEnabled = True
        Me.ComboBox_Bihin_Type.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Bihin_Type.Items.AddRange(New Object() {"移動品", "社員固定", "車両固定", "現場固定"})
        Me.ComboBox_Bihin_Type.Location = New System.Drawing.Point(230, 0)
        Me.ComboBox_Bihin_Type.MaxLength = 30
        Me.ComboBox_Bihin_Type.Name = "ComboBox_Bihin_Type"
        Me.ComboBox_Bihin_Type.Size = New System.Drawing.Size(159, 20)
        Me.ComboBox_Bihin_Type.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(398, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox_Bihin
        '
        Me.PictureBox_Bihin.BackColor = System.Drawing.Color.White
        Me.PictureBox_Bihin.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_Bihin.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_Bihin.Name = "PictureBox_Bihin"
        Me.PictureBox_Bihin.Size = New System.Drawing.Size(163, 163)
        Me.PictureBox_Bihin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_Bihin.TabIndex = 0
        Me.PictureBox_Bihin.TabStop = False
        '
        'Panel_Sel
        '
        Me.Panel_Sel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Sel.Controls.Add(Me.CheckBox_List_All)
        Me.Panel_Sel.Controls.Add(Me.Label7)
        Me.Panel_Sel.Controls.Add(Me.ComboBox_B_Type_Sel)
        Me.Panel_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Sel.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Sel.Name = "Panel_Sel"
        Me.Panel_Sel.Size = New System.Drawing.Size(225, 47)
        Me.Panel_Sel.TabIndex = 3
        '
        'CheckBox_List_All
        '
        Me.CheckBox_List_All.AutoSize = True
        Me.CheckBox_List_All.Location = New System.Drawing.Point(1, 1)
        Me.CheckBox_List_All.Name = "CheckBox_List_All"
        Me.CheckBox_List_All.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_List_All.TabIndex = 1
        Me.CheckBox_List_All.Text = "削除データ表示"
        Me.CheckBox_List_All.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(-1, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "管理属性"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_B_Type_Sel
        '
        Me.ComboBox_B_Type_Sel.BackColor = System.Drawing.Color.White
        Me.ComboBox_B_Type_Sel.FormattingEnabled = True
        Me.ComboBox_B_Type_Sel.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_B_Type_Sel.Items.AddRange(New Object() {"全て"})
        Me.ComboBox_B_Type_Sel.Location = New System.Drawing.Point(58, 19)
        Me.ComboBox_B_Type_Sel.Name = "ComboBox_B_Type_Sel"
        Me.ComboBox_B_Type_Sel.Size = New System.Drawing.Size(159, 20)
        Me.ComboBox_B_Type_Sel.TabIndex = 2
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.BindingSource_Bihin
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(683, 25)
        Me.BindingNavigator1.TabIndex = 206
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.BackColor = System.Drawing.Color.White
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 19)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TextBox_bihin_Code
        '
        Me.TextBox_bihin_Code.BackColor = System.Drawing.Color.White
        Me.TextBox_bihin_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Bihin, "BIHIN_CODE", True))
        Me.TextBox_bihin_Code.Enabled = False
        Me.TextBox_bihin_Code.Location = New System.Drawing.Point(624, 4)
        Me.TextBox_bihin_Code.Name = "TextBox_bihin_Code"
        Me.TextBox_bihin_Code.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_bihin_Code.TabIndex = 70
        Me.TextBox_bihin_Code.TabStop = False
        Me.TextBox_bihin_Code.Text = "B080001"
        '
        'TableAdapter_J_BIHIN
        '
        Me.TableAdapter_J_BIHIN.ClearBeforeFill = True
        '
        'TableAdapter_J_SYOHIN_USE
        '
        Me.TableAdapter_J_SYOHIN_USE.ClearBeforeFill = True
        '
        'TableAdapter_J_BIHIN_MOVE
        '
        Me.TableAdapter_J_BIHIN_MOVE.ClearBeforeFill = True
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Add)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox_bihin_Code)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Save)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel_Head)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Cancel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BindingNavigator1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView_Bihin)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_Sel)
        Me.SplitContainer1.Size = New System.Drawing.Size(912, 555)
        Me.SplitContainer1.SplitterDistance = 683
        Me.SplitContainer1.TabIndex = 207
        '
        'Button_Del
        '
        Me.Button_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Del.Location = New System.Drawing.Point(480, 1)
        Me.Button_Del.Name = "Button_Del"
        Me.Button_Del.Size = New System.Drawing.Size(70, 23)
        Me.Button_Del.TabIndex = 216
        Me.Button_Del.TabStop = False
        Me.Button_Del.Text = "削除"
        Me.Button_Del.UseVisualStyleBackColor = False
        '
        'Button_Add
        '
        Me.Button_Add.BackColor = System.Drawing.Color.White
        Me.Button_Add.Location = New System.Drawing.Point(203, 1)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(70, 23)
        Me.Button_Add.TabIndex = 213
        Me.Button_Add.TabStop = False
        Me.Button_Add.Text = "新規追加"
        Me.Button_Add.UseVisualStyleBackColor = False
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Save.Location = New System.Drawing.Point(279, 1)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(70, 23)
        Me.Button_Save.TabIndex = 215
        Me.Button_Save.TabStop = False
        Me.Button_Save.Text = "保存"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Cancel.Location = New System.Drawing.Point(355, 1)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Cancel.TabIndex = 214
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'Form_Bihin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 577)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "Form_Bihin"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "備品台帳"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView_B_Move, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingSource_B_Idou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView_Bihin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Bihin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        CType(Me.PictureBox_Bihin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Sel.ResumeLayout(False)
        Me.Panel_Sel.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
