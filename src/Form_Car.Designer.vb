Partial Class Form_Car
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Car))
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingSource_Car = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TextBox_Car_Code = New System.Windows.Forms.TextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Panel_Sel = New System.Windows.Forms.Panel
        Me.CheckBox_List_All = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox_C_Type_Sel = New System.Windows.Forms.ComboBox
        Me.Panel_Head = New System.Windows.Forms.Panel
        Me.Button_Data_Chk = New System.Windows.Forms.Button
        Me.ComboBox_Car_Name = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox_File_Name = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox_Bikou = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_Car_No = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox_Car_Type = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox_Car = New System.Windows.Forms.PictureBox
        Me.DataGridView_Car = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARPHOTODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JISYACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel_Yotei = New System.Windows.Forms.Panel
        Me.CheckBox_Kadou_First_Set = New System.Windows.Forms.CheckBox
        Me.Button_Yotei_Write = New System.Windows.Forms.Button
        Me.Button_Yotei_Make = New System.Windows.Forms.Button
        Me.DataGridView_C_Yotei = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SY_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SY_YOTEI_FLG1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SY_DAY_BIKOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAR_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CAR_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.BindingSource_C_Yotei = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.DataGridView_Kadou = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARCODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HISTORYFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIVISIONFLGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARTYPEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARNAMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARNODataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SETDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYYOUBIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYDAYCLASSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SYDAYBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NTIMESTARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NTIMEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TORIHIKINAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBANAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NITEICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NTORIHIKICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGENBACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KA_CAR_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.KA_CAR_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.JITUTIMESTARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JITUTIMEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZANGYOTIMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMONEYKAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMONEYURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMONEYKAIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMONEYURIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMONEYURICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_JITU_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_JITU_URI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CJITUKAIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CJITUURIZanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CJITUKAICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CJITUURICikokuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CJITUAddNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CJITUKAIAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CJITUURIAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.END_STATE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_Car_View = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox_JITU_KEI = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox_JITU_KAI = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox_K_CNT = New System.Windows.Forms.TextBox
        Me.TextBox_JITU_URI = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.CheckBox_Y_Sime = New System.Windows.Forms.CheckBox
        Me.CheckBox_Y_Genba = New System.Windows.Forms.CheckBox
        Me.ComboBox_Y_Day_Kubun = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox_YO_End = New System.Windows.Forms.TextBox
        Me.TextBox_YO_Start = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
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
        Me.SYOHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SAGYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SAGYO_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Button_Del = New System.Windows.Forms.Button
        Me.Button_Add = New System.Windows.Forms.Button
        Me.Button_Save = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.TableAdapter_J_CAR = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_CARTableAdapter
        Me.TableAdapter_J_CAR_YOTEI = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_CAR_YOTEITableAdapter
        Me.TableAdapter_J_SYOHIN_USE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYOHIN_USETableAdapter
        Me.TableAdapter_VIEW_NITEI_CAR_LIST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.VIEW_NITEI_CAR_LISTTableAdapter
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingSource_Car, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Sel.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        CType(Me.PictureBox_Car, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Car, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Yotei.SuspendLayout()
        CType(Me.DataGridView_C_Yotei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BindingSource_C_Yotei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView_Kadou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Car_View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.BindingSource_Car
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
        Me.BindingNavigator1.Size = New System.Drawing.Size(717, 25)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingSource_Car
        '
        Me.BindingSource_Car.DataMember = "J_CAR"
        Me.BindingSource_Car.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Car.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_Car.Sort = ""
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TextBox_Car_Code
        '
        Me.TextBox_Car_Code.BackColor = System.Drawing.Color.White
        Me.TextBox_Car_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Car, "CAR_CODE", True))
        Me.TextBox_Car_Code.Enabled = False
        Me.TextBox_Car_Code.Location = New System.Drawing.Point(609, 3)
        Me.TextBox_Car_Code.Name = "TextBox_Car_Code"
        Me.TextBox_Car_Code.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_Car_Code.TabIndex = 37
        Me.TextBox_Car_Code.TabStop = False
        Me.TextBox_Car_Code.Text = "C080001"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 594)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(952, 22)
        Me.StatusStrip1.TabIndex = 53
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel_Sel
        '
        Me.Panel_Sel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Sel.Controls.Add(Me.CheckBox_List_All)
        Me.Panel_Sel.Controls.Add(Me.Label7)
        Me.Panel_Sel.Controls.Add(Me.ComboBox_C_Type_Sel)
        Me.Panel_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Sel.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Sel.Name = "Panel_Sel"
        Me.Panel_Sel.Size = New System.Drawing.Size(231, 44)
        Me.Panel_Sel.TabIndex = 3
        '
        'CheckBox_List_All
        '
        Me.CheckBox_List_All.AutoSize = True
        Me.CheckBox_List_All.Location = New System.Drawing.Point(5, 1)
        Me.CheckBox_List_All.Name = "CheckBox_List_All"
        Me.CheckBox_List_All.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_List_All.TabIndex = 1
        Me.CheckBox_List_All.Text = "削除データ表示"
        Me.CheckBox_List_All.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "車種絞込"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_C_Type_Sel
        '
        Me.ComboBox_C_Type_Sel.BackColor = System.Drawing.Color.White
        Me.ComboBox_C_Type_Sel.FormattingEnabled = True
        Me.ComboBox_C_Type_Sel.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_C_Type_Sel.Items.AddRange(New Object() {"全て"})
        Me.ComboBox_C_Type_Sel.Location = New System.Drawing.Point(62, 19)
        Me.ComboBox_C_Type_Sel.Name = "ComboBox_C_Type_Sel"
        Me.ComboBox_C_Type_Sel.Size = New System.Drawing.Size(159, 20)
        Me.ComboBox_C_Type_Sel.TabIndex = 1
        '
        'Panel_Head
        '
        Me.Panel_Head.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Head.Controls.Add(Me.Button_Data_Chk)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Car_Name)
        Me.Panel_Head.Controls.Add(Me.Label10)
        Me.Panel_Head.Controls.Add(Me.Label9)
        Me.Panel_Head.Controls.Add(Me.TextBox_File_Name)
        Me.Panel_Head.Controls.Add(Me.Button1)
        Me.Panel_Head.Controls.Add(Me.Label3)
        Me.Panel_Head.Controls.Add(Me.TextBox_Bikou)
        Me.Panel_Head.Controls.Add(Me.Label1)
        Me.Panel_Head.Controls.Add(Me.TextBox_Car_No)
        Me.Panel_Head.Controls.Add(Me.Label8)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Car_Type)
        Me.Panel_Head.Controls.Add(Me.Label2)
        Me.Panel_Head.Controls.Add(Me.PictureBox_Car)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Head.Location = New System.Drawing.Point(0, 25)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(717, 185)
        Me.Panel_Head.TabIndex = 1
        '
        'Button_Data_Chk
        '
        Me.Button_Data_Chk.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Data_Chk.Location = New System.Drawing.Point(402, 46)
        Me.Button_Data_Chk.Name = "Button_Data_Chk"
        Me.Button_Data_Chk.Size = New System.Drawing.Size(75, 18)
        Me.Button_Data_Chk.TabIndex = 4
        Me.Button_Data_Chk.Text = "重複チェック"
        Me.Button_Data_Chk.UseVisualStyleBackColor = True
        Me.Button_Data_Chk.Visible = False
        '
        'ComboBox_Car_Name
        '
        Me.ComboBox_Car_Name.BackColor = System.Drawing.Color.White
        Me.ComboBox_Car_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Car, "CAR_NAME", True))
        Me.ComboBox_Car_Name.FormattingEnabled = True
        Me.ComboBox_Car_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Car_Name.Location = New System.Drawing.Point(237, 23)
        Me.ComboBox_Car_Name.MaxLength = 30
        Me.ComboBox_Car_Name.Name = "ComboBox_Car_Name"
        Me.ComboBox_Car_Name.Size = New System.Drawing.Size(159, 20)
        Me.ComboBox_Car_Name.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(400, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(248, 12)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "※商品が1つの場合設定、2Tロングボックスなど"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(400, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(199, 12)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "※検索管理用、2Tトラックなどを設定"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_File_Name
        '
        Me.TextBox_File_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_File_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_File_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Car, "CAR_PHOTO", True))
        Me.TextBox_File_Name.Enabled = False
        Me.TextBox_File_Name.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_File_Name.Location = New System.Drawing.Point(272, 159)
        Me.TextBox_File_Name.MaxLength = 150
        Me.TextBox_File_Name.Name = "TextBox_File_Name"
        Me.TextBox_File_Name.Size = New System.Drawing.Size(439, 19)
        Me.TextBox_File_Name.TabIndex = 66
        Me.TextBox_File_Name.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 157)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "写真登録"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(202, 87)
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
        Me.TextBox_Bikou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Car, "CAR_BIKOU", True))
        Me.TextBox_Bikou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Bikou.Location = New System.Drawing.Point(190, 101)
        Me.TextBox_Bikou.Multiline = True
        Me.TextBox_Bikou.Name = "TextBox_Bikou"
        Me.TextBox_Bikou.Size = New System.Drawing.Size(520, 56)
        Me.TextBox_Bikou.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(189, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 12)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "ナンバー"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Car_No
        '
        Me.TextBox_Car_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Car_No.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Car, "CAR_NO", True))
        Me.TextBox_Car_No.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Car_No.Location = New System.Drawing.Point(237, 44)
        Me.TextBox_Car_No.MaxLength = 30
        Me.TextBox_Car_No.Multiline = True
        Me.TextBox_Car_No.Name = "TextBox_Car_No"
        Me.TextBox_Car_No.Size = New System.Drawing.Size(159, 36)
        Me.TextBox_Car_No.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(202, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "車種"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Car_Type
        '
        Me.ComboBox_Car_Type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Car_Type.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Car, "CAR_TYPE", True))
        Me.ComboBox_Car_Type.FormattingEnabled = True
        Me.ComboBox_Car_Type.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Car_Type.Location = New System.Drawing.Point(237, 2)
        Me.ComboBox_Car_Type.MaxLength = 30
        Me.ComboBox_Car_Type.Name = "ComboBox_Car_Type"
        Me.ComboBox_Car_Type.Size = New System.Drawing.Size(159, 20)
        Me.ComboBox_Car_Type.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(202, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "商品"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox_Car
        '
        Me.PictureBox_Car.BackColor = System.Drawing.Color.White
        Me.PictureBox_Car.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_Car.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_Car.Name = "PictureBox_Car"
        Me.PictureBox_Car.Size = New System.Drawing.Size(181, 181)
        Me.PictureBox_Car.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_Car.TabIndex = 0
        Me.PictureBox_Car.TabStop = False
        '
        'DataGridView_Car
        '
        Me.DataGridView_Car.AllowUserToAddRows = False
        Me.DataGridView_Car.AllowUserToDeleteRows = False
        Me.DataGridView_Car.AllowUserToOrderColumns = True
        Me.DataGridView_Car.AutoGenerateColumns = False
        Me.DataGridView_Car.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Car.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Car.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.CARTYPEDataGridViewTextBoxColumn, Me.CARNAMEDataGridViewTextBoxColumn, Me.CARNODataGridViewTextBoxColumn, Me.CARBIKOUDataGridViewTextBoxColumn, Me.CARPHOTODataGridViewTextBoxColumn, Me.C_ENTRY_DAY, Me.JISYACODEDataGridViewTextBoxColumn, Me.C_HISTORY_FLG, Me.C_DIVISION_FLG, Me.C_CHANGE_DAY})
        Me.DataGridView_Car.DataSource = Me.BindingSource_Car
        Me.DataGridView_Car.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Car.Location = New System.Drawing.Point(0, 44)
        Me.DataGridView_Car.Name = "DataGridView_Car"
        Me.DataGridView_Car.ReadOnly = True
        Me.DataGridView_Car.RowHeadersVisible = False
        Me.DataGridView_Car.RowHeadersWidth = 20
        Me.DataGridView_Car.RowTemplate.Height = 21
        Me.DataGridView_Car.Size = New System.Drawing.Size(231, 550)
        Me.DataGridView_Car.TabIndex = 4
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 22
        '
        'CARTYPEDataGridViewTextBoxColumn
        '
        Me.CARTYPEDataGridViewTextBoxColumn.DataPropertyName = "CAR_TYPE"
        Me.CARTYPEDataGridViewTextBoxColumn.HeaderText = "車種"
        Me.CARTYPEDataGridViewTextBoxColumn.Name = "CARTYPEDataGridViewTextBoxColumn"
        Me.CARTYPEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CARTYPEDataGridViewTextBoxColumn.Width = 54
        '
        'CARNAMEDataGridViewTextBoxColumn
        '
        Me.CARNAMEDataGridViewTextBoxColumn.DataPropertyName = "CAR_NAME"
        Me.CARNAMEDataGridViewTextBoxColumn.HeaderText = "作業"
        Me.CARNAMEDataGridViewTextBoxColumn.Name = "CARNAMEDataGridViewTextBoxColumn"
        Me.CARNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CARNAMEDataGridViewTextBoxColumn.Width = 54
        '
        'CARNODataGridViewTextBoxColumn
        '
        Me.CARNODataGridViewTextBoxColumn.DataPropertyName = "CAR_NO"
        Me.CARNODataGridViewTextBoxColumn.HeaderText = "ナンバー"
        Me.CARNODataGridViewTextBoxColumn.Name = "CARNODataGridViewTextBoxColumn"
        Me.CARNODataGridViewTextBoxColumn.ReadOnly = True
        Me.CARNODataGridViewTextBoxColumn.Width = 69
        '
        'CARBIKOUDataGridViewTextBoxColumn
        '
        Me.CARBIKOUDataGridViewTextBoxColumn.DataPropertyName = "CAR_BIKOU"
        Me.CARBIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.CARBIKOUDataGridViewTextBoxColumn.Name = "CARBIKOUDataGridViewTextBoxColumn"
        Me.CARBIKOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.CARBIKOUDataGridViewTextBoxColumn.Width = 54
        '
        'CARPHOTODataGridViewTextBoxColumn
        '
        Me.CARPHOTODataGridViewTextBoxColumn.DataPropertyName = "CAR_PHOTO"
        Me.CARPHOTODataGridViewTextBoxColumn.HeaderText = "CAR_PHOTO"
        Me.CARPHOTODataGridViewTextBoxColumn.Name = "CARPHOTODataGridViewTextBoxColumn"
        Me.CARPHOTODataGridViewTextBoxColumn.ReadOnly = True
        Me.CARPHOTODataGridViewTextBoxColumn.Visible = False
        Me.CARPHOTODataGridViewTextBoxColumn.Width = 96
        '
        'C_ENTRY_DAY
        '
        Me.C_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.C_ENTRY_DAY.HeaderText = "初期登録日"
        Me.C_ENTRY_DAY.Name = "C_ENTRY_DAY"
        Me.C_ENTRY_DAY.ReadOnly = True
        Me.C_ENTRY_DAY.Width = 90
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
        'C_HISTORY_FLG
        '
        Me.C_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.C_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.C_HISTORY_FLG.Name = "C_HISTORY_FLG"
        Me.C_HISTORY_FLG.ReadOnly = True
        Me.C_HISTORY_FLG.Visible = False
        Me.C_HISTORY_FLG.Width = 103
        '
        'C_DIVISION_FLG
        '
        Me.C_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.C_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.C_DIVISION_FLG.Name = "C_DIVISION_FLG"
        Me.C_DIVISION_FLG.ReadOnly = True
        Me.C_DIVISION_FLG.Visible = False
        Me.C_DIVISION_FLG.Width = 103
        '
        'C_CHANGE_DAY
        '
        Me.C_CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.C_CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.C_CHANGE_DAY.Name = "C_CHANGE_DAY"
        Me.C_CHANGE_DAY.ReadOnly = True
        Me.C_CHANGE_DAY.Visible = False
        Me.C_CHANGE_DAY.Width = 104
        '
        'Panel_Yotei
        '
        Me.Panel_Yotei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Yotei.Controls.Add(Me.CheckBox_Kadou_First_Set)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_Write)
        Me.Panel_Yotei.Controls.Add(Me.Button_Yotei_Make)
        Me.Panel_Yotei.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Yotei.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Yotei.Name = "Panel_Yotei"
        Me.Panel_Yotei.Size = New System.Drawing.Size(689, 31)
        Me.Panel_Yotei.TabIndex = 1
        '
        'CheckBox_Kadou_First_Set
        '
        Me.CheckBox_Kadou_First_Set.AutoSize = True
        Me.CheckBox_Kadou_First_Set.Checked = True
        Me.CheckBox_Kadou_First_Set.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Kadou_First_Set.Location = New System.Drawing.Point(7, 7)
        Me.CheckBox_Kadou_First_Set.Name = "CheckBox_Kadou_First_Set"
        Me.CheckBox_Kadou_First_Set.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Kadou_First_Set.TabIndex = 1
        Me.CheckBox_Kadou_First_Set.Text = "稼動初期設定"
        Me.CheckBox_Kadou_First_Set.UseVisualStyleBackColor = True
        '
        'Button_Yotei_Write
        '
        Me.Button_Yotei_Write.Location = New System.Drawing.Point(191, 3)
        Me.Button_Yotei_Write.Name = "Button_Yotei_Write"
        Me.Button_Yotei_Write.Size = New System.Drawing.Size(70, 23)
        Me.Button_Yotei_Write.TabIndex = 3
        Me.Button_Yotei_Write.Text = "予定登録"
        Me.Button_Yotei_Write.UseVisualStyleBackColor = True
        '
        'Button_Yotei_Make
        '
        Me.Button_Yotei_Make.Location = New System.Drawing.Point(105, 3)
        Me.Button_Yotei_Make.Name = "Button_Yotei_Make"
        Me.Button_Yotei_Make.Size = New System.Drawing.Size(80, 23)
        Me.Button_Yotei_Make.TabIndex = 2
        Me.Button_Yotei_Make.Text = "予定日作成"
        Me.Button_Yotei_Make.UseVisualStyleBackColor = True
        '
        'DataGridView_C_Yotei
        '
        Me.DataGridView_C_Yotei.AllowUserToAddRows = False
        Me.DataGridView_C_Yotei.AllowUserToDeleteRows = False
        Me.DataGridView_C_Yotei.AllowUserToOrderColumns = True
        Me.DataGridView_C_Yotei.AutoGenerateColumns = False
        Me.DataGridView_C_Yotei.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_C_Yotei.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_C_Yotei.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.SET_DAY, Me.SY_DAY_CLASS, Me.SY_YOTEI_FLG1, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.SY_DAY_BIKOU, Me.NITEI_CODE, Me.CAR_END_FLG, Me.CAR_SHIME_FLG, Me.DataGridViewTextBoxColumn1})
        Me.DataGridView_C_Yotei.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_C_Yotei.DataSource = Me.BindingSource_C_Yotei
        Me.DataGridView_C_Yotei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_C_Yotei.Location = New System.Drawing.Point(3, 34)
        Me.DataGridView_C_Yotei.Name = "DataGridView_C_Yotei"
        Me.DataGridView_C_Yotei.RowHeadersWidth = 20
        Me.DataGridView_C_Yotei.RowTemplate.Height = 21
        Me.DataGridView_C_Yotei.Size = New System.Drawing.Size(689, 213)
        Me.DataGridView_C_Yotei.TabIndex = 2
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CAR_CODE"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CAR_CODE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 70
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
        Me.SY_YOTEI_FLG1.Width = 35
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CAR_TYPE"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CAR_TYPE"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 86
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CAR_NAME"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CAR_NAME"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 90
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CAR_NO"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CAR_NO"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 74
        '
        'SY_DAY_BIKOU
        '
        Me.SY_DAY_BIKOU.DataPropertyName = "SY_DAY_BIKOU"
        Me.SY_DAY_BIKOU.HeaderText = "コメント"
        Me.SY_DAY_BIKOU.Name = "SY_DAY_BIKOU"
        Me.SY_DAY_BIKOU.Width = 63
        '
        'NITEI_CODE
        '
        Me.NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NITEI_CODE.HeaderText = "日程番号"
        Me.NITEI_CODE.Name = "NITEI_CODE"
        Me.NITEI_CODE.ReadOnly = True
        Me.NITEI_CODE.Width = 78
        '
        'CAR_END_FLG
        '
        Me.CAR_END_FLG.DataPropertyName = "CAR_END_FLG"
        Me.CAR_END_FLG.HeaderText = "CAR_END_FLG"
        Me.CAR_END_FLG.Name = "CAR_END_FLG"
        Me.CAR_END_FLG.Visible = False
        Me.CAR_END_FLG.Width = 87
        '
        'CAR_SHIME_FLG
        '
        Me.CAR_SHIME_FLG.DataPropertyName = "CAR_SHIME_FLG"
        Me.CAR_SHIME_FLG.HeaderText = "CAR_SHIME_FLG"
        Me.CAR_SHIME_FLG.Name = "CAR_SHIME_FLG"
        Me.CAR_SHIME_FLG.Visible = False
        Me.CAR_SHIME_FLG.Width = 98
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "END_STATE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "END_STATE"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 93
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
        'BindingSource_C_Yotei
        '
        Me.BindingSource_C_Yotei.DataMember = "J_CAR_YOTEI"
        Me.BindingSource_C_Yotei.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_C_Yotei.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_C_Yotei.Sort = "CAR_CODE ASC, SET_DAY ASC"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 210)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(717, 384)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(709, 359)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "予定"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(3, 81)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(703, 275)
        Me.TabControl2.TabIndex = 3
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView_C_Yotei)
        Me.TabPage3.Controls.Add(Me.Panel_Yotei)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(695, 250)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "予定"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView_Kadou)
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(695, 250)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "結果"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView_Kadou
        '
        Me.DataGridView_Kadou.AllowUserToAddRows = False
        Me.DataGridView_Kadou.AllowUserToDeleteRows = False
        Me.DataGridView_Kadou.AllowUserToOrderColumns = True
        Me.DataGridView_Kadou.AutoGenerateColumns = False
        Me.DataGridView_Kadou.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Kadou.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Kadou.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.CARCODEDataGridViewTextBoxColumn1, Me.HISTORYFLGDataGridViewTextBoxColumn1, Me.DIVISIONFLGDataGridViewTextBoxColumn1, Me.CARTYPEDataGridViewTextBoxColumn1, Me.CARNAMEDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.CARNODataGridViewTextBoxColumn1, Me.SETDAYDataGridViewTextBoxColumn, Me.SYYOUBIDataGridViewTextBoxColumn, Me.SYDAYCLASSDataGridViewTextBoxColumn, Me.SYYOTEIFLG1DataGridViewCheckBoxColumn, Me.SYDAYBIKOUDataGridViewTextBoxColumn, Me.NTIMESTARTDataGridViewTextBoxColumn, Me.NTIMEENDDataGridViewTextBoxColumn, Me.TORIHIKINAMEDataGridViewTextBoxColumn, Me.GENBANAMEDataGridViewTextBoxColumn, Me.NITEICODEDataGridViewTextBoxColumn, Me.NTORIHIKICODEDataGridViewTextBoxColumn, Me.NGENBACODEDataGridViewTextBoxColumn, Me.KA_CAR_END_FLG, Me.KA_CAR_SHIME_FLG, Me.JITUTIMESTARTDataGridViewTextBoxColumn, Me.JITUTIMEENDDataGridViewTextBoxColumn, Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn, Me.CHIKOKUTIMEDataGridViewTextBoxColumn, Me.ZANGYOTIMEDataGridViewTextBoxColumn, Me.CMONEYKAIDataGridViewTextBoxColumn, Me.CMONEYURIDataGridViewTextBoxColumn, Me.CMONEYKAIZanDataGridViewTextBoxColumn, Me.CMONEYURIZanDataGridViewTextBoxColumn, Me.CMONEYKAICikokuDataGridViewTextBoxColumn, Me.CMONEYURICikokuDataGridViewTextBoxColumn, Me.C_JITU_KAI, Me.C_JITU_URI, Me.CJITUKAIZanDataGridViewTextBoxColumn, Me.CJITUURIZanDataGridViewTextBoxColumn, Me.CJITUKAICikokuDataGridViewTextBoxColumn, Me.CJITUURICikokuDataGridViewTextBoxColumn, Me.CJITUAddNAMEDataGridViewTextBoxColumn, Me.CJITUKAIAddDataGridViewTextBoxColumn, Me.CJITUURIAddDataGridViewTextBoxColumn, Me.END_STATE})
        Me.DataGridView_Kadou.DataSource = Me.BindingSource_Car_View
        Me.DataGridView_Kadou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Kadou.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView_Kadou.Name = "DataGridView_Kadou"
        Me.DataGridView_Kadou.ReadOnly = True
        Me.DataGridView_Kadou.RowHeadersWidth = 20
        Me.DataGridView_Kadou.RowTemplate.Height = 21
        Me.DataGridView_Kadou.Size = New System.Drawing.Size(689, 217)
        Me.DataGridView_Kadou.TabIndex = 2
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
        'CARCODEDataGridViewTextBoxColumn1
        '
        Me.CARCODEDataGridViewTextBoxColumn1.DataPropertyName = "CAR_CODE"
        Me.CARCODEDataGridViewTextBoxColumn1.HeaderText = "CAR_CODE"
        Me.CARCODEDataGridViewTextBoxColumn1.Name = "CARCODEDataGridViewTextBoxColumn1"
        Me.CARCODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CARCODEDataGridViewTextBoxColumn1.Visible = False
        Me.CARCODEDataGridViewTextBoxColumn1.Width = 70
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
        'CARTYPEDataGridViewTextBoxColumn1
        '
        Me.CARTYPEDataGridViewTextBoxColumn1.DataPropertyName = "CAR_TYPE"
        Me.CARTYPEDataGridViewTextBoxColumn1.HeaderText = "車種"
        Me.CARTYPEDataGridViewTextBoxColumn1.Name = "CARTYPEDataGridViewTextBoxColumn1"
        Me.CARTYPEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CARTYPEDataGridViewTextBoxColumn1.Width = 54
        '
        'CARNAMEDataGridViewTextBoxColumn1
        '
        Me.CARNAMEDataGridViewTextBoxColumn1.DataPropertyName = "CAR_NAME"
        Me.CARNAMEDataGridViewTextBoxColumn1.HeaderText = "作業１"
        Me.CARNAMEDataGridViewTextBoxColumn1.Name = "CARNAMEDataGridViewTextBoxColumn1"
        Me.CARNAMEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CARNAMEDataGridViewTextBoxColumn1.Width = 62
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SAGYO_NAME2"
        Me.DataGridViewTextBoxColumn2.HeaderText = "作業2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'CARNODataGridViewTextBoxColumn1
        '
        Me.CARNODataGridViewTextBoxColumn1.DataPropertyName = "CAR_NO"
        Me.CARNODataGridViewTextBoxColumn1.HeaderText = "ナンバー"
        Me.CARNODataGridViewTextBoxColumn1.Name = "CARNODataGridViewTextBoxColumn1"
        Me.CARNODataGridViewTextBoxColumn1.ReadOnly = True
        Me.CARNODataGridViewTextBoxColumn1.Width = 69
        '
        'SETDAYDataGridViewTextBoxColumn
        '
        Me.SETDAYDataGridViewTextBoxColumn.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn.HeaderText = "日付"
        Me.SETDAYDataGridViewTextBoxColumn.Name = "SETDAYDataGridViewTextBoxColumn"
        Me.SETDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.SETDAYDataGridViewTextBoxColumn.Width = 54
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
        'SYDAYCLASSDataGridViewTextBoxColumn
        '
        Me.SYDAYCLASSDataGridViewTextBoxColumn.DataPropertyName = "SY_DAY_CLASS"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.HeaderText = "日区分"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.Name = "SYDAYCLASSDataGridViewTextBoxColumn"
        Me.SYDAYCLASSDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYDAYCLASSDataGridViewTextBoxColumn.Width = 66
        '
        'SYYOTEIFLG1DataGridViewCheckBoxColumn
        '
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.DataPropertyName = "SY_YOTEI_FLG1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.HeaderText = "SY_YOTEI_FLG1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.Name = "SYYOTEIFLG1DataGridViewCheckBoxColumn"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.ReadOnly = True
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.Visible = False
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn.Width = 92
        '
        'SYDAYBIKOUDataGridViewTextBoxColumn
        '
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.DataPropertyName = "SY_DAY_BIKOU"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.HeaderText = "SY_DAY_BIKOU"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.Name = "SYDAYBIKOUDataGridViewTextBoxColumn"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.Visible = False
        Me.SYDAYBIKOUDataGridViewTextBoxColumn.Width = 109
        '
        'NTIMESTARTDataGridViewTextBoxColumn
        '
        Me.NTIMESTARTDataGridViewTextBoxColumn.DataPropertyName = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn.HeaderText = "開始予定"
        Me.NTIMESTARTDataGridViewTextBoxColumn.Name = "NTIMESTARTDataGridViewTextBoxColumn"
        Me.NTIMESTARTDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTIMESTARTDataGridViewTextBoxColumn.Visible = False
        Me.NTIMESTARTDataGridViewTextBoxColumn.Width = 78
        '
        'NTIMEENDDataGridViewTextBoxColumn
        '
        Me.NTIMEENDDataGridViewTextBoxColumn.DataPropertyName = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn.HeaderText = "終了予定"
        Me.NTIMEENDDataGridViewTextBoxColumn.Name = "NTIMEENDDataGridViewTextBoxColumn"
        Me.NTIMEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTIMEENDDataGridViewTextBoxColumn.Visible = False
        Me.NTIMEENDDataGridViewTextBoxColumn.Width = 78
        '
        'TORIHIKINAMEDataGridViewTextBoxColumn
        '
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.HeaderText = "取引先"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Name = "TORIHIKINAMEDataGridViewTextBoxColumn"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Width = 66
        '
        'GENBANAMEDataGridViewTextBoxColumn
        '
        Me.GENBANAMEDataGridViewTextBoxColumn.DataPropertyName = "GENBA_NAME"
        Me.GENBANAMEDataGridViewTextBoxColumn.HeaderText = "現場"
        Me.GENBANAMEDataGridViewTextBoxColumn.Name = "GENBANAMEDataGridViewTextBoxColumn"
        Me.GENBANAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBANAMEDataGridViewTextBoxColumn.Width = 54
        '
        'NITEICODEDataGridViewTextBoxColumn
        '
        Me.NITEICODEDataGridViewTextBoxColumn.DataPropertyName = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn.HeaderText = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn.Name = "NITEICODEDataGridViewTextBoxColumn"
        Me.NITEICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NITEICODEDataGridViewTextBoxColumn.Width = 93
        '
        'NTORIHIKICODEDataGridViewTextBoxColumn
        '
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.HeaderText = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.Name = "NTORIHIKICODEDataGridViewTextBoxColumn"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.Visible = False
        Me.NTORIHIKICODEDataGridViewTextBoxColumn.Width = 124
        '
        'NGENBACODEDataGridViewTextBoxColumn
        '
        Me.NGENBACODEDataGridViewTextBoxColumn.DataPropertyName = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn.HeaderText = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn.Name = "NGENBACODEDataGridViewTextBoxColumn"
        Me.NGENBACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NGENBACODEDataGridViewTextBoxColumn.Visible = False
        Me.NGENBACODEDataGridViewTextBoxColumn.Width = 116
        '
        'KA_CAR_END_FLG
        '
        Me.KA_CAR_END_FLG.DataPropertyName = "CAR_END_FLG"
        Me.KA_CAR_END_FLG.HeaderText = "現場終了"
        Me.KA_CAR_END_FLG.Name = "KA_CAR_END_FLG"
        Me.KA_CAR_END_FLG.ReadOnly = True
        Me.KA_CAR_END_FLG.Width = 59
        '
        'KA_CAR_SHIME_FLG
        '
        Me.KA_CAR_SHIME_FLG.DataPropertyName = "CAR_SHIME_FLG"
        Me.KA_CAR_SHIME_FLG.HeaderText = "〆"
        Me.KA_CAR_SHIME_FLG.Name = "KA_CAR_SHIME_FLG"
        Me.KA_CAR_SHIME_FLG.ReadOnly = True
        Me.KA_CAR_SHIME_FLG.Width = 23
        '
        'JITUTIMESTARTDataGridViewTextBoxColumn
        '
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_START"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.HeaderText = "開始"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.Name = "JITUTIMESTARTDataGridViewTextBoxColumn"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMESTARTDataGridViewTextBoxColumn.Width = 54
        '
        'JITUTIMEENDDataGridViewTextBoxColumn
        '
        Me.JITUTIMEENDDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_END"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.HeaderText = "終了"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.Name = "JITUTIMEENDDataGridViewTextBoxColumn"
        Me.JITUTIMEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMEENDDataGridViewTextBoxColumn.Width = 54
        '
        'JITUTIMEKYUKEIDataGridViewTextBoxColumn
        '
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_KYUKEI"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.HeaderText = "JITU_TIME_KYUKEI"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.Name = "JITUTIMEKYUKEIDataGridViewTextBoxColumn"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.Width = 128
        '
        'CHIKOKUTIMEDataGridViewTextBoxColumn
        '
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.DataPropertyName = "CHIKOKU_TIME"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.HeaderText = "CHIKOKU_TIME"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.Name = "CHIKOKUTIMEDataGridViewTextBoxColumn"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn.Width = 109
        '
        'ZANGYOTIMEDataGridViewTextBoxColumn
        '
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.DataPropertyName = "ZANGYO_TIME"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.HeaderText = "ZANGYO_TIME"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.Name = "ZANGYOTIMEDataGridViewTextBoxColumn"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZANGYOTIMEDataGridViewTextBoxColumn.Width = 106
        '
        'CMONEYKAIDataGridViewTextBoxColumn
        '
        Me.CMONEYKAIDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_KAI"
        Me.CMONEYKAIDataGridViewTextBoxColumn.HeaderText = "C_MONEY_KAI"
        Me.CMONEYKAIDataGridViewTextBoxColumn.Name = "CMONEYKAIDataGridViewTextBoxColumn"
        Me.CMONEYKAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYKAIDataGridViewTextBoxColumn.Width = 103
        '
        'CMONEYURIDataGridViewTextBoxColumn
        '
        Me.CMONEYURIDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_URI"
        Me.CMONEYURIDataGridViewTextBoxColumn.HeaderText = "C_MONEY_URI"
        Me.CMONEYURIDataGridViewTextBoxColumn.Name = "CMONEYURIDataGridViewTextBoxColumn"
        Me.CMONEYURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYURIDataGridViewTextBoxColumn.Width = 104
        '
        'CMONEYKAIZanDataGridViewTextBoxColumn
        '
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_KAI_Zan"
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.HeaderText = "C_MONEY_KAI_Zan"
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.Name = "CMONEYKAIZanDataGridViewTextBoxColumn"
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.Width = 126
        '
        'CMONEYURIZanDataGridViewTextBoxColumn
        '
        Me.CMONEYURIZanDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_URI_Zan"
        Me.CMONEYURIZanDataGridViewTextBoxColumn.HeaderText = "C_MONEY_URI_Zan"
        Me.CMONEYURIZanDataGridViewTextBoxColumn.Name = "CMONEYURIZanDataGridViewTextBoxColumn"
        Me.CMONEYURIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYURIZanDataGridViewTextBoxColumn.Width = 127
        '
        'CMONEYKAICikokuDataGridViewTextBoxColumn
        '
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_KAI_Cikoku"
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.HeaderText = "C_MONEY_KAI_Cikoku"
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.Name = "CMONEYKAICikokuDataGridViewTextBoxColumn"
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.Width = 142
        '
        'CMONEYURICikokuDataGridViewTextBoxColumn
        '
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_URI_Cikoku"
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.HeaderText = "C_MONEY_URI_Cikoku"
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.Name = "CMONEYURICikokuDataGridViewTextBoxColumn"
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.Width = 143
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
        'CJITUKAIZanDataGridViewTextBoxColumn
        '
        Me.CJITUKAIZanDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_KAI_Zan"
        Me.CJITUKAIZanDataGridViewTextBoxColumn.HeaderText = "C_JITU_KAI_Zan"
        Me.CJITUKAIZanDataGridViewTextBoxColumn.Name = "CJITUKAIZanDataGridViewTextBoxColumn"
        Me.CJITUKAIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUKAIZanDataGridViewTextBoxColumn.Width = 112
        '
        'CJITUURIZanDataGridViewTextBoxColumn
        '
        Me.CJITUURIZanDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_URI_Zan"
        Me.CJITUURIZanDataGridViewTextBoxColumn.HeaderText = "C_JITU_URI_Zan"
        Me.CJITUURIZanDataGridViewTextBoxColumn.Name = "CJITUURIZanDataGridViewTextBoxColumn"
        Me.CJITUURIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUURIZanDataGridViewTextBoxColumn.Width = 113
        '
        'CJITUKAICikokuDataGridViewTextBoxColumn
        '
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_KAI_Cikoku"
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.HeaderText = "C_JITU_KAI_Cikoku"
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.Name = "CJITUKAICikokuDataGridViewTextBoxColumn"
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.Width = 128
        '
        'CJITUURICikokuDataGridViewTextBoxColumn
        '
        Me.CJITUURICikokuDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_URI_Cikoku"
        Me.CJITUURICikokuDataGridViewTextBoxColumn.HeaderText = "C_JITU_URI_Cikoku"
        Me.CJITUURICikokuDataGridViewTextBoxColumn.Name = "CJITUURICikokuDataGridViewTextBoxColumn"
        Me.CJITUURICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUURICikokuDataGridViewTextBoxColumn.Width = 129
        '
        'CJITUAddNAMEDataGridViewTextBoxColumn
        '
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.DataPropertyName = "C_JITU__Add_NAME"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.HeaderText = "C_JITU__Add_NAME"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.Name = "CJITUAddNAMEDataGridViewTextBoxColumn"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUAddNAMEDataGridViewTextBoxColumn.Width = 131
        '
        'CJITUKAIAddDataGridViewTextBoxColumn
        '
        Me.CJITUKAIAddDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_KAI_Add"
        Me.CJITUKAIAddDataGridViewTextBoxColumn.HeaderText = "C_JITU_KAI_Add"
        Me.CJITUKAIAddDataGridViewTextBoxColumn.Name = "CJITUKAIAddDataGridViewTextBoxColumn"
        Me.CJITUKAIAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUKAIAddDataGridViewTextBoxColumn.Width = 113
        '
        'CJITUURIAddDataGridViewTextBoxColumn
        '
        Me.CJITUURIAddDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_URI_Add"
        Me.CJITUURIAddDataGridViewTextBoxColumn.HeaderText = "C_JITU_URI_Add"
        Me.CJITUURIAddDataGridViewTextBoxColumn.Name = "CJITUURIAddDataGridViewTextBoxColumn"
        Me.CJITUURIAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUURIAddDataGridViewTextBoxColumn.Width = 114
        '
        'END_STATE
        '
        Me.END_STATE.DataPropertyName = "END_STATE"
        Me.END_STATE.HeaderText = "END_STATE"
        Me.END_STATE.Name = "END_STATE"
        Me.END_STATE.ReadOnly = True
        Me.END_STATE.Width = 93
        '
        'BindingSource_Car_View
        '
        Me.BindingSource_Car_View.DataMember = "VIEW_NITEI_CAR_LIST"
        Me.BindingSource_Car_View.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Car_View.Sort = "SET_DAY ASC, N_TIME_START ASC"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TextBox_JITU_KEI)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_KAI)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.TextBox_K_CNT)
        Me.Panel1.Controls.Add(Me.TextBox_JITU_URI)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(689, 27)
        Me.Panel1.TabIndex = 1
        '
        'TextBox_JITU_KEI
        '
        Me.TextBox_JITU_KEI.BackColor = System.Drawing.Color.White
        Me.TextBox_JITU_KEI.Enabled = False
        Me.TextBox_JITU_KEI.Location = New System.Drawing.Point(400, 3)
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
        Me.Label52.Location = New System.Drawing.Point(362, 5)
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
        Me.TextBox_JITU_KAI.Location = New System.Drawing.Point(278, 3)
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
        Me.Label53.Location = New System.Drawing.Point(229, 5)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(49, 13)
        Me.Label53.TabIndex = 228
        Me.Label53.Text = "買合計"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(25, 6)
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
        Me.TextBox_K_CNT.Location = New System.Drawing.Point(56, 2)
        Me.TextBox_K_CNT.Name = "TextBox_K_CNT"
        Me.TextBox_K_CNT.Size = New System.Drawing.Size(26, 19)
        Me.TextBox_K_CNT.TabIndex = 225
        Me.TextBox_K_CNT.TabStop = False
        Me.TextBox_K_CNT.Text = "999"
        '
        'TextBox_JITU_URI
        '
        Me.TextBox_JITU_URI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox_JITU_URI.Enabled = False
        Me.TextBox_JITU_URI.Location = New System.Drawing.Point(144, 3)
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
        Me.Label58.Location = New System.Drawing.Point(96, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(49, 13)
        Me.Label58.TabIndex = 219
        Me.Label58.Text = "売合計"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Sime)
        Me.GroupBox7.Controls.Add(Me.CheckBox_Y_Genba)
        Me.GroupBox7.Controls.Add(Me.ComboBox_Y_Day_Kubun)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.TextBox_YO_End)
        Me.GroupBox7.Controls.Add(Me.TextBox_YO_Start)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox7.Location = New System.Drawing.Point(3, 45)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(703, 36)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "絞込"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(34, 15)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(29, 12)
        Me.Label51.TabIndex = 231
        Me.Label51.Text = "期間"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Y_Sime
        '
        Me.CheckBox_Y_Sime.AutoSize = True
        Me.CheckBox_Y_Sime.Location = New System.Drawing.Point(509, 13)
        Me.CheckBox_Y_Sime.Name = "CheckBox_Y_Sime"
        Me.CheckBox_Y_Sime.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Y_Sime.TabIndex = 3
        Me.CheckBox_Y_Sime.Text = "〆未終了"
        Me.CheckBox_Y_Sime.UseVisualStyleBackColor = True
        '
        'CheckBox_Y_Genba
        '
        Me.CheckBox_Y_Genba.AutoSize = True
        Me.CheckBox_Y_Genba.Location = New System.Drawing.Point(419, 14)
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
        Me.ComboBox_Y_Day_Kubun.Location = New System.Drawing.Point(312, 10)
        Me.ComboBox_Y_Day_Kubun.Name = "ComboBox_Y_Day_Kubun"
        Me.ComboBox_Y_Day_Kubun.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_Y_Day_Kubun.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(265, 14)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 12)
        Me.Label55.TabIndex = 227
        Me.Label55.Text = "日区分"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_YO_End
        '
        Me.TextBox_YO_End.BackColor = System.Drawing.Color.White
        Me.TextBox_YO_End.Location = New System.Drawing.Point(151, 11)
        Me.TextBox_YO_End.Name = "TextBox_YO_End"
        Me.TextBox_YO_End.ReadOnly = True
        Me.TextBox_YO_End.Size = New System.Drawing.Size(66, 19)
        Me.TextBox_YO_End.TabIndex = 220
        Me.TextBox_YO_End.TabStop = False
        Me.TextBox_YO_End.Text = "2008/10/28"
        '
        'TextBox_YO_Start
        '
        Me.TextBox_YO_Start.BackColor = System.Drawing.Color.White
        Me.TextBox_YO_Start.Location = New System.Drawing.Point(69, 11)
        Me.TextBox_YO_Start.Name = "TextBox_YO_Start"
        Me.TextBox_YO_Start.ReadOnly = True
        Me.TextBox_YO_Start.Size = New System.Drawing.Size(65, 19)
        Me.TextBox_YO_Start.TabIndex = 0
        Me.TextBox_YO_Start.TabStop = False
        Me.TextBox_YO_Start.Text = "2008/10/21"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(134, 15)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 222
        Me.Label56.Text = "～"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(703, 42)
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
        Me.RadioButton_SEL_Tuki.Location = New System.Drawing.Point(384, 19)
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
        Me.RadioButton_SEL_KIKAN.Location = New System.Drawing.Point(16, 19)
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
        Me.Button_Y_Day_Set.Location = New System.Drawing.Point(579, 16)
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
        Me.ComboBox_Y_Simebi.Location = New System.Drawing.Point(509, 18)
        Me.ComboBox_Y_Simebi.Name = "ComboBox_Y_Simebi"
        Me.ComboBox_Y_Simebi.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_Y_Simebi.TabIndex = 5
        Me.ComboBox_Y_Simebi.Text = "末日"
        '
        'ComboBox_Y_Month
        '
        Me.ComboBox_Y_Month.BackColor = System.Drawing.Color.White
        Me.ComboBox_Y_Month.FormattingEnabled = True
        Me.ComboBox_Y_Month.Location = New System.Drawing.Point(437, 18)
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
        Me.TabPage2.Size = New System.Drawing.Size(709, 359)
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
        Me.DataGridView_Tanka_List.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Tanka_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.JISYACODEDataGridViewTextBoxColumn1, Me.SYOHIN_CODE, Me.HISTORY_FLG, Me.DIVISION_FLG, Me.ENTRY_DAY, Me.CHANGEDAYDataGridViewTextBoxColumn1, Me.OYA, Me.OYA_CODE, Me.SYOHIN_NAME, Me.SAGYO_NAME, Me.SAGYO_NAME2, Me.DAY_CLASS, Me.VIEW_ORDER, Me.MONEY_KAI, Me.MONEY_URI, Me.MONEY_KAI_Zan, Me.MONEY_URI_Zan, Me.MONEY_KAI_Cikoku, Me.MONEY_URI_Cikoku, Me.DEF_S_TIME, Me.DEF_E_TIME, Me.DEF_KOUSOKU_TIME})
        Me.DataGridView_Tanka_List.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Tanka_List.DataSource = Me.BindingSource_Tanka
        Me.DataGridView_Tanka_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Tanka_List.Location = New System.Drawing.Point(3, 36)
        Me.DataGridView_Tanka_List.Name = "DataGridView_Tanka_List"
        Me.DataGridView_Tanka_List.RowHeadersWidth = 20
        Me.DataGridView_Tanka_List.RowTemplate.Height = 21
        Me.DataGridView_Tanka_List.Size = New System.Drawing.Size(703, 320)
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
        Me.SYOHIN_CODE.ReadOnly = True
        Me.SYOHIN_CODE.Visible = False
        Me.SYOHIN_CODE.Width = 59
        '
        'HISTORY_FLG
        '
        Me.HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.HISTORY_FLG.Name = "HISTORY_FLG"
        Me.HISTORY_FLG.ReadOnly = True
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
        Me.ENTRY_DAY.HeaderText = "登録日"
        Me.ENTRY_DAY.Name = "ENTRY_DAY"
        Me.ENTRY_DAY.ReadOnly = True
        Me.ENTRY_DAY.Visible = False
        Me.ENTRY_DAY.Width = 47
        '
        'CHANGEDAYDataGridViewTextBoxColumn1
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn1.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Name = "CHANGEDAYDataGridViewTextBoxColumn1"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Width = 85
        '
        'OYA
        '
        Me.OYA.DataPropertyName = "OYA"
        Me.OYA.HeaderText = "属性"
        Me.OYA.Name = "OYA"
        Me.OYA.ReadOnly = True
        Me.OYA.Visible = False
        Me.OYA.Width = 35
        '
        'OYA_CODE
        '
        Me.OYA_CODE.DataPropertyName = "OYA_CODE"
        Me.OYA_CODE.HeaderText = "元番号"
        Me.OYA_CODE.Name = "OYA_CODE"
        Me.OYA_CODE.ReadOnly = True
        Me.OYA_CODE.Width = 66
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
        Me.SAGYO_NAME2.HeaderText = "作業詳細"
        Me.SAGYO_NAME2.Name = "SAGYO_NAME2"
        Me.SAGYO_NAME2.ReadOnly = True
        Me.SAGYO_NAME2.Width = 78
        '
        'DAY_CLASS
        '
        Me.DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.DAY_CLASS.HeaderText = "日付区分"
        Me.DAY_CLASS.Name = "DAY_CLASS"
        Me.DAY_CLASS.ReadOnly = True
        Me.DAY_CLASS.Width = 78
        '
        'VIEW_ORDER
        '
        Me.VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.VIEW_ORDER.HeaderText = "表示順"
        Me.VIEW_ORDER.Name = "VIEW_ORDER"
        Me.VIEW_ORDER.Width = 66
        '
        'MONEY_KAI
        '
        Me.MONEY_KAI.DataPropertyName = "MONEY_KAI"
        Me.MONEY_KAI.HeaderText = "買"
        Me.MONEY_KAI.Name = "MONEY_KAI"
        Me.MONEY_KAI.Width = 42
        '
        'MONEY_URI
        '
        Me.MONEY_URI.DataPropertyName = "MONEY_URI"
        Me.MONEY_URI.HeaderText = "売"
        Me.MONEY_URI.Name = "MONEY_URI"
        Me.MONEY_URI.Width = 42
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
        Me.DEF_KOUSOKU_TIME.HeaderText = "実働時間"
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
        Me.Panel2.Size = New System.Drawing.Size(703, 33)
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
        Me.Button_T_ADD.Text = "単価作成"
        Me.Button_T_ADD.UseVisualStyleBackColor = True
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Add)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox_Car_Code)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Save)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Cancel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel_Head)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BindingNavigator1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView_Car)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_Sel)
        Me.SplitContainer1.Size = New System.Drawing.Size(952, 594)
        Me.SplitContainer1.SplitterDistance = 717
        Me.SplitContainer1.TabIndex = 202
        '
        'Button_Del
        '
        Me.Button_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Del.Location = New System.Drawing.Point(464, 1)
        Me.Button_Del.Name = "Button_Del"
        Me.Button_Del.Size = New System.Drawing.Size(70, 23)
        Me.Button_Del.TabIndex = 212
        Me.Button_Del.TabStop = False
        Me.Button_Del.Text = "削除"
        Me.Button_Del.UseVisualStyleBackColor = False
        '
        'Button_Add
        '
        Me.Button_Add.BackColor = System.Drawing.Color.White
        Me.Button_Add.Location = New System.Drawing.Point(202, 1)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(70, 23)
        Me.Button_Add.TabIndex = 209
        Me.Button_Add.TabStop = False
        Me.Button_Add.Text = "新規追加"
        Me.Button_Add.UseVisualStyleBackColor = False
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Save.Location = New System.Drawing.Point(278, 1)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(70, 23)
        Me.Button_Save.TabIndex = 211
        Me.Button_Save.TabStop = False
        Me.Button_Save.Text = "保存"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Cancel.Location = New System.Drawing.Point(354, 1)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Cancel.TabIndex = 210
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'TableAdapter_J_CAR
        '
        Me.TableAdapter_J_CAR.ClearBeforeFill = True
        '
        'TableAdapter_J_CAR_YOTEI
        '
        Me.TableAdapter_J_CAR_YOTEI.ClearBeforeFill = True
        '
        'TableAdapter_J_SYOHIN_USE
        '
        Me.TableAdapter_J_SYOHIN_USE.ClearBeforeFill = True
        '
        'TableAdapter_VIEW_NITEI_CAR_LIST
        '
        Me.TableAdapter_VIEW_NITEI_CAR_LIST.ClearBeforeFill = True
        '
        'Form_Car
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 616)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "Form_Car"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "車両台帳"
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingSource_Car, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Sel.ResumeLayout(False)
        Me.Panel_Sel.PerformLayout()
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        CType(Me.PictureBox_Car, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Car, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Yotei.ResumeLayout(False)
        Me.Panel_Yotei.PerformLayout()
        CType(Me.DataGridView_C_Yotei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingSource_C_Yotei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView_Kadou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Car_View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
