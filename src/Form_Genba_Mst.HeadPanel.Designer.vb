Partial Class Form_Genba_Mst
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Genba_Mst))
        '
        'TabControl_Sel
        '
        Me.TabControl_Sel.Controls.Add(Me.AB)
        Me.TabControl_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_Sel.ItemSize = New System.Drawing.Size(5, 17)
        Me.TabControl_Sel.Location = New System.Drawing.Point(0, 36)
        Me.TabControl_Sel.Multiline = True
        Me.TabControl_Sel.Name = "TabControl_Sel"
        Me.TabControl_Sel.Padding = New System.Drawing.Point(0, 3)
        Me.TabControl_Sel.SelectedIndex = 0
        Me.TabControl_Sel.Size = New System.Drawing.Size(186, 41)
        Me.TabControl_Sel.TabIndex = 4
        '
        '全て
        '
        Me.全て.Location = New System.Drawing.Point(4, 38)
        Me.全て.Name = "全て"
        Me.全て.Size = New System.Drawing.Size(178, 0)
        Me.全て.TabIndex = 11
        Me.全て.Text = "全て"
        Me.全て.UseVisualStyleBackColor = True
        '
        'ア
        '
        Me.ア.Location = New System.Drawing.Point(4, 38)
        Me.ア.Name = "ア"
        Me.ア.Padding = New System.Windows.Forms.Padding(3)
        Me.ア.Size = New System.Drawing.Size(178, 0)
        Me.ア.TabIndex = 0
        Me.ア.Text = "ア"
        Me.ア.UseVisualStyleBackColor = True
        '
        'カ
        '
        Me.カ.Location = New System.Drawing.Point(4, 38)
        Me.カ.Name = "カ"
        Me.カ.Padding = New System.Windows.Forms.Padding(3)
        Me.カ.Size = New System.Drawing.Size(178, 0)
        Me.カ.TabIndex = 1
        Me.カ.Text = "カ"
        Me.カ.UseVisualStyleBackColor = True
        '
        'サ
        '
        Me.サ.Location = New System.Drawing.Point(4, 38)
        Me.サ.Name = "サ"
        Me.サ.Size = New System.Drawing.Size(178, 0)
        Me.サ.TabIndex = 2
        Me.サ.Text = "サ"
        Me.サ.UseVisualStyleBackColor = True
        '
        'タ
        '
        Me.タ.Location = New System.Drawing.Point(4, 38)
        Me.タ.Name = "タ"
        Me.タ.Size = New System.Drawing.Size(178, 0)
        Me.タ.TabIndex = 3
        Me.タ.Text = "タ"
        Me.タ.UseVisualStyleBackColor = True
        '
        'ナ
        '
        Me.ナ.Location = New System.Drawing.Point(4, 38)
        Me.ナ.Name = "ナ"
        Me.ナ.Size = New System.Drawing.Size(178, 0)
        Me.ナ.TabIndex = 4
        Me.ナ.Text = "ナ"
        Me.ナ.UseVisualStyleBackColor = True
        '
        'ハ
        '
        Me.ハ.Location = New System.Drawing.Point(4, 38)
        Me.ハ.Name = "ハ"
        Me.ハ.Size = New System.Drawing.Size(178, 0)
        Me.ハ.TabIndex = 5
        Me.ハ.Text = "ハ"
        Me.ハ.UseVisualStyleBackColor = True
        '
        'マ
        '
        Me.マ.Location = New System.Drawing.Point(4, 38)
        Me.マ.Name = "マ"
        Me.マ.Size = New System.Drawing.Size(178, 0)
        Me.マ.TabIndex = 6
        Me.マ.Text = "マ"
        Me.マ.UseVisualStyleBackColor = True
        '
        'ヤ
        '
        Me.ヤ.Location = New System.Drawing.Point(4, 38)
        Me.ヤ.Name = "ヤ"
        Me.ヤ.Size = New System.Drawing.Size(178, 0)
        Me.ヤ.TabIndex = 7
        Me.ヤ.Text = "ヤ"
        Me.ヤ.UseVisualStyleBackColor = True
        '
        'ラ
        '
        Me.ラ.Location = New System.Drawing.Point(4, 38)
        Me.ラ.Name = "ラ"
        Me.ラ.Size = New System.Drawing.Size(178, 0)
        Me.ラ.TabIndex = 8
        Me.ラ.Text = "ラ"
        Me.ラ.UseVisualStyleBackColor = True
        '
        'ワ
        '
        Me.ワ.Location = New System.Drawing.Point(4, 38)
        Me.ワ.Name = "ワ"
        Me.ワ.Size = New System.Drawing.Size(178, 0)
        Me.ワ.TabIndex = 9
        Me.ワ.Text = "ワ"
        Me.ワ.UseVisualStyleBackColor = True
        '
        'AB
        '
        Me.AB.Location = New System.Drawing.Point(4, 38)
        Me.AB.Name = "AB"
        Me.AB.Size = New System.Drawing.Size(178, 0)
        Me.AB.TabIndex = 10
        Me.AB.Text = "AB"
        Me.AB.UseVisualStyleBackColor = True
        '
        'BindingNavigator_Gen
        '
        Me.BindingNavigator_Gen.AddNewItem = Nothing
        Me.BindingNavigator_Gen.BindingSource = Me.BindingSource_Genba
        Me.BindingNavigator_Gen.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_Gen.DeleteItem = Nothing
        Me.BindingNavigator_Gen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator_Gen.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator_Gen.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator_Gen.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator_Gen.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator_Gen.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator_Gen.Name = "BindingNavigator_Gen"
        Me.BindingNavigator_Gen.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator_Gen.Size = New System.Drawing.Size(872, 25)
        Me.BindingNavigator_Gen.TabIndex = 75
        Me.BindingNavigator_Gen.Text = "BindingNavigator1"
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
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Panel_Head
        '
        Me.Panel_Head.Controls.Add(Me.Label7)
        Me.Panel_Head.Controls.Add(Me.Button_Map_View)
        Me.Panel_Head.Controls.Add(Me.Label50)
        Me.Panel_Head.Controls.Add(Me.ComboBox_End)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Start)
        Me.Panel_Head.Controls.Add(Me.TextBox_Zahyou)
        Me.Panel_Head.Controls.Add(Me.Label17)
        Me.Panel_Head.Controls.Add(Me.TextBox14)
        Me.Panel_Head.Controls.Add(Me.Label14)
        Me.Panel_Head.Controls.Add(Me.TextBox_Genba_Name)
        Me.Panel_Head.Controls.Add(Me.Label6)
        Me.Panel_Head.Controls.Add(Me.Label5)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Kadou_kubun)
        Me.Panel_Head.Controls.Add(Me.GroupBox4)
        Me.Panel_Head.Controls.Add(Me.Label8)
        Me.Panel_Head.Controls.Add(Me.ComboBox_Kadou_St)
        Me.Panel_Head.Controls.Add(Me.GroupBox1)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(682, 163)
        Me.Panel_Head.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(290, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 188
        Me.Label7.Text = "時間"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_End
        '
        Me.ComboBox_End.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_End.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "G_TIME_END", True))
        Me.ComboBox_End.FormattingEnabled = True
        Me.ComboBox_End.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_End.Location = New System.Drawing.Point(400, 115)
        Me.ComboBox_End.MaxLength = 10
        Me.ComboBox_End.Name = "ComboBox_End"
        Me.ComboBox_End.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_End.TabIndex = 7
        '
        'ComboBox_Start
        '
        Me.ComboBox_Start.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Start.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "G_TIME_START", True))
        Me.ComboBox_Start.FormattingEnabled = True
        Me.ComboBox_Start.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ComboBox_Start.Location = New System.Drawing.Point(324, 115)
        Me.ComboBox_Start.MaxLength = 10
        Me.ComboBox_Start.Name = "ComboBox_Start"
        Me.ComboBox_Start.Size = New System.Drawing.Size(53, 20)
        Me.ComboBox_Start.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(383, 119)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 12)
        Me.Label17.TabIndex = 172
        Me.Label17.Text = "～"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_FURI", True))
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox14.Location = New System.Drawing.Point(63, 93)
        Me.TextBox14.MaxLength = 50
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(237, 19)
        Me.TextBox14.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 12)
        Me.Label14.TabIndex = 96
        Me.Label14.Text = "フリガナ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Genba_Name
        '
        Me.TextBox_Genba_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Genba_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_NAME", True))
        Me.TextBox_Genba_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Genba_Name.Location = New System.Drawing.Point(64, 70)
        Me.TextBox_Genba_Name.MaxLength = 50
        Me.TextBox_Genba_Name.Name = "TextBox_Genba_Name"
        Me.TextBox_Genba_Name.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Genba_Name.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "現場名"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(150, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "日付区分"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Kadou_kubun
        '
        Me.ComboBox_Kadou_kubun.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_KADO_KUBUN", True))
        Me.ComboBox_Kadou_kubun.FormattingEnabled = True
        Me.ComboBox_Kadou_kubun.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Kadou_kubun.Location = New System.Drawing.Point(209, 115)
        Me.ComboBox_Kadou_kubun.MaxLength = 20
        Me.ComboBox_Kadou_kubun.Name = "ComboBox_Kadou_kubun"
        Me.ComboBox_Kadou_kubun.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox_Kadou_kubun.TabIndex = 5
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox_Tantou3_Furi)
        Me.GroupBox4.Controls.Add(Me.TextBox_Tantou3_Tel)
        Me.GroupBox4.Controls.Add(Me.TextBox_Tantou2_Furi)
        Me.GroupBox4.Controls.Add(Me.TextBox_Tantou2_Tel)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Tantou3)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Tantou2)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Tantou1)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.TextBox_Tantou1_Furi)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TextBox_Tantou1_Tel)
        Me.GroupBox4.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(356, 104)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "担当者"
        '
        'TextBox_Tantou3_Furi
        '
        Me.TextBox_Tantou3_Furi.Enabled = False
        Me.TextBox_Tantou3_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Tantou3_Furi.Location = New System.Drawing.Point(156, 79)
        Me.TextBox_Tantou3_Furi.MaxLength = 20
        Me.TextBox_Tantou3_Furi.Name = "TextBox_Tantou3_Furi"
        Me.TextBox_Tantou3_Furi.Size = New System.Drawing.Size(87, 19)
        Me.TextBox_Tantou3_Furi.TabIndex = 8
        '
        'TextBox_Tantou3_Tel
        '
        Me.TextBox_Tantou3_Tel.Enabled = False
        Me.TextBox_Tantou3_Tel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Tantou3_Tel.Location = New System.Drawing.Point(249, 79)
        Me.TextBox_Tantou3_Tel.MaxLength = 20
        Me.TextBox_Tantou3_Tel.Name = "TextBox_Tantou3_Tel"
        Me.TextBox_Tantou3_Tel.Size = New System.Drawing.Size(96, 19)
        Me.TextBox_Tantou3_Tel.TabIndex = 9
        '
        'TextBox_Tantou2_Furi
        '
        Me.TextBox_Tantou2_Furi.Enabled = False
        Me.TextBox_Tantou2_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Tantou2_Furi.Location = New System.Drawing.Point(156, 52)
        Me.TextBox_Tantou2_Furi.MaxLength = 20
        Me.TextBox_Tantou2_Furi.Name = "TextBox_Tantou2_Furi"
        Me.TextBox_Tantou2_Furi.Size = New System.Drawing.Size(87, 19)
        Me.TextBox_Tantou2_Furi.TabIndex = 5
        '
        'TextBox_Tantou2_Tel
        '
        Me.TextBox_Tantou2_Tel.Enabled = False
        Me.TextBox_Tantou2_Tel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Tantou2_Tel.Location = New System.Drawing.Point(249, 52)
        Me.TextBox_Tantou2_Tel.MaxLength = 20
        Me.TextBox_Tantou2_Tel.Name = "TextBox_Tantou2_Tel"
        Me.TextBox_Tantou2_Tel.Size = New System.Drawing.Size(96, 19)
        Me.TextBox_Tantou2_Tel.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 12)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "担当3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 12)
        Me.Label3.TabIndex = 92
        Me.Label3.Text = "担当2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(52, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "名前"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Tantou3
        '
        Me.ComboBox_Tantou3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "TANTOU_NAME3", True))
        Me.ComboBox_Tantou3.FormattingEnabled = True
        Me.ComboBox_Tantou3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Tantou3.Location = New System.Drawing.Point(52, 78)
        Me.ComboBox_Tantou3.MaxLength = 20
        Me.ComboBox_Tantou3.Name = "ComboBox_Tantou3"
        Me.ComboBox_Tantou3.Size = New System.Drawing.Size(98, 20)
        Me.ComboBox_Tantou3.TabIndex = 7
        '
        'ComboBox_Tantou2
        '
        Me.ComboBox_Tantou2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "TANTOU_NAME2", True))
        Me.ComboBox_Tantou2.FormattingEnabled = True
        Me.ComboBox_Tantou2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Tantou2.Location = New System.Drawing.Point(52, 52)
        Me.ComboBox_Tantou2.MaxLength = 20
        Me.ComboBox_Tantou2.Name = "ComboBox_Tantou2"
        Me.ComboBox_Tantou2.Size = New System.Drawing.Size(98, 20)
        Me.ComboBox_Tantou2.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "主担当"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Tantou1
        '
        Me.ComboBox_Tantou1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Tantou1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "TANTOU_NAME1", True))
        Me.ComboBox_Tantou1.FormattingEnabled = True
        Me.ComboBox_Tantou1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Tantou1.Location = New System.Drawing.Point(52, 27)
        Me.ComboBox_Tantou1.MaxLength = 20
        Me.ComboBox_Tantou1.Name = "ComboBox_Tantou1"
        Me.ComboBox_Tantou1.Size = New System.Drawing.Size(98, 20)
        Me.ComboBox_Tantou1.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(154, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 12)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "フリガナ"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tantou1_Furi
        '
        Me.TextBox_Tantou1_Furi.Enabled = False
        Me.TextBox_Tantou1_Furi.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.TextBox_Tantou1_Furi.Location = New System.Drawing.Point(156, 27)
        Me.TextBox_Tantou1_Furi.MaxLength = 20
        Me.TextBox_Tantou1_Furi.Name = "TextBox_Tantou1_Furi"
        Me.TextBox_Tantou1_Furi.Size = New System.Drawing.Size(87, 19)
        Me.TextBox_Tantou1_Furi.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(249, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 12)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "TEL"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Tantou1_Tel
        '
        Me.TextBox_Tantou1_Tel.Enabled = False
        Me.TextBox_Tantou1_Tel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Tantou1_Tel.Location = New System.Drawing.Point(249, 27)
        Me.TextBox_Tantou1_Tel.MaxLength = 20
        Me.TextBox_Tantou1_Tel.Name = "TextBox_Tantou1_Tel"
        Me.TextBox_Tantou1_Tel.Size = New System.Drawing.Size(96, 19)
        Me.TextBox_Tantou1_Tel.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(28, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "状況"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Kadou_St
        '
        Me.ComboBox_Kadou_St.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Kadou_St.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_STATUS", True))
        Me.ComboBox_Kadou_St.FormattingEnabled = True
        Me.ComboBox_Kadou_St.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_Kadou_St.Location = New System.Drawing.Point(63, 115)
        Me.ComboBox_Kadou_St.MaxLength = 20
        Me.ComboBox_Kadou_St.Name = "ComboBox_Kadou_St"
        Me.ComboBox_Kadou_St.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox_Kadou_St.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_Kaisya)
        Me.GroupBox1.Controls.Add(Me.TextBox_Kaisya_Name)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(303, 61)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "会社名"
        '
        'Button_Kaisya
        '
        Me.Button_Kaisya.Enabled = False
        Me.Button_Kaisya.Location = New System.Drawing.Point(4, 18)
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
        Me.TextBox_Kaisya_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "TORIHIKI_NAME", True))
        Me.TextBox_Kaisya_Name.Location = New System.Drawing.Point(59, 18)
        Me.TextBox_Kaisya_Name.MaxLength = 200
        Me.TextBox_Kaisya_Name.Multiline = True
        Me.TextBox_Kaisya_Name.Name = "TextBox_Kaisya_Name"
        Me.TextBox_Kaisya_Name.ReadOnly = True
        Me.TextBox_Kaisya_Name.Size = New System.Drawing.Size(237, 33)
        Me.TextBox_Kaisya_Name.TabIndex = 2
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TabControl_Gen_Data)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel_Head)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.DataGridView_GENBA)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl_Sel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel_Sel)
        Me.SplitContainer2.Size = New System.Drawing.Size(872, 521)
        Me.SplitContainer2.SplitterDistance = 682
        Me.SplitContainer2.TabIndex = 182
        '
        'Button_Del
        '
        Me.Button_Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Del.Location = New System.Drawing.Point(472, 1)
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
        Me.Button_Add.Location = New System.Drawing.Point(201, 1)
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
        Me.Button_Save.Location = New System.Drawing.Point(276, 1)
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
        Me.Button_Cancel.Location = New System.Drawing.Point(352, 1)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Cancel.TabIndex = 210
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'TableAdapter_T_GENBA
        '
        Me.TableAdapter_T_GENBA.ClearBeforeFill = True
        '
        'TableAdapter_T_GENBA_YOTEI_S
        '
        Me.TableAdapter_T_GENBA_YOTEI_S.ClearBeforeFill = True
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
        'TableAdapter_GENBA_SYOHIN
        '
        Me.TableAdapter_GENBA_SYOHIN.ClearBeforeFill = True
        '
        'Form_Genba_Mst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 568)
        Me.Controls.Add(Me.Button_Del)
        Me.Controls.Add(Me.Button_Add)
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.TextBox_Genba_Code)
        Me.Controls.Add(Me.TextBox_Torihiki_Code)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Controls.Add(Me.StatusStrip_Genba)
        Me.Controls.Add(Me.BindingNavigator_Gen)
        Me.Name = "Form_Genba_Mst"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "現場台帳"
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Gen_Data.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel_1.ResumeLayout(False)
        Me.Panel_1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView_G_YOTEI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingSource_G_YOTEI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Yotei.ResumeLayout(False)
        Me.Panel_Yotei.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView_Sagyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_G_SAGYO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SHO_Sel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Yotei_Sel.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl_Tanka_Type.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Tanka.ResumeLayout(False)
        Me.Panel_Tanka.PerformLayout()
        Me.TabControl_Mny_Sel.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        CType(Me.DataGridView_NITEI_VIEW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.DataGridView_GENBA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Sel.ResumeLayout(False)
        Me.Panel_Sel.PerformLayout()
        Me.TabControl_Sel.ResumeLayout(False)
        CType(Me.BindingNavigator_Gen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_Gen.ResumeLayout(False)
        Me.BindingNavigator_Gen.PerformLayout()
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
