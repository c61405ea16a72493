<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_N_Genba_Sel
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_N_Genba_Sel))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl_GENBA_NAME = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingSource_Genba = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.DataGridView_Gen = New System.Windows.Forms.DataGridView
        Me.GENBACODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBASTATUS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBANAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBA_KADO_KUBUN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOU_NAME1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOU_NAME2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOU_NAME3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_YOTEI_NINZU_Cnt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G_YOTEI_CAR_Cnt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBAJYUSYO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYUGOUJYUSYO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBABIKOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button_N_CLR = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox_Kaisya_Name = New System.Windows.Forms.TextBox
        Me.BindingSource_Kai = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox_Genba_Name = New System.Windows.Forms.TextBox
        Me.CheckBox_Bikou = New System.Windows.Forms.CheckBox
        Me.CheckBox_Tantou3 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Tantou2 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Tantou1 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Syugou = New System.Windows.Forms.CheckBox
        Me.CheckBox_Jyusyo = New System.Windows.Forms.CheckBox
        Me.TableAdapter_T_GENBA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter
        Me.TextBox_Genba_Code = New System.Windows.Forms.TextBox
        Me.TextBox_Torihiki_Code = New System.Windows.Forms.TextBox
        Me.TableAdapter_T_KAISYA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.DataGridView_G_YOTEI = New System.Windows.Forms.DataGridView
        Me.GENBACODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYYOUBIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYDAYCLASSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.GY_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GY_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYNINZUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYDAYBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_G_YOTEI = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapter_T_GENBA_YOTEI_S = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBA_YOTEI_STableAdapter
        Me.TabControl_GENBA_NAME.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Gen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSource_Kai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView_G_YOTEI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_G_YOTEI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_GENBA_NAME
        '
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage1)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage5)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage6)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage7)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage8)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage9)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage10)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage11)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage12)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage13)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage14)
        Me.TabControl_GENBA_NAME.Controls.Add(Me.TabPage15)
        Me.TabControl_GENBA_NAME.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_GENBA_NAME.ItemSize = New System.Drawing.Size(25, 17)
        Me.TabControl_GENBA_NAME.Location = New System.Drawing.Point(0, 25)
        Me.TabControl_GENBA_NAME.Name = "TabControl_GENBA_NAME"
        Me.TabControl_GENBA_NAME.SelectedIndex = 0
        Me.TabControl_GENBA_NAME.Size = New System.Drawing.Size(728, 25)
        Me.TabControl_GENBA_NAME.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(720, 0)
        Me.TabPage1.TabIndex = 11
        Me.TabPage1.Text = "全て"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(720, 0)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "ア"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(720, 0)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "カ"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(720, 0)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "サ"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(720, 0)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "タ"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(720, 0)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "ナ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(720, 0)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = "ハ"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 21)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(720, 0)
        Me.TabPage11.TabIndex = 6
        Me.TabPage11.Text = "マ"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 21)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(720, 0)
        Me.TabPage12.TabIndex = 7
        Me.TabPage12.Text = "ヤ"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 21)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(720, 0)
        Me.TabPage13.TabIndex = 8
        Me.TabPage13.Text = "ラ"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Location = New System.Drawing.Point(4, 21)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(720, 0)
        Me.TabPage14.TabIndex = 9
        Me.TabPage14.Text = "ワ"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 21)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(720, 0)
        Me.TabPage15.TabIndex = 10
        Me.TabPage15.Text = "AB"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.BindingSource_Genba
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripSeparator1})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(728, 25)
        Me.BindingNavigator1.TabIndex = 97
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingSource_Genba
        '
        Me.BindingSource_Genba.DataMember = "T_GENBA"
        Me.BindingSource_Genba.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Genba.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_Genba.Sort = "GENBA_FURI ASC,GENBA_NAME ASC"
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
        Me.BindingNavigatorPositionItem.Enabled = False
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'DataGridView_Gen
        '
        Me.DataGridView_Gen.AllowUserToAddRows = False
        Me.DataGridView_Gen.AllowUserToDeleteRows = False
        Me.DataGridView_Gen.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView_Gen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView_Gen.AutoGenerateColumns = False
        Me.DataGridView_Gen.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Gen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Gen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GENBACODE, Me.GENBASTATUS, Me.GENBANAME, Me.GENBA_KADO_KUBUN, Me.G_TIME_START, Me.G_TIME_END, Me.TANTOU_NAME1, Me.TANTOU_NAME2, Me.TANTOU_NAME3, Me.G_YOTEI_NINZU_Cnt, Me.G_YOTEI_CAR_Cnt, Me.GENBAJYUSYO, Me.SYUGOUJYUSYO, Me.GENBABIKOU})
        Me.DataGridView_Gen.DataSource = Me.BindingSource_Genba
        Me.DataGridView_Gen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Gen.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Gen.MultiSelect = False
        Me.DataGridView_Gen.Name = "DataGridView_Gen"
        Me.DataGridView_Gen.ReadOnly = True
        Me.DataGridView_Gen.RowHeadersWidth = 15
        Me.DataGridView_Gen.RowTemplate.Height = 21
        Me.DataGridView_Gen.Size = New System.Drawing.Size(542, 345)
        Me.DataGridView_Gen.TabIndex = 3
        '
        'GENBACODE
        '
        Me.GENBACODE.DataPropertyName = "GENBA_CODE"
        Me.GENBACODE.HeaderText = "コード"
        Me.GENBACODE.Name = "GENBACODE"
        Me.GENBACODE.ReadOnly = True
        Me.GENBACODE.Width = 57
        '
        'GENBASTATUS
        '
        Me.GENBASTATUS.DataPropertyName = "GENBA_STATUS"
        Me.GENBASTATUS.HeaderText = "状況"
        Me.GENBASTATUS.Name = "GENBASTATUS"
        Me.GENBASTATUS.ReadOnly = True
        Me.GENBASTATUS.Width = 54
        '
        'GENBANAME
        '
        Me.GENBANAME.DataPropertyName = "GENBA_NAME"
        Me.GENBANAME.HeaderText = "現場名"
        Me.GENBANAME.Name = "GENBANAME"
        Me.GENBANAME.ReadOnly = True
        Me.GENBANAME.Width = 66
        '
        'GENBA_KADO_KUBUN
        '
        Me.GENBA_KADO_KUBUN.DataPropertyName = "GENBA_KADO_KUBUN"
        Me.GENBA_KADO_KUBUN.HeaderText = "日区分"
        Me.GENBA_KADO_KUBUN.Name = "GENBA_KADO_KUBUN"
        Me.GENBA_KADO_KUBUN.ReadOnly = True
        Me.GENBA_KADO_KUBUN.Width = 66
        '
        'G_TIME_START
        '
        Me.G_TIME_START.DataPropertyName = "G_TIME_START"
        Me.G_TIME_START.HeaderText = "開始予定"
        Me.G_TIME_START.Name = "G_TIME_START"
        Me.G_TIME_START.ReadOnly = True
        Me.G_TIME_START.Width = 78
        '
        'G_TIME_END
        '
        Me.G_TIME_END.DataPropertyName = "G_TIME_END"
        Me.G_TIME_END.HeaderText = "終了予定"
        Me.G_TIME_END.Name = "G_TIME_END"
        Me.G_TIME_END.ReadOnly = True
        Me.G_TIME_END.Width = 78
        '
        'TANTOU_NAME1
        '
        Me.TANTOU_NAME1.DataPropertyName = "TANTOU_NAME1"
        Me.TANTOU_NAME1.HeaderText = "主担当"
        Me.TANTOU_NAME1.Name = "TANTOU_NAME1"
        Me.TANTOU_NAME1.ReadOnly = True
        Me.TANTOU_NAME1.Width = 66
        '
        'TANTOU_NAME2
        '
        Me.TANTOU_NAME2.DataPropertyName = "TANTOU_NAME2"
        Me.TANTOU_NAME2.HeaderText = "担当2"
        Me.TANTOU_NAME2.Name = "TANTOU_NAME2"
        Me.TANTOU_NAME2.ReadOnly = True
        Me.TANTOU_NAME2.Width = 60
        '
        'TANTOU_NAME3
        '
        Me.TANTOU_NAME3.DataPropertyName = "TANTOU_NAME3"
        Me.TANTOU_NAME3.HeaderText = "担当3"
        Me.TANTOU_NAME3.Name = "TANTOU_NAME3"
        Me.TANTOU_NAME3.ReadOnly = True
        Me.TANTOU_NAME3.Width = 60
        '
        'G_YOTEI_NINZU_Cnt
        '
        Me.G_YOTEI_NINZU_Cnt.DataPropertyName = "G_YOTEI_NINZU_Cnt"
        Me.G_YOTEI_NINZU_Cnt.HeaderText = "予定人数"
        Me.G_YOTEI_NINZU_Cnt.Name = "G_YOTEI_NINZU_Cnt"
        Me.G_YOTEI_NINZU_Cnt.ReadOnly = True
        Me.G_YOTEI_NINZU_Cnt.Width = 78
        '
        'G_YOTEI_CAR_Cnt
        '
        Me.G_YOTEI_CAR_Cnt.DataPropertyName = "G_YOTEI_CAR_Cnt"
        Me.G_YOTEI_CAR_Cnt.HeaderText = "予定車両数"
        Me.G_YOTEI_CAR_Cnt.Name = "G_YOTEI_CAR_Cnt"
        Me.G_YOTEI_CAR_Cnt.ReadOnly = True
        Me.G_YOTEI_CAR_Cnt.Width = 90
        '
        'GENBAJYUSYO
        '
        Me.GENBAJYUSYO.DataPropertyName = "GENBA_JYUSYO"
        Me.GENBAJYUSYO.HeaderText = "現場住所"
        Me.GENBAJYUSYO.Name = "GENBAJYUSYO"
        Me.GENBAJYUSYO.ReadOnly = True
        Me.GENBAJYUSYO.Width = 78
        '
        'SYUGOUJYUSYO
        '
        Me.SYUGOUJYUSYO.DataPropertyName = "SYUGOU_JYUSYO"
        Me.SYUGOUJYUSYO.HeaderText = "集合場所"
        Me.SYUGOUJYUSYO.Name = "SYUGOUJYUSYO"
        Me.SYUGOUJYUSYO.ReadOnly = True
        Me.SYUGOUJYUSYO.Width = 78
        '
        'GENBABIKOU
        '
        Me.GENBABIKOU.DataPropertyName = "GENBA_BIKOU"
        Me.GENBABIKOU.HeaderText = "備考"
        Me.GENBABIKOU.Name = "GENBABIKOU"
        Me.GENBABIKOU.ReadOnly = True
        Me.GENBABIKOU.Width = 54
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_N_CLR)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.TextBox_Kaisya_Name)
        Me.GroupBox1.Controls.Add(Me.TextBox_Genba_Name)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Bikou)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Tantou3)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Tantou2)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Tantou1)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Syugou)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Jyusyo)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(728, 91)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "補充項目"
        '
        'Button_N_CLR
        '
        Me.Button_N_CLR.Location = New System.Drawing.Point(301, 46)
        Me.Button_N_CLR.Name = "Button_N_CLR"
        Me.Button_N_CLR.Size = New System.Drawing.Size(70, 20)
        Me.Button_N_CLR.TabIndex = 3
        Me.Button_N_CLR.Text = "日程クリア"
        Me.Button_N_CLR.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(11, 29)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
        Me.Label37.TabIndex = 76
        Me.Label37.Text = "事業所"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "現場名"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(23, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 75
        Me.Label36.Text = "会社"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Kaisya_Name
        '
        Me.TextBox_Kaisya_Name.AcceptsReturn = True
        Me.TextBox_Kaisya_Name.AcceptsTab = True
        Me.TextBox_Kaisya_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Kaisya_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Kai, "TORIHIKI_NAME", True))
        Me.TextBox_Kaisya_Name.Location = New System.Drawing.Point(58, 12)
        Me.TextBox_Kaisya_Name.Multiline = True
        Me.TextBox_Kaisya_Name.Name = "TextBox_Kaisya_Name"
        Me.TextBox_Kaisya_Name.ReadOnly = True
        Me.TextBox_Kaisya_Name.Size = New System.Drawing.Size(237, 33)
        Me.TextBox_Kaisya_Name.TabIndex = 1
        Me.TextBox_Kaisya_Name.TabStop = False
        '
        'BindingSource_Kai
        '
        Me.BindingSource_Kai.DataMember = "T_KAISYA"
        Me.BindingSource_Kai.DataSource = Me.PriviVexDataSet1
        '
        'TextBox_Genba_Name
        '
        Me.TextBox_Genba_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Genba_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_NAME", True))
        Me.TextBox_Genba_Name.Location = New System.Drawing.Point(58, 47)
        Me.TextBox_Genba_Name.Name = "TextBox_Genba_Name"
        Me.TextBox_Genba_Name.ReadOnly = True
        Me.TextBox_Genba_Name.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Genba_Name.TabIndex = 2
        Me.TextBox_Genba_Name.TabStop = False
        '
        'CheckBox_Bikou
        '
        Me.CheckBox_Bikou.AutoSize = True
        Me.CheckBox_Bikou.Checked = True
        Me.CheckBox_Bikou.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Bikou.Location = New System.Drawing.Point(160, 72)
        Me.CheckBox_Bikou.Name = "CheckBox_Bikou"
        Me.CheckBox_Bikou.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Bikou.TabIndex = 6
        Me.CheckBox_Bikou.Text = "備考"
        Me.CheckBox_Bikou.UseVisualStyleBackColor = True
        '
        'CheckBox_Tantou3
        '
        Me.CheckBox_Tantou3.AutoSize = True
        Me.CheckBox_Tantou3.Checked = True
        Me.CheckBox_Tantou3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Tantou3.Location = New System.Drawing.Point(391, 72)
        Me.CheckBox_Tantou3.Name = "CheckBox_Tantou3"
        Me.CheckBox_Tantou3.Size = New System.Drawing.Size(54, 16)
        Me.CheckBox_Tantou3.TabIndex = 9
        Me.CheckBox_Tantou3.Text = "担当3"
        Me.CheckBox_Tantou3.UseVisualStyleBackColor = True
        '
        'CheckBox_Tantou2
        '
        Me.CheckBox_Tantou2.AutoSize = True
        Me.CheckBox_Tantou2.Checked = True
        Me.CheckBox_Tantou2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Tantou2.Location = New System.Drawing.Point(313, 72)
        Me.CheckBox_Tantou2.Name = "CheckBox_Tantou2"
        Me.CheckBox_Tantou2.Size = New System.Drawing.Size(54, 16)
        Me.CheckBox_Tantou2.TabIndex = 8
        Me.CheckBox_Tantou2.Text = "担当2"
        Me.CheckBox_Tantou2.UseVisualStyleBackColor = True
        '
        'CheckBox_Tantou1
        '
        Me.CheckBox_Tantou1.AutoSize = True
        Me.CheckBox_Tantou1.Checked = True
        Me.CheckBox_Tantou1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Tantou1.Location = New System.Drawing.Point(227, 72)
        Me.CheckBox_Tantou1.Name = "CheckBox_Tantou1"
        Me.CheckBox_Tantou1.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Tantou1.TabIndex = 7
        Me.CheckBox_Tantou1.Text = "主担当者"
        Me.CheckBox_Tantou1.UseVisualStyleBackColor = True
        '
        'CheckBox_Syugou
        '
        Me.CheckBox_Syugou.AutoSize = True
        Me.CheckBox_Syugou.Checked = True
        Me.CheckBox_Syugou.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Syugou.Location = New System.Drawing.Point(82, 72)
        Me.CheckBox_Syugou.Name = "CheckBox_Syugou"
        Me.CheckBox_Syugou.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Syugou.TabIndex = 5
        Me.CheckBox_Syugou.Text = "集合場所"
        Me.CheckBox_Syugou.UseVisualStyleBackColor = True
        '
        'CheckBox_Jyusyo
        '
        Me.CheckBox_Jyusyo.AutoSize = True
        Me.CheckBox_Jyusyo.Checked = True
        Me.CheckBox_Jyusyo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Jyusyo.Location = New System.Drawing.Point(13, 72)
        Me.CheckBox_Jyusyo.Name = "CheckBox_Jyusyo"
        Me.CheckBox_Jyusyo.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Jyusyo.TabIndex = 4
        Me.CheckBox_Jyusyo.Text = "住所"
        Me.CheckBox_Jyusyo.UseVisualStyleBackColor = True
        '
        'TableAdapter_T_GENBA
        '
        Me.TableAdapter_T_GENBA.ClearBeforeFill = True
        '
        'TextBox_Genba_Code
        '
        Me.TextBox_Genba_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_CODE", True))
        Me.TextBox_Genba_Code.Location = New System.Drawing.Point(397, 3)
        Me.TextBox_Genba_Code.Name = "TextBox_Genba_Code"
        Me.TextBox_Genba_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_Genba_Code.TabIndex = 102
        Me.TextBox_Genba_Code.TabStop = False
        '
        'TextBox_Torihiki_Code
        '
        Me.TextBox_Torihiki_Code.Location = New System.Drawing.Point(326, 3)
        Me.TextBox_Torihiki_Code.Name = "TextBox_Torihiki_Code"
        Me.TextBox_Torihiki_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_Torihiki_Code.TabIndex = 101
        Me.TextBox_Torihiki_Code.TabStop = False
        '
        'TableAdapter_T_KAISYA
        '
        Me.TableAdapter_T_KAISYA.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 141)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView_Gen)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView_G_YOTEI)
        Me.SplitContainer1.Size = New System.Drawing.Size(728, 345)
        Me.SplitContainer1.SplitterDistance = 542
        Me.SplitContainer1.TabIndex = 103
        '
        'DataGridView_G_YOTEI
        '
        Me.DataGridView_G_YOTEI.AllowUserToAddRows = False
        Me.DataGridView_G_YOTEI.AllowUserToDeleteRows = False
        Me.DataGridView_G_YOTEI.AllowUserToOrderColumns = True
        Me.DataGridView_G_YOTEI.AutoGenerateColumns = False
        Me.DataGridView_G_YOTEI.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_G_YOTEI.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_G_YOTEI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_G_YOTEI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GENBACODEDataGridViewTextBoxColumn1, Me.GYYOUBIDataGridViewTextBoxColumn, Me.GYDAYCLASSDataGridViewTextBoxColumn, Me.GYYOTEIFLG1DataGridViewTextBoxColumn, Me.GY_TIME_START, Me.GY_TIME_END, Me.GYNINZUDataGridViewTextBoxColumn, Me.GYDAYBIKOUDataGridViewTextBoxColumn})
        Me.DataGridView_G_YOTEI.DataSource = Me.BindingSource_G_YOTEI
        Me.DataGridView_G_YOTEI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_G_YOTEI.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_G_YOTEI.Name = "DataGridView_G_YOTEI"
        Me.DataGridView_G_YOTEI.RowHeadersVisible = False
        Me.DataGridView_G_YOTEI.RowHeadersWidth = 15
        Me.DataGridView_G_YOTEI.RowTemplate.Height = 21
        Me.DataGridView_G_YOTEI.Size = New System.Drawing.Size(182, 345)
        Me.DataGridView_G_YOTEI.TabIndex = 4
        '
        'GENBACODEDataGridViewTextBoxColumn1
        '
        Me.GENBACODEDataGridViewTextBoxColumn1.DataPropertyName = "GENBA_CODE"
        Me.GENBACODEDataGridViewTextBoxColumn1.HeaderText = "現場コード"
        Me.GENBACODEDataGridViewTextBoxColumn1.Name = "GENBACODEDataGridViewTextBoxColumn1"
        Me.GENBACODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.GENBACODEDataGridViewTextBoxColumn1.Width = 81
        '
        'GYYOUBIDataGridViewTextBoxColumn
        '
        Me.GYYOUBIDataGridViewTextBoxColumn.DataPropertyName = "GY_YOUBI"
        Me.GYYOUBIDataGridViewTextBoxColumn.HeaderText = "日付or曜日"
        Me.GYYOUBIDataGridViewTextBoxColumn.Name = "GYYOUBIDataGridViewTextBoxColumn"
        Me.GYYOUBIDataGridViewTextBoxColumn.ReadOnly = True
        Me.GYYOUBIDataGridViewTextBoxColumn.Width = 88
        '
        'GYDAYCLASSDataGridViewTextBoxColumn
        '
        Me.GYDAYCLASSDataGridViewTextBoxColumn.DataPropertyName = "GY_DAY_CLASS"
        Me.GYDAYCLASSDataGridViewTextBoxColumn.HeaderText = "日区分"
        Me.GYDAYCLASSDataGridViewTextBoxColumn.Name = "GYDAYCLASSDataGridViewTextBoxColumn"
        Me.GYDAYCLASSDataGridViewTextBoxColumn.ReadOnly = True
        Me.GYDAYCLASSDataGridViewTextBoxColumn.Width = 66
        '
        'GYYOTEIFLG1DataGridViewTextBoxColumn
        '
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.DataPropertyName = "GY_YOTEI_FLG1"
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.HeaderText = "可否"
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.Name = "GYYOTEIFLG1DataGridViewTextBoxColumn"
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GYYOTEIFLG1DataGridViewTextBoxColumn.Width = 54
        '
        'GY_TIME_START
        '
        Me.GY_TIME_START.DataPropertyName = "GY_TIME_START"
        Me.GY_TIME_START.HeaderText = "開始時間"
        Me.GY_TIME_START.Name = "GY_TIME_START"
        Me.GY_TIME_START.Width = 78
        '
        'GY_TIME_END
        '
        Me.GY_TIME_END.DataPropertyName = "GY_TIME_END"
        Me.GY_TIME_END.HeaderText = "終了時間"
        Me.GY_TIME_END.Name = "GY_TIME_END"
        Me.GY_TIME_END.Width = 78
        '
        'GYNINZUDataGridViewTextBoxColumn
        '
        Me.GYNINZUDataGridViewTextBoxColumn.DataPropertyName = "GY_NINZU"
        Me.GYNINZUDataGridViewTextBoxColumn.HeaderText = "人数"
        Me.GYNINZUDataGridViewTextBoxColumn.Name = "GYNINZUDataGridViewTextBoxColumn"
        Me.GYNINZUDataGridViewTextBoxColumn.Width = 54
        '
        'GYDAYBIKOUDataGridViewTextBoxColumn
        '
        Me.GYDAYBIKOUDataGridViewTextBoxColumn.DataPropertyName = "GY_DAY_BIKOU"
        Me.GYDAYBIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.GYDAYBIKOUDataGridViewTextBoxColumn.Name = "GYDAYBIKOUDataGridViewTextBoxColumn"
        Me.GYDAYBIKOUDataGridViewTextBoxColumn.Width = 54
        '
        'BindingSource_G_YOTEI
        '
        Me.BindingSource_G_YOTEI.DataMember = "T_GENBA_YOTEI_S"
        Me.BindingSource_G_YOTEI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_G_YOTEI.Filter = ""
        Me.BindingSource_G_YOTEI.Sort = "VIEW_ORDER1 Asc,GY_YOUBI Asc,GY_DAY_CLASS Asc"
        '
        'TableAdapter_T_GENBA_YOTEI_S
        '
        Me.TableAdapter_T_GENBA_YOTEI_S.ClearBeforeFill = True
        '
        'Form_N_Genba_Sel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 486)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TextBox_Genba_Code)
        Me.Controls.Add(Me.TextBox_Torihiki_Code)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl_GENBA_NAME)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Name = "Form_N_Genba_Sel"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "-予定表-　現場選択"
        Me.TopMost = True
        Me.TabControl_GENBA_NAME.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Gen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSource_Kai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView_G_YOTEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_G_YOTEI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl_GENBA_NAME As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingSource_Genba As System.Windows.Forms.BindingSource
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents DataGridView_Gen As System.Windows.Forms.DataGridView
    Friend WithEvents TableAdapter_T_GENBA As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Tantou3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Tantou2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Tantou1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Syugou As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Jyusyo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Bikou As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Kaisya_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Genba_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Genba_Code As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Torihiki_Code As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingSource_Kai As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_KAISYA As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button_N_CLR As System.Windows.Forms.Button
    Friend WithEvents GENBACODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBASTATUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBANAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBA_KADO_KUBUN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOU_NAME1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOU_NAME2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOU_NAME3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_YOTEI_NINZU_Cnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G_YOTEI_CAR_Cnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBAJYUSYO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYUGOUJYUSYO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBABIKOU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents BindingSource_G_YOTEI As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_GENBA_YOTEI_S As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBA_YOTEI_STableAdapter
    Friend WithEvents DataGridView_G_YOTEI As System.Windows.Forms.DataGridView
    Friend WithEvents GENBACODEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYYOUBIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYDAYCLASSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYYOTEIFLG1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GY_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GY_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYNINZUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYDAYBIKOUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
