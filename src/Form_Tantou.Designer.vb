<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Tantou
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Tantou))
        Me.TabControl_Sel = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingSource_TAN = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Panel_Head = New System.Windows.Forms.Panel
        Me.Button_Data_Chk = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_Tantou_FAX = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox_Tantou_TEL = New System.Windows.Forms.TextBox
        Me.ComboBox_Keisyou = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox_T_Keitai_Mail = New System.Windows.Forms.TextBox
        Me.TextBox_Tantou_Name = New System.Windows.Forms.TextBox
        Me.TextBox_Tantou_Keitai = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_Tantou_Furi = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button_Kaisya = New System.Windows.Forms.Button
        Me.TextBox_Kaisya_Name = New System.Windows.Forms.TextBox
        Me.TextBox_Tantou_Code = New System.Windows.Forms.TextBox
        Me.TextBox_Torihiki_Code = New System.Windows.Forms.TextBox
        Me.StatusStrip_SYAIN = New System.Windows.Forms.StatusStrip
        Me.DataGridView_Tan = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JISYACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TORIHIKICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUFURIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KEISYOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUYUBINDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUKEITAIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUTELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUFAXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUBIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.T_CHANGE_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableAdapter_T_TANTOU = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_TANTOUTableAdapter
        Me.Button_Del = New System.Windows.Forms.Button
        Me.Button_Add = New System.Windows.Forms.Button
        Me.Button_Save = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Panel_Sel = New System.Windows.Forms.Panel
        Me.CheckBox_List_All = New System.Windows.Forms.CheckBox
        Me.TabControl_Sel.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingSource_TAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Head.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView_Tan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel_Sel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_Sel
        '
        Me.TabControl_Sel.Controls.Add(Me.TabPage3)
        Me.TabControl_Sel.Controls.Add(Me.TabPage1)
        Me.TabControl_Sel.Controls.Add(Me.TabPage2)
        Me.TabControl_Sel.Controls.Add(Me.TabPage5)
        Me.TabControl_Sel.Controls.Add(Me.TabPage6)
        Me.TabControl_Sel.Controls.Add(Me.TabPage7)
        Me.TabControl_Sel.Controls.Add(Me.TabPage8)
        Me.TabControl_Sel.Controls.Add(Me.TabPage9)
        Me.TabControl_Sel.Controls.Add(Me.TabPage10)
        Me.TabControl_Sel.Controls.Add(Me.TabPage11)
        Me.TabControl_Sel.Controls.Add(Me.TabPage12)
        Me.TabControl_Sel.Controls.Add(Me.TabPage13)
        Me.TabControl_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_Sel.ItemSize = New System.Drawing.Size(5, 17)
        Me.TabControl_Sel.Location = New System.Drawing.Point(0, 22)
        Me.TabControl_Sel.Multiline = True
        Me.TabControl_Sel.Name = "TabControl_Sel"
        Me.TabControl_Sel.Padding = New System.Drawing.Point(0, 3)
        Me.TabControl_Sel.SelectedIndex = 0
        Me.TabControl_Sel.Size = New System.Drawing.Size(373, 41)
        Me.TabControl_Sel.TabIndex = 3
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(365, 16)
        Me.TabPage3.TabIndex = 11
        Me.TabPage3.Text = "全て"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(365, 16)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ア"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(365, 16)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "カ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(365, 16)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "サ"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(365, 16)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "タ"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(365, 16)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "ナ"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(365, 16)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "ハ"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(365, 16)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "マ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(365, 16)
        Me.TabPage10.TabIndex = 7
        Me.TabPage10.Text = "ヤ"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 21)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(365, 16)
        Me.TabPage11.TabIndex = 8
        Me.TabPage11.Text = "ラ"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 21)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(365, 16)
        Me.TabPage12.TabIndex = 9
        Me.TabPage12.Text = "ワ"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 21)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(365, 16)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "AB"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.BindingSource_TAN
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
        Me.BindingNavigator1.Size = New System.Drawing.Size(794, 25)
        Me.BindingNavigator1.TabIndex = 58
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingSource_TAN
        '
        Me.BindingSource_TAN.DataMember = "T_TANTOU"
        Me.BindingSource_TAN.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_TAN.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_TAN.Sort = ""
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
        'Panel_Head
        '
        Me.Panel_Head.Controls.Add(Me.Button_Data_Chk)
        Me.Panel_Head.Controls.Add(Me.Label5)
        Me.Panel_Head.Controls.Add(Me.RichTextBox1)
        Me.Panel_Head.Controls.Add(Me.Label40)
        Me.Panel_Head.Controls.Add(Me.Label11)
        Me.Panel_Head.Controls.Add(Me.TextBox9)
        Me.Panel_Head.Controls.Add(Me.Label10)
        Me.Panel_Head.Controls.Add(Me.TextBox8)
        Me.Panel_Head.Controls.Add(Me.Label9)
        Me.Panel_Head.Controls.Add(Me.TextBox10)
        Me.Panel_Head.Controls.Add(Me.Label1)
        Me.Panel_Head.Controls.Add(Me.TextBox_Tantou_FAX)
        Me.Panel_Head.Controls.Add(Me.Label6)
        Me.Panel_Head.Controls.Add(Me.TextBox_Tantou_TEL)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Keisyou)
        Me.Panel_Head.Controls.Add(Me.Label7)
        Me.Panel_Head.Controls.Add(Me.TextBox_T_Keitai_Mail)
        Me.Panel_Head.Controls.Add(Me.TextBox_Tantou_Name)
        Me.Panel_Head.Controls.Add(Me.TextBox_Tantou_Keitai)
        Me.Panel_Head.Controls.Add(Me.Label4)
        Me.Panel_Head.Controls.Add(Me.Label3)
        Me.Panel_Head.Controls.Add(Me.Label2)
        Me.Panel_Head.Controls.Add(Me.TextBox_Tantou_Furi)
        Me.Panel_Head.Controls.Add(Me.GroupBox1)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(417, 521)
        Me.Panel_Head.TabIndex = 1
        '
        'Button_Data_Chk
        '
        Me.Button_Data_Chk.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Data_Chk.Location = New System.Drawing.Point(170, 82)
        Me.Button_Data_Chk.Name = "Button_Data_Chk"
        Me.Button_Data_Chk.Size = New System.Drawing.Size(75, 18)
        Me.Button_Data_Chk.TabIndex = 5
        Me.Button_Data_Chk.Text = "重複チェック"
        Me.Button_Data_Chk.UseVisualStyleBackColor = True
        Me.Button_Data_Chk.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(251, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "印刷敬称"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_BIKOU", True))
        Me.RichTextBox1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox1.Location = New System.Drawing.Point(64, 239)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(349, 279)
        Me.RichTextBox1.TabIndex = 13
        Me.RichTextBox1.Text = ""
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(29, 242)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 12)
        Me.Label40.TabIndex = 93
        Me.Label40.Text = "備考"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 220)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 12)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "住所2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_JYUSYO2", True))
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox9.Location = New System.Drawing.Point(64, 217)
        Me.TextBox9.MaxLength = 50
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(349, 19)
        Me.TextBox9.TabIndex = 12
        Me.TextBox9.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 198)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.TabIndex = 85
        Me.Label10.Text = "住所1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_JYUSYO1", True))
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox8.Location = New System.Drawing.Point(64, 195)
        Me.TextBox8.MaxLength = 50
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(349, 19)
        Me.TextBox8.TabIndex = 11
        Me.TextBox8.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 12)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "〒7桁"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_YUBIN", True))
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox10.Location = New System.Drawing.Point(64, 173)
        Me.TextBox10.MaxLength = 8
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(51, 19)
        Me.TextBox10.TabIndex = 10
        Me.TextBox10.Text = "1234567"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(170, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 12)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "FAX"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tantou_FAX
        '
        Me.TextBox_Tantou_FAX.BackColor = System.Drawing.Color.White
        Me.TextBox_Tantou_FAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_FAX", True))
        Me.TextBox_Tantou_FAX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Tantou_FAX.Location = New System.Drawing.Point(201, 148)
        Me.TextBox_Tantou_FAX.MaxLength = 30
        Me.TextBox_Tantou_FAX.Name = "TextBox_Tantou_FAX"
        Me.TextBox_Tantou_FAX.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Tantou_FAX.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(33, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 12)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "TEL"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tantou_TEL
        '
        Me.TextBox_Tantou_TEL.BackColor = System.Drawing.Color.White
        Me.TextBox_Tantou_TEL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_TEL", True))
        Me.TextBox_Tantou_TEL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Tantou_TEL.Location = New System.Drawing.Point(64, 148)
        Me.TextBox_Tantou_TEL.MaxLength = 30
        Me.TextBox_Tantou_TEL.Name = "TextBox_Tantou_TEL"
        Me.TextBox_Tantou_TEL.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Tantou_TEL.TabIndex = 8
        '
        'ComboBox_Keisyou
        '
        Me.ComboBox_Keisyou.BackColor = System.Drawing.Color.White
        Me.ComboBox_Keisyou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "KEISYOU", True))
        Me.ComboBox_Keisyou.FormattingEnabled = True
        Me.ComboBox_Keisyou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Keisyou.Items.AddRange(New Object() {"様", "殿", "御中", "さん", "くん", "ちゃん"})
        Me.ComboBox_Keisyou.Location = New System.Drawing.Point(170, 59)
        Me.ComboBox_Keisyou.MaxLength = 20
        Me.ComboBox_Keisyou.Name = "ComboBox_Keisyou"
        Me.ComboBox_Keisyou.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox_Keisyou.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 12)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "携帯メール"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_T_Keitai_Mail
        '
        Me.TextBox_T_Keitai_Mail.BackColor = System.Drawing.Color.White
        Me.TextBox_T_Keitai_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_KEITAI_MAIL", True))
        Me.TextBox_T_Keitai_Mail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_T_Keitai_Mail.Location = New System.Drawing.Point(64, 126)
        Me.TextBox_T_Keitai_Mail.MaxLength = 50
        Me.TextBox_T_Keitai_Mail.Name = "TextBox_T_Keitai_Mail"
        Me.TextBox_T_Keitai_Mail.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_T_Keitai_Mail.TabIndex = 7
        '
        'TextBox_Tantou_Name
        '
        Me.TextBox_Tantou_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Tantou_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_NAME", True))
        Me.TextBox_Tantou_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Tantou_Name.Location = New System.Drawing.Point(64, 60)
        Me.TextBox_Tantou_Name.MaxLength = 20
        Me.TextBox_Tantou_Name.Name = "TextBox_Tantou_Name"
        Me.TextBox_Tantou_Name.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Tantou_Name.TabIndex = 2
        '
        'TextBox_Tantou_Keitai
        '
        Me.TextBox_Tantou_Keitai.BackColor = System.Drawing.Color.White
        Me.TextBox_Tantou_Keitai.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_KEITAI", True))
        Me.TextBox_Tantou_Keitai.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Tantou_Keitai.Location = New System.Drawing.Point(64, 104)
        Me.TextBox_Tantou_Keitai.MaxLength = 20
        Me.TextBox_Tantou_Keitai.Name = "TextBox_Tantou_Keitai"
        Me.TextBox_Tantou_Keitai.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Tantou_Keitai.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "携帯"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "フリガナ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "名前"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tantou_Furi
        '
        Me.TextBox_Tantou_Furi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Tantou_Furi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_FURI", True))
        Me.TextBox_Tantou_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Tantou_Furi.Location = New System.Drawing.Point(64, 82)
        Me.TextBox_Tantou_Furi.MaxLength = 20
        Me.TextBox_Tantou_Furi.Name = "TextBox_Tantou_Furi"
        Me.TextBox_Tantou_Furi.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_Tantou_Furi.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_Kaisya)
        Me.GroupBox1.Controls.Add(Me.TextBox_Kaisya_Name)
        Me.GroupBox1.Location = New System.Drawing.Point(64, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(308, 51)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "会社"
        '
        'Button_Kaisya
        '
        Me.Button_Kaisya.Location = New System.Drawing.Point(6, 15)
        Me.Button_Kaisya.Name = "Button_Kaisya"
        Me.Button_Kaisya.Size = New System.Drawing.Size(53, 33)
        Me.Button_Kaisya.TabIndex = 1
        Me.Button_Kaisya.Text = "社名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事業所"
        Me.Button_Kaisya.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Kaisya.UseVisualStyleBackColor = True
        '
        'TextBox_Kaisya_Name
        '
        Me.TextBox_Kaisya_Name.AcceptsReturn = True
        Me.TextBox_Kaisya_Name.AcceptsTab = True
        Me.TextBox_Kaisya_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Kaisya_Name.Location = New System.Drawing.Point(60, 14)
        Me.TextBox_Kaisya_Name.Multiline = True
        Me.TextBox_Kaisya_Name.Name = "TextBox_Kaisya_Name"
        Me.TextBox_Kaisya_Name.ReadOnly = True
        Me.TextBox_Kaisya_Name.Size = New System.Drawing.Size(237, 33)
        Me.TextBox_Kaisya_Name.TabIndex = 2
        Me.TextBox_Kaisya_Name.TabStop = False
        '
        'TextBox_Tantou_Code
        '
        Me.TextBox_Tantou_Code.BackColor = System.Drawing.Color.White
        Me.TextBox_Tantou_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TANTOU_CODE", True))
        Me.TextBox_Tantou_Code.Enabled = False
        Me.TextBox_Tantou_Code.Location = New System.Drawing.Point(734, 3)
        Me.TextBox_Tantou_Code.Name = "TextBox_Tantou_Code"
        Me.TextBox_Tantou_Code.Size = New System.Drawing.Size(56, 19)
        Me.TextBox_Tantou_Code.TabIndex = 95
        Me.TextBox_Tantou_Code.TabStop = False
        Me.TextBox_Tantou_Code.Text = "TT080001"
        '
        'TextBox_Torihiki_Code
        '
        Me.TextBox_Torihiki_Code.BackColor = System.Drawing.Color.White
        Me.TextBox_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TAN, "TORIHIKI_CODE", True))
        Me.TextBox_Torihiki_Code.Enabled = False
        Me.TextBox_Torihiki_Code.Location = New System.Drawing.Point(676, 3)
        Me.TextBox_Torihiki_Code.Name = "TextBox_Torihiki_Code"
        Me.TextBox_Torihiki_Code.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_Torihiki_Code.TabIndex = 93
        Me.TextBox_Torihiki_Code.TabStop = False
        Me.TextBox_Torihiki_Code.Text = "T080001"
        '
        'StatusStrip_SYAIN
        '
        Me.StatusStrip_SYAIN.Location = New System.Drawing.Point(0, 546)
        Me.StatusStrip_SYAIN.Name = "StatusStrip_SYAIN"
        Me.StatusStrip_SYAIN.Size = New System.Drawing.Size(794, 22)
        Me.StatusStrip_SYAIN.TabIndex = 61
        Me.StatusStrip_SYAIN.Text = "StatusStrip1"
        '
        'DataGridView_Tan
        '
        Me.DataGridView_Tan.AllowUserToAddRows = False
        Me.DataGridView_Tan.AllowUserToDeleteRows = False
        Me.DataGridView_Tan.AutoGenerateColumns = False
        Me.DataGridView_Tan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Tan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.JISYACODEDataGridViewTextBoxColumn, Me.TORIHIKICODEDataGridViewTextBoxColumn, Me.TANTOUNAMEDataGridViewTextBoxColumn, Me.TANTOUFURIDataGridViewTextBoxColumn, Me.KEISYOUDataGridViewTextBoxColumn, Me.TANTOUYUBINDataGridViewTextBoxColumn, Me.TANTOUJYUSYO1DataGridViewTextBoxColumn, Me.TANTOUJYUSYO2DataGridViewTextBoxColumn, Me.TANTOUKEITAIDataGridViewTextBoxColumn, Me.TANTOUTELDataGridViewTextBoxColumn, Me.TANTOUFAXDataGridViewTextBoxColumn, Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn, Me.TANTOUBIKOUDataGridViewTextBoxColumn, Me.TANTOUCODEDataGridViewTextBoxColumn, Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn, Me.T_HISTORY_FLG, Me.T_DIVISION_FLG, Me.T_ENTRY_DAY, Me.T_CHANGE_DAY})
        Me.DataGridView_Tan.DataSource = Me.BindingSource_TAN
        Me.DataGridView_Tan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Tan.Location = New System.Drawing.Point(0, 63)
        Me.DataGridView_Tan.Name = "DataGridView_Tan"
        Me.DataGridView_Tan.ReadOnly = True
        Me.DataGridView_Tan.RowHeadersVisible = False
        Me.DataGridView_Tan.RowHeadersWidth = 15
        Me.DataGridView_Tan.RowTemplate.Height = 21
        Me.DataGridView_Tan.Size = New System.Drawing.Size(373, 458)
        Me.DataGridView_Tan.TabIndex = 4
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'JISYACODEDataGridViewTextBoxColumn
        '
        Me.JISYACODEDataGridViewTextBoxColumn.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.Name = "JISYACODEDataGridViewTextBoxColumn"
        Me.JISYACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn.Visible = False
        '
        'TORIHIKICODEDataGridViewTextBoxColumn
        '
        Me.TORIHIKICODEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.HeaderText = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.Name = "TORIHIKICODEDataGridViewTextBoxColumn"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKICODEDataGridViewTextBoxColumn.Visible = False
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
        'KEISYOUDataGridViewTextBoxColumn
        '
        Me.KEISYOUDataGridViewTextBoxColumn.DataPropertyName = "KEISYOU"
        Me.KEISYOUDataGridViewTextBoxColumn.HeaderText = "KEISYOU"
        Me.KEISYOUDataGridViewTextBoxColumn.Name = "KEISYOUDataGridViewTextBoxColumn"
        Me.KEISYOUDataGridViewTextBoxColumn.ReadOnly = True
        Me.KEISYOUDataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUYUBINDataGridViewTextBoxColumn
        '
        Me.TANTOUYUBINDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_YUBIN"
        Me.TANTOUYUBINDataGridViewTextBoxColumn.HeaderText = "TANTOU_YUBIN"
        Me.TANTOUYUBINDataGridViewTextBoxColumn.Name = "TANTOUYUBINDataGridViewTextBoxColumn"
        Me.TANTOUYUBINDataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUYUBINDataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUJYUSYO1DataGridViewTextBoxColumn
        '
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.DataPropertyName = "TANTOU_JYUSYO1"
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.HeaderText = "TANTOU_JYUSYO1"
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.Name = "TANTOUJYUSYO1DataGridViewTextBoxColumn"
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUJYUSYO1DataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUJYUSYO2DataGridViewTextBoxColumn
        '
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.DataPropertyName = "TANTOU_JYUSYO2"
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.HeaderText = "TANTOU_JYUSYO2"
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.Name = "TANTOUJYUSYO2DataGridViewTextBoxColumn"
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUJYUSYO2DataGridViewTextBoxColumn.Visible = False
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
        'TANTOUFAXDataGridViewTextBoxColumn
        '
        Me.TANTOUFAXDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_FAX"
        Me.TANTOUFAXDataGridViewTextBoxColumn.HeaderText = "TANTOU_FAX"
        Me.TANTOUFAXDataGridViewTextBoxColumn.Name = "TANTOUFAXDataGridViewTextBoxColumn"
        Me.TANTOUFAXDataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUFAXDataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUBIRTHDAYDataGridViewTextBoxColumn
        '
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_BIRTH_DAY"
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.HeaderText = "TANTOU_BIRTH_DAY"
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.Name = "TANTOUBIRTHDAYDataGridViewTextBoxColumn"
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUBIRTHDAYDataGridViewTextBoxColumn.Visible = False
        '
        'TANTOUBIKOUDataGridViewTextBoxColumn
        '
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_BIKOU"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.HeaderText = "備考"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.Name = "TANTOUBIKOUDataGridViewTextBoxColumn"
        Me.TANTOUBIKOUDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUCODEDataGridViewTextBoxColumn
        '
        Me.TANTOUCODEDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_CODE"
        Me.TANTOUCODEDataGridViewTextBoxColumn.HeaderText = "担当コード"
        Me.TANTOUCODEDataGridViewTextBoxColumn.Name = "TANTOUCODEDataGridViewTextBoxColumn"
        Me.TANTOUCODEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TANTOUKEITAIMAILDataGridViewTextBoxColumn
        '
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.DataPropertyName = "TANTOU_KEITAI_MAIL"
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.HeaderText = "TANTOU_KEITAI_MAIL"
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.Name = "TANTOUKEITAIMAILDataGridViewTextBoxColumn"
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.ReadOnly = True
        Me.TANTOUKEITAIMAILDataGridViewTextBoxColumn.Visible = False
        '
        'T_HISTORY_FLG
        '
        Me.T_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.T_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.T_HISTORY_FLG.Name = "T_HISTORY_FLG"
        Me.T_HISTORY_FLG.ReadOnly = True
        Me.T_HISTORY_FLG.Visible = False
        '
        'T_DIVISION_FLG
        '
        Me.T_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.T_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.T_DIVISION_FLG.Name = "T_DIVISION_FLG"
        Me.T_DIVISION_FLG.ReadOnly = True
        Me.T_DIVISION_FLG.Visible = False
        '
        'T_ENTRY_DAY
        '
        Me.T_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.T_ENTRY_DAY.HeaderText = "登録日"
        Me.T_ENTRY_DAY.Name = "T_ENTRY_DAY"
        Me.T_ENTRY_DAY.ReadOnly = True
        Me.T_ENTRY_DAY.Visible = False
        '
        'T_CHANGE_DAY
        '
        Me.T_CHANGE_DAY.DataPropertyName = "CHANGE_DAY"
        Me.T_CHANGE_DAY.HeaderText = "CHANGE_DAY"
        Me.T_CHANGE_DAY.Name = "T_CHANGE_DAY"
        Me.T_CHANGE_DAY.ReadOnly = True
        Me.T_CHANGE_DAY.Visible = False
        '
        'TableAdapter_T_TANTOU
        '
        Me.TableAdapter_T_TANTOU.ClearBeforeFill = True
        '
        'Button_Del
        '
        Me.Button_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Del.Location = New System.Drawing.Point(471, 1)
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
        Me.Button_Add.Location = New System.Drawing.Point(200, 1)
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
        Me.Button_Save.Location = New System.Drawing.Point(275, 1)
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
        Me.Button_Cancel.Location = New System.Drawing.Point(351, 1)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Cancel.TabIndex = 214
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel_Head)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView_Tan)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl_Sel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_Sel)
        Me.SplitContainer1.Size = New System.Drawing.Size(794, 521)
        Me.SplitContainer1.SplitterDistance = 417
        Me.SplitContainer1.TabIndex = 217
        '
        'Panel_Sel
        '
        Me.Panel_Sel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Sel.Controls.Add(Me.CheckBox_List_All)
        Me.Panel_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Sel.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Sel.Name = "Panel_Sel"
        Me.Panel_Sel.Size = New System.Drawing.Size(373, 22)
        Me.Panel_Sel.TabIndex = 2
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
        'Form_Tantou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 568)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Button_Del)
        Me.Controls.Add(Me.Button_Add)
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.TextBox_Tantou_Code)
        Me.Controls.Add(Me.TextBox_Torihiki_Code)
        Me.Controls.Add(Me.StatusStrip_SYAIN)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Name = "Form_Tantou"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "取引先担当者"
        Me.TabControl_Sel.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingSource_TAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView_Tan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel_Sel.ResumeLayout(False)
        Me.Panel_Sel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl_Sel As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Kaisya_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Tantou_Code As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Torihiki_Code As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Keisyou As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_T_Keitai_Mail As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Tantou_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Tantou_Keitai As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tantou_Furi As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tantou_TEL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tantou_FAX As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip_SYAIN As System.Windows.Forms.StatusStrip
    Friend WithEvents DataGridView_Tan As System.Windows.Forms.DataGridView
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents BindingSource_TAN As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_TANTOU As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_TANTOUTableAdapter
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button_Kaisya As System.Windows.Forms.Button
    Friend WithEvents Button_Del As System.Windows.Forms.Button
    Friend WithEvents Button_Add As System.Windows.Forms.Button
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JISYACODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TORIHIKICODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUFURIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KEISYOUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUYUBINDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUJYUSYO1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUJYUSYO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUKEITAIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUTELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUFAXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUBIRTHDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUBIKOUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANTOUKEITAIMAILDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T_CHANGE_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel_Sel As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_List_All As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Data_Chk As System.Windows.Forms.Button
End Class
