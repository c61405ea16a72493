<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_N_Syain_Sel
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TabControl_Sel = New System.Windows.Forms.TabControl
        Me.TabPage20 = New System.Windows.Forms.TabPage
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox_Day_Class = New System.Windows.Forms.ComboBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TextBox_Sya_File_Name = New System.Windows.Forms.TextBox
        Me.BindingSource_SYA = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.PictureBox_Sya = New System.Windows.Forms.PictureBox
        Me.TextBox_SYain_Code = New System.Windows.Forms.TextBox
        Me.BindingSource_Syain_Sel = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView_Sya_List = New System.Windows.Forms.DataGridView
        Me.SYAIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYAIN_FURI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YOTEI_FLG1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBA_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SY_DAY_BIKOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SYAIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TableAdapter_Syain_Sel = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.VIEW_SYAIN_GENBA_LISTTableAdapter
        Me.TableAdapter_J_SYAIN = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYAINTableAdapter
        Me.Panel1.SuspendLayout()
        Me.TabControl_Sel.SuspendLayout()
        CType(Me.BindingSource_SYA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Sya, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Syain_Sel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Sya_List, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.TabControl_Sel)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.ComboBox_Day_Class)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 137)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(647, 48)
        Me.Panel1.TabIndex = 2
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(423, 5)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "社員情報表示"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabControl_Sel
        '
        Me.TabControl_Sel.Controls.Add(Me.TabPage20)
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
        Me.TabControl_Sel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl_Sel.ItemSize = New System.Drawing.Size(5, 17)
        Me.TabControl_Sel.Location = New System.Drawing.Point(0, 22)
        Me.TabControl_Sel.Multiline = True
        Me.TabControl_Sel.Name = "TabControl_Sel"
        Me.TabControl_Sel.Padding = New System.Drawing.Point(0, 3)
        Me.TabControl_Sel.SelectedIndex = 0
        Me.TabControl_Sel.Size = New System.Drawing.Size(643, 22)
        Me.TabControl_Sel.TabIndex = 4
        '
        'TabPage20
        '
        Me.TabPage20.Location = New System.Drawing.Point(4, 21)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(635, 0)
        Me.TabPage20.TabIndex = 11
        Me.TabPage20.Text = "全て"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(635, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ア"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(635, 0)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "カ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(635, 0)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "サ"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(635, 0)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "タ"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(635, 0)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "ナ"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(635, 0)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "ハ"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(635, 0)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "マ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(635, 0)
        Me.TabPage10.TabIndex = 7
        Me.TabPage10.Text = "ヤ"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 21)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(635, 0)
        Me.TabPage11.TabIndex = 8
        Me.TabPage11.Text = "ラ"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 21)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(635, 0)
        Me.TabPage12.TabIndex = 9
        Me.TabPage12.Text = "ワ"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 21)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(635, 0)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "AB"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(184, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 192
        Me.Label1.Text = "日区分"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 191
        Me.Label8.Text = "日付"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Day_Class
        '
        Me.ComboBox_Day_Class.BackColor = System.Drawing.Color.White
        Me.ComboBox_Day_Class.FormattingEnabled = True
        Me.ComboBox_Day_Class.Location = New System.Drawing.Point(226, 3)
        Me.ComboBox_Day_Class.MaxLength = 20
        Me.ComboBox_Day_Class.Name = "ComboBox_Day_Class"
        Me.ComboBox_Day_Class.Size = New System.Drawing.Size(81, 20)
        Me.ComboBox_Day_Class.TabIndex = 2
        Me.ComboBox_Day_Class.Text = "昼"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(45, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(123, 19)
        Me.DateTimePicker1.TabIndex = 1
        '
        'TextBox_Sya_File_Name
        '
        Me.TextBox_Sya_File_Name.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Sya_File_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_Sya_File_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SYA, "SYAIN_PHOTO", True))
        Me.TextBox_Sya_File_Name.Enabled = False
        Me.TextBox_Sya_File_Name.Location = New System.Drawing.Point(144, 24)
        Me.TextBox_Sya_File_Name.Name = "TextBox_Sya_File_Name"
        Me.TextBox_Sya_File_Name.ReadOnly = True
        Me.TextBox_Sya_File_Name.Size = New System.Drawing.Size(407, 19)
        Me.TextBox_Sya_File_Name.TabIndex = 197
        Me.TextBox_Sya_File_Name.TabStop = False
        '
        'BindingSource_SYA
        '
        Me.BindingSource_SYA.DataMember = "J_SYAIN"
        Me.BindingSource_SYA.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SYA.Filter = "HISTORY_FLG='0' AND DIVISION_FLG='0'"
        Me.BindingSource_SYA.Sort = "SYAIN_FURI ASC"
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox_Sya
        '
        Me.PictureBox_Sya.BackColor = System.Drawing.Color.White
        Me.PictureBox_Sya.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Sya.Location = New System.Drawing.Point(7, 3)
        Me.PictureBox_Sya.Name = "PictureBox_Sya"
        Me.PictureBox_Sya.Size = New System.Drawing.Size(131, 131)
        Me.PictureBox_Sya.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_Sya.TabIndex = 196
        Me.PictureBox_Sya.TabStop = False
        '
        'TextBox_SYain_Code
        '
        Me.TextBox_SYain_Code.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_SYain_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Syain_Sel, "SYAIN_CODE", True))
        Me.TextBox_SYain_Code.Enabled = False
        Me.TextBox_SYain_Code.Location = New System.Drawing.Point(144, 3)
        Me.TextBox_SYain_Code.Name = "TextBox_SYain_Code"
        Me.TextBox_SYain_Code.ReadOnly = True
        Me.TextBox_SYain_Code.Size = New System.Drawing.Size(70, 19)
        Me.TextBox_SYain_Code.TabIndex = 195
        Me.TextBox_SYain_Code.TabStop = False
        '
        'BindingSource_Syain_Sel
        '
        Me.BindingSource_Syain_Sel.DataMember = "VIEW_SYAIN_GENBA_LIST"
        Me.BindingSource_Syain_Sel.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_Syain_Sel.Sort = "SET_DAY ASC, SY_DAY_CLASS ASC, SYAIN_FURI ASC, SYAIN_NAME ASC"
        '
        'DataGridView_Sya_List
        '
        Me.DataGridView_Sya_List.AllowUserToAddRows = False
        Me.DataGridView_Sya_List.AllowUserToDeleteRows = False
        Me.DataGridView_Sya_List.AutoGenerateColumns = False
        Me.DataGridView_Sya_List.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Sya_List.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Sya_List.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Sya_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SYAIN_NAME, Me.SYAIN_FURI, Me.SET_DAY, Me.DAY_CLASS, Me.YOTEI_FLG1, Me.TORIHIKI_NAME, Me.GENBA_NAME, Me.TIME_START, Me.TIME_END, Me.SY_DAY_BIKOU, Me.SYAIN_CODE})
        Me.DataGridView_Sya_List.DataSource = Me.BindingSource_Syain_Sel
        Me.DataGridView_Sya_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Sya_List.Location = New System.Drawing.Point(0, 185)
        Me.DataGridView_Sya_List.Name = "DataGridView_Sya_List"
        Me.DataGridView_Sya_List.ReadOnly = True
        Me.DataGridView_Sya_List.RowHeadersVisible = False
        Me.DataGridView_Sya_List.RowTemplate.Height = 21
        Me.DataGridView_Sya_List.Size = New System.Drawing.Size(647, 291)
        Me.DataGridView_Sya_List.TabIndex = 3
        '
        'SYAIN_NAME
        '
        Me.SYAIN_NAME.DataPropertyName = "SYAIN_NAME"
        Me.SYAIN_NAME.HeaderText = "名前"
        Me.SYAIN_NAME.Name = "SYAIN_NAME"
        Me.SYAIN_NAME.ReadOnly = True
        Me.SYAIN_NAME.Width = 54
        '
        'SYAIN_FURI
        '
        Me.SYAIN_FURI.DataPropertyName = "SYAIN_FURI"
        Me.SYAIN_FURI.HeaderText = "フリガナ"
        Me.SYAIN_FURI.Name = "SYAIN_FURI"
        Me.SYAIN_FURI.ReadOnly = True
        Me.SYAIN_FURI.Visible = False
        Me.SYAIN_FURI.Width = 65
        '
        'SET_DAY
        '
        Me.SET_DAY.DataPropertyName = "SET_DAY"
        Me.SET_DAY.HeaderText = "日付"
        Me.SET_DAY.Name = "SET_DAY"
        Me.SET_DAY.ReadOnly = True
        Me.SET_DAY.Width = 54
        '
        'DAY_CLASS
        '
        Me.DAY_CLASS.DataPropertyName = "SY_DAY_CLASS"
        Me.DAY_CLASS.HeaderText = "日区分"
        Me.DAY_CLASS.Name = "DAY_CLASS"
        Me.DAY_CLASS.ReadOnly = True
        Me.DAY_CLASS.Width = 66
        '
        'YOTEI_FLG1
        '
        Me.YOTEI_FLG1.DataPropertyName = "SY_YOTEI_FLG1"
        Me.YOTEI_FLG1.HeaderText = "可否"
        Me.YOTEI_FLG1.Name = "YOTEI_FLG1"
        Me.YOTEI_FLG1.ReadOnly = True
        Me.YOTEI_FLG1.Width = 35
        '
        'TORIHIKI_NAME
        '
        Me.TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKI_NAME.HeaderText = "会社"
        Me.TORIHIKI_NAME.Name = "TORIHIKI_NAME"
        Me.TORIHIKI_NAME.ReadOnly = True
        Me.TORIHIKI_NAME.Width = 54
        '
        'GENBA_NAME
        '
        Me.GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.GENBA_NAME.HeaderText = "現場"
        Me.GENBA_NAME.Name = "GENBA_NAME"
        Me.GENBA_NAME.ReadOnly = True
        Me.GENBA_NAME.Width = 54
        '
        'TIME_START
        '
        Me.TIME_START.DataPropertyName = "N_TIME_START"
        Me.TIME_START.HeaderText = "開始"
        Me.TIME_START.Name = "TIME_START"
        Me.TIME_START.ReadOnly = True
        Me.TIME_START.Width = 54
        '
        'TIME_END
        '
        Me.TIME_END.DataPropertyName = "N_TIME_END"
        Me.TIME_END.HeaderText = "終了"
        Me.TIME_END.Name = "TIME_END"
        Me.TIME_END.ReadOnly = True
        Me.TIME_END.Width = 54
        '
        'SY_DAY_BIKOU
        '
        Me.SY_DAY_BIKOU.DataPropertyName = "SY_DAY_BIKOU"
        Me.SY_DAY_BIKOU.HeaderText = "コメント"
        Me.SY_DAY_BIKOU.Name = "SY_DAY_BIKOU"
        Me.SY_DAY_BIKOU.ReadOnly = True
        Me.SY_DAY_BIKOU.Width = 63
        '
        'SYAIN_CODE
        '
        Me.SYAIN_CODE.DataPropertyName = "SYAIN_CODE"
        Me.SYAIN_CODE.HeaderText = "コード"
        Me.SYAIN_CODE.Name = "SYAIN_CODE"
        Me.SYAIN_CODE.ReadOnly = True
        Me.SYAIN_CODE.Width = 57
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox_Sya_File_Name)
        Me.Panel2.Controls.Add(Me.PictureBox_Sya)
        Me.Panel2.Controls.Add(Me.TextBox_SYain_Code)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(647, 137)
        Me.Panel2.TabIndex = 1
        Me.Panel2.Visible = False
        '
        'TableAdapter_Syain_Sel
        '
        Me.TableAdapter_Syain_Sel.ClearBeforeFill = True
        '
        'TableAdapter_J_SYAIN
        '
        Me.TableAdapter_J_SYAIN.ClearBeforeFill = True
        '
        'Form_N_Syain_Sel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 476)
        Me.Controls.Add(Me.DataGridView_Sya_List)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "Form_N_Syain_Sel"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "社員選択"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl_Sel.ResumeLayout(False)
        CType(Me.BindingSource_SYA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Sya, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Syain_Sel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Sya_List, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Day_Class As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents BindingSource_Syain_Sel As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_Syain_Sel As PRIVIVEX.PRIVIVEXDataSetTableAdapters.VIEW_SYAIN_GENBA_LISTTableAdapter
    Friend WithEvents DataGridView_Sya_List As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl_Sel As System.Windows.Forms.TabControl
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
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
    Friend WithEvents TextBox_SYain_Code As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_Sya As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Sya_File_Name As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource_SYA As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_J_SYAIN As PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_SYAINTableAdapter
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SYAIN_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYAIN_FURI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SET_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAY_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YOTEI_FLG1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TORIHIKI_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBA_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SY_DAY_BIKOU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYAIN_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
