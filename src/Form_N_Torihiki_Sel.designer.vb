<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_N_Torihiki_Sel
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_N_Torihiki_Sel))
        Me.TabControl_T_KAISYA_NAME = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.BindingNavigator_Tori = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingSource_TORI = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.NaviCancelButton = New System.Windows.Forms.ToolStripButton()
        Me.NaviSaveButton = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox_Sita_Uke = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Moto_Uke = New System.Windows.Forms.CheckBox()
        Me.Button_N_CLR = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_KAISYA_NAME_F = New System.Windows.Forms.TextBox()
        Me.TextBox_TEL1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TableAdapter_T_KAISYA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter()
        Me.DataGridView_Torihiki = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HONTEN_FURI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox_Torihiki_Code = New System.Windows.Forms.TextBox()
        Me.TabControl_T_KAISYA_NAME.SuspendLayout()
        CType(Me.BindingNavigator_Tori, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_Tori.SuspendLayout()
        CType(Me.BindingSource_TORI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView_Torihiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_T_KAISYA_NAME
        '
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage1)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage5)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage6)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage7)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage8)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage9)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage10)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage11)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage12)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage13)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage14)
        Me.TabControl_T_KAISYA_NAME.Controls.Add(Me.TabPage15)
        Me.TabControl_T_KAISYA_NAME.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_T_KAISYA_NAME.ItemSize = New System.Drawing.Size(25, 17)
        Me.TabControl_T_KAISYA_NAME.Location = New System.Drawing.Point(0, 25)
        Me.TabControl_T_KAISYA_NAME.Name = "TabControl_T_KAISYA_NAME"
        Me.TabControl_T_KAISYA_NAME.SelectedIndex = 0
        Me.TabControl_T_KAISYA_NAME.Size = New System.Drawing.Size(553, 25)
        Me.TabControl_T_KAISYA_NAME.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(545, 0)
        Me.TabPage1.TabIndex = 11
        Me.TabPage1.Text = "全て"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(545, 0)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "ア"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(545, 0)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "カ"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(545, 0)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "サ"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(545, 0)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "タ"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(545, 0)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "ナ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(545, 0)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = "ハ"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 21)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(545, 0)
        Me.TabPage11.TabIndex = 6
        Me.TabPage11.Text = "マ"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 21)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(545, 0)
        Me.TabPage12.TabIndex = 7
        Me.TabPage12.Text = "ヤ"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 21)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(545, 0)
        Me.TabPage13.TabIndex = 8
        Me.TabPage13.Text = "ラ"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Location = New System.Drawing.Point(4, 21)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(545, 0)
        Me.TabPage14.TabIndex = 9
        Me.TabPage14.Text = "ワ"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 21)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(545, 0)
        Me.TabPage15.TabIndex = 10
        Me.TabPage15.Text = "AB"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'BindingNavigator_Tori
        '
        Me.BindingNavigator_Tori.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator_Tori.BindingSource = Me.BindingSource_TORI
        Me.BindingNavigator_Tori.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_Tori.DeleteItem = Nothing
        Me.BindingNavigator_Tori.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripSeparator1, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator2, Me.NaviCancelButton, Me.NaviSaveButton})
        Me.BindingNavigator_Tori.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator_Tori.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator_Tori.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator_Tori.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator_Tori.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator_Tori.Name = "BindingNavigator_Tori"
        Me.BindingNavigator_Tori.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator_Tori.Size = New System.Drawing.Size(553, 25)
        Me.BindingNavigator_Tori.TabIndex = 95
        Me.BindingNavigator_Tori.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingSource_TORI
        '
        Me.BindingSource_TORI.DataMember = "T_KAISYA"
        Me.BindingSource_TORI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_TORI.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_TORI.Sort = "HONTEN_FURI ASC,SHITEN_FURI ASC"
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'NaviCancelButton
        '
        Me.NaviCancelButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NaviCancelButton.Image = CType(resources.GetObject("NaviCancelButton.Image"), System.Drawing.Image)
        Me.NaviCancelButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NaviCancelButton.Name = "NaviCancelButton"
        Me.NaviCancelButton.Size = New System.Drawing.Size(44, 22)
        Me.NaviCancelButton.Text = "Cancel"
        '
        'NaviSaveButton
        '
        Me.NaviSaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NaviSaveButton.Image = CType(resources.GetObject("NaviSaveButton.Image"), System.Drawing.Image)
        Me.NaviSaveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NaviSaveButton.Name = "NaviSaveButton"
        Me.NaviSaveButton.Size = New System.Drawing.Size(34, 22)
        Me.NaviSaveButton.Text = "Save"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox_Sita_Uke)
        Me.Panel1.Controls.Add(Me.CheckBox_Moto_Uke)
        Me.Panel1.Controls.Add(Me.Button_N_CLR)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TextBox_KAISYA_NAME_F)
        Me.Panel1.Controls.Add(Me.TextBox_TEL1)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(553, 41)
        Me.Panel1.TabIndex = 2
        '
        'CheckBox_Sita_Uke
        '
        Me.CheckBox_Sita_Uke.AutoSize = True
        Me.CheckBox_Sita_Uke.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "SITA_UKE_Flg", True))
        Me.CheckBox_Sita_Uke.Enabled = False
        Me.CheckBox_Sita_Uke.Location = New System.Drawing.Point(450, 20)
        Me.CheckBox_Sita_Uke.Name = "CheckBox_Sita_Uke"
        Me.CheckBox_Sita_Uke.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Sita_Uke.TabIndex = 4
        Me.CheckBox_Sita_Uke.Text = "下請"
        Me.CheckBox_Sita_Uke.UseVisualStyleBackColor = True
        '
        'CheckBox_Moto_Uke
        '
        Me.CheckBox_Moto_Uke.AutoSize = True
        Me.CheckBox_Moto_Uke.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BindingSource_TORI, "MOTO_UKE_Flg", True))
        Me.CheckBox_Moto_Uke.Enabled = False
        Me.CheckBox_Moto_Uke.Location = New System.Drawing.Point(450, 3)
        Me.CheckBox_Moto_Uke.Name = "CheckBox_Moto_Uke"
        Me.CheckBox_Moto_Uke.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_Moto_Uke.TabIndex = 3
        Me.CheckBox_Moto_Uke.Text = "元請"
        Me.CheckBox_Moto_Uke.UseVisualStyleBackColor = True
        '
        'Button_N_CLR
        '
        Me.Button_N_CLR.Location = New System.Drawing.Point(330, 21)
        Me.Button_N_CLR.Name = "Button_N_CLR"
        Me.Button_N_CLR.Size = New System.Drawing.Size(70, 20)
        Me.Button_N_CLR.TabIndex = 5
        Me.Button_N_CLR.Text = "日程クリア"
        Me.Button_N_CLR.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(299, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 12)
        Me.Label13.TabIndex = 102
        Me.Label13.Text = "TEL"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_KAISYA_NAME_F
        '
        Me.TextBox_KAISYA_NAME_F.AcceptsReturn = True
        Me.TextBox_KAISYA_NAME_F.AcceptsTab = True
        Me.TextBox_KAISYA_NAME_F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_KAISYA_NAME_F.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TORIHIKI_NAME", True))
        Me.TextBox_KAISYA_NAME_F.Location = New System.Drawing.Point(61, 3)
        Me.TextBox_KAISYA_NAME_F.Multiline = True
        Me.TextBox_KAISYA_NAME_F.Name = "TextBox_KAISYA_NAME_F"
        Me.TextBox_KAISYA_NAME_F.ReadOnly = True
        Me.TextBox_KAISYA_NAME_F.Size = New System.Drawing.Size(237, 33)
        Me.TextBox_KAISYA_NAME_F.TabIndex = 1
        Me.TextBox_KAISYA_NAME_F.TabStop = False
        Me.TextBox_KAISYA_NAME_F.Text = "見本商事（株）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "中央営業所"
        '
        'TextBox_TEL1
        '
        Me.TextBox_TEL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_TEL1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "KAISYA_TEL1", True))
        Me.TextBox_TEL1.Location = New System.Drawing.Point(330, 2)
        Me.TextBox_TEL1.Name = "TextBox_TEL1"
        Me.TextBox_TEL1.ReadOnly = True
        Me.TextBox_TEL1.Size = New System.Drawing.Size(114, 19)
        Me.TextBox_TEL1.TabIndex = 2
        Me.TextBox_TEL1.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(17, 6)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 12)
        Me.Label36.TabIndex = 99
        Me.Label36.Text = "会社名"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(5, 21)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 12)
        Me.Label37.TabIndex = 100
        Me.Label37.Text = "事業所名"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableAdapter_T_KAISYA
        '
        Me.TableAdapter_T_KAISYA.ClearBeforeFill = True
        '
        'DataGridView_Torihiki
        '
        Me.DataGridView_Torihiki.AllowUserToAddRows = False
        Me.DataGridView_Torihiki.AllowUserToDeleteRows = False
        Me.DataGridView_Torihiki.AllowUserToOrderColumns = True
        Me.DataGridView_Torihiki.AutoGenerateColumns = False
        Me.DataGridView_Torihiki.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Torihiki.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Torihiki.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.HONTEN_FURI, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView_Torihiki.DataSource = Me.BindingSource_TORI
        Me.DataGridView_Torihiki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Torihiki.Location = New System.Drawing.Point(0, 91)
        Me.DataGridView_Torihiki.Name = "DataGridView_Torihiki"
        Me.DataGridView_Torihiki.ReadOnly = True
        Me.DataGridView_Torihiki.RowHeadersWidth = 15
        Me.DataGridView_Torihiki.RowTemplate.Height = 21
        Me.DataGridView_Torihiki.Size = New System.Drawing.Size(553, 401)
        Me.DataGridView_Torihiki.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TORIHIKI_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CODE"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 61
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TORIHIKI_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "社名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 54
        '
        'HONTEN_FURI
        '
        Me.HONTEN_FURI.DataPropertyName = "HONTEN_FURI"
        Me.HONTEN_FURI.HeaderText = "フリガナ"
        Me.HONTEN_FURI.Name = "HONTEN_FURI"
        Me.HONTEN_FURI.ReadOnly = True
        Me.HONTEN_FURI.Width = 65
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "KAISYA_TEL1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "TEL"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "KAISYA_FAX"
        Me.DataGridViewTextBoxColumn4.HeaderText = "FAX"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 52
        '
        'TextBox_Torihiki_Code
        '
        Me.TextBox_Torihiki_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TORIHIKI_CODE", True))
        Me.TextBox_Torihiki_Code.Location = New System.Drawing.Point(390, 3)
        Me.TextBox_Torihiki_Code.Name = "TextBox_Torihiki_Code"
        Me.TextBox_Torihiki_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_Torihiki_Code.TabIndex = 103
        Me.TextBox_Torihiki_Code.TabStop = False
        '
        'Form_N_Torihiki_Sel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 492)
        Me.Controls.Add(Me.TextBox_Torihiki_Code)
        Me.Controls.Add(Me.DataGridView_Torihiki)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl_T_KAISYA_NAME)
        Me.Controls.Add(Me.BindingNavigator_Tori)
        Me.Name = "Form_N_Torihiki_Sel"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "-予定表-　会社選択"
        Me.TopMost = True
        Me.TabControl_T_KAISYA_NAME.ResumeLayout(False)
        CType(Me.BindingNavigator_Tori, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_Tori.ResumeLayout(False)
        Me.BindingNavigator_Tori.PerformLayout()
        CType(Me.BindingSource_TORI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView_Torihiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl_T_KAISYA_NAME As System.Windows.Forms.TabControl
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
    Friend WithEvents BindingNavigator_Tori As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents BindingSource_TORI As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_KAISYA As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox_KAISYA_NAME_F As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TEL1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NaviCancelButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NaviSaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView_Torihiki As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox_Torihiki_Code As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button_N_CLR As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HONTEN_FURI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox_Sita_Uke As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Moto_Uke As System.Windows.Forms.CheckBox
End Class
