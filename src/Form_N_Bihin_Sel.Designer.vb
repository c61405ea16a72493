<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_N_Bihin_Sel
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBox_BI_Type_Sel = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox_Day_Class = New System.Windows.Forms.ComboBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.BindingSource_B_Move = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapter_J_BIHIN_MOVE = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_BIHIN_MOVETableAdapter
        Me.DataGridView_B_Move = New System.Windows.Forms.DataGridView
        Me.YBI_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JISYACODEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_BIHIN_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NBM_HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NBM_DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NBM_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHANGEDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_BIHIN_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_BIHIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_BIHIN_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_BIKOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.USER_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BM_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NBM_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NBM_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BIHIN_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BIHIN_SHIME_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.BI_JITU_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_JITU_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_MONEY_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_MONEY_URI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_JITU_KAI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_JITU_URI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_JITU__Add_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_JITU_KAI_Add = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BI_JITU_URI_Add = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RETURN_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.RET_PLACE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1.SuspendLayout()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_B_Move, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_B_Move, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ComboBox_BI_Type_Sel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.ComboBox_Day_Class)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 29)
        Me.Panel1.TabIndex = 1
        '
        'ComboBox_BI_Type_Sel
        '
        Me.ComboBox_BI_Type_Sel.FormattingEnabled = True
        Me.ComboBox_BI_Type_Sel.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_BI_Type_Sel.Items.AddRange(New Object() {"全て"})
        Me.ComboBox_BI_Type_Sel.Location = New System.Drawing.Point(387, 3)
        Me.ComboBox_BI_Type_Sel.Name = "ComboBox_BI_Type_Sel"
        Me.ComboBox_BI_Type_Sel.Size = New System.Drawing.Size(188, 20)
        Me.ComboBox_BI_Type_Sel.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(352, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 193
        Me.Label2.Text = "名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(198, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 192
        Me.Label1.Text = "日区分"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 7)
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
        Me.ComboBox_Day_Class.Location = New System.Drawing.Point(240, 2)
        Me.ComboBox_Day_Class.MaxLength = 20
        Me.ComboBox_Day_Class.Name = "ComboBox_Day_Class"
        Me.ComboBox_Day_Class.Size = New System.Drawing.Size(81, 20)
        Me.ComboBox_Day_Class.TabIndex = 2
        Me.ComboBox_Day_Class.Text = "昼"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(33, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(123, 19)
        Me.DateTimePicker1.TabIndex = 1
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource_B_Move
        '
        Me.BindingSource_B_Move.DataMember = "J_BIHIN_MOVE"
        Me.BindingSource_B_Move.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_B_Move.Filter = "HISTORY_FLG='0' And DIVISION_FLG='0'"
        '
        'TableAdapter_J_BIHIN_MOVE
        '
        Me.TableAdapter_J_BIHIN_MOVE.ClearBeforeFill = True
        '
        'DataGridView_B_Move
        '
        Me.DataGridView_B_Move.AllowUserToAddRows = False
        Me.DataGridView_B_Move.AllowUserToOrderColumns = True
        Me.DataGridView_B_Move.AutoGenerateColumns = False
        Me.DataGridView_B_Move.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_B_Move.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_B_Move.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YBI_ID, Me.JISYACODEDataGridViewTextBoxColumn1, Me.BI_BIHIN_CODE, Me.NBM_HISTORY_FLG, Me.NBM_DIVISION_FLG, Me.NBM_ENTRY_DAY, Me.CHANGEDAYDataGridViewTextBoxColumn1, Me.BI_BIHIN_TYPE, Me.BI_BIHIN_NAME, Me.BI_BIHIN_NO, Me.BI_SET_DAY, Me.BI_DAY_CLASS, Me.BI_BIKOU, Me.USER_CODE, Me.BM_NITEI_CODE, Me.NBM_TORIHIKI_CODE, Me.NBM_GENBA_CODE, Me.BI_TIME_START, Me.BI_TIME_END, Me.BIHIN_END_FLG, Me.DataGridViewTextBoxColumn8, Me.BIHIN_SHIME_FLG, Me.BI_JITU_TIME_START, Me.BI_JITU_TIME_END, Me.B_MONEY_KAI, Me.B_MONEY_URI, Me.BI_JITU_KAI, Me.BI_JITU_URI, Me.BI_JITU__Add_NAME, Me.BI_JITU_KAI_Add, Me.BI_JITU_URI_Add, Me.RETURN_FLG, Me.RET_PLACE})
        Me.DataGridView_B_Move.DataSource = Me.BindingSource_B_Move
        Me.DataGridView_B_Move.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_B_Move.Location = New System.Drawing.Point(0, 29)
        Me.DataGridView_B_Move.MultiSelect = False
        Me.DataGridView_B_Move.Name = "DataGridView_B_Move"
        Me.DataGridView_B_Move.ReadOnly = True
        Me.DataGridView_B_Move.RowHeadersWidth = 15
        Me.DataGridView_B_Move.RowTemplate.Height = 21
        Me.DataGridView_B_Move.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_B_Move.Size = New System.Drawing.Size(753, 509)
        Me.DataGridView_B_Move.TabIndex = 2
        '
        'YBI_ID
        '
        Me.YBI_ID.DataPropertyName = "ID"
        Me.YBI_ID.HeaderText = "ID"
        Me.YBI_ID.Name = "YBI_ID"
        Me.YBI_ID.ReadOnly = True
        Me.YBI_ID.Visible = False
        Me.YBI_ID.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn1
        '
        Me.JISYACODEDataGridViewTextBoxColumn1.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn1.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn1.Name = "JISYACODEDataGridViewTextBoxColumn1"
        Me.JISYACODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn1.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn1.Width = 78
        '
        'BI_BIHIN_CODE
        '
        Me.BI_BIHIN_CODE.DataPropertyName = "BIHIN_CODE"
        Me.BI_BIHIN_CODE.HeaderText = "コード"
        Me.BI_BIHIN_CODE.Name = "BI_BIHIN_CODE"
        Me.BI_BIHIN_CODE.ReadOnly = True
        Me.BI_BIHIN_CODE.Width = 57
        '
        'NBM_HISTORY_FLG
        '
        Me.NBM_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.NBM_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.NBM_HISTORY_FLG.Name = "NBM_HISTORY_FLG"
        Me.NBM_HISTORY_FLG.ReadOnly = True
        Me.NBM_HISTORY_FLG.Visible = False
        Me.NBM_HISTORY_FLG.Width = 103
        '
        'NBM_DIVISION_FLG
        '
        Me.NBM_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.NBM_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.NBM_DIVISION_FLG.Name = "NBM_DIVISION_FLG"
        Me.NBM_DIVISION_FLG.ReadOnly = True
        Me.NBM_DIVISION_FLG.Visible = False
        Me.NBM_DIVISION_FLG.Width = 103
        '
        'NBM_ENTRY_DAY
        '
        Me.NBM_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.NBM_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.NBM_ENTRY_DAY.Name = "NBM_ENTRY_DAY"
        Me.NBM_ENTRY_DAY.ReadOnly = True
        Me.NBM_ENTRY_DAY.Visible = False
        Me.NBM_ENTRY_DAY.Width = 94
        '
        'CHANGEDAYDataGridViewTextBoxColumn1
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn1.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Name = "CHANGEDAYDataGridViewTextBoxColumn1"
        Me.CHANGEDAYDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn1.Width = 104
        '
        'BI_BIHIN_TYPE
        '
        Me.BI_BIHIN_TYPE.DataPropertyName = "BIHIN_TYPE"
        Me.BI_BIHIN_TYPE.HeaderText = "管理属性"
        Me.BI_BIHIN_TYPE.Name = "BI_BIHIN_TYPE"
        Me.BI_BIHIN_TYPE.ReadOnly = True
        Me.BI_BIHIN_TYPE.Width = 78
        '
        'BI_BIHIN_NAME
        '
        Me.BI_BIHIN_NAME.DataPropertyName = "BIHIN_NAME"
        Me.BI_BIHIN_NAME.HeaderText = "名称"
        Me.BI_BIHIN_NAME.Name = "BI_BIHIN_NAME"
        Me.BI_BIHIN_NAME.ReadOnly = True
        Me.BI_BIHIN_NAME.Width = 54
        '
        'BI_BIHIN_NO
        '
        Me.BI_BIHIN_NO.DataPropertyName = "BIHIN_NO"
        Me.BI_BIHIN_NO.HeaderText = "管理番号"
        Me.BI_BIHIN_NO.Name = "BI_BIHIN_NO"
        Me.BI_BIHIN_NO.ReadOnly = True
        Me.BI_BIHIN_NO.Width = 78
        '
        'BI_SET_DAY
        '
        Me.BI_SET_DAY.DataPropertyName = "SET_DAY"
        Me.BI_SET_DAY.HeaderText = "日付"
        Me.BI_SET_DAY.Name = "BI_SET_DAY"
        Me.BI_SET_DAY.ReadOnly = True
        Me.BI_SET_DAY.Width = 54
        '
        'BI_DAY_CLASS
        '
        Me.BI_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.BI_DAY_CLASS.HeaderText = "日区分"
        Me.BI_DAY_CLASS.Name = "BI_DAY_CLASS"
        Me.BI_DAY_CLASS.ReadOnly = True
        Me.BI_DAY_CLASS.Width = 66
        '
        'BI_BIKOU
        '
        Me.BI_BIKOU.DataPropertyName = "BIKOU"
        Me.BI_BIKOU.HeaderText = "備考"
        Me.BI_BIKOU.Name = "BI_BIKOU"
        Me.BI_BIKOU.ReadOnly = True
        Me.BI_BIKOU.Visible = False
        Me.BI_BIKOU.Width = 54
        '
        'USER_CODE
        '
        Me.USER_CODE.DataPropertyName = "USER_CODE"
        Me.USER_CODE.HeaderText = "所持者コード"
        Me.USER_CODE.Name = "USER_CODE"
        Me.USER_CODE.ReadOnly = True
        Me.USER_CODE.Width = 93
        '
        'BM_NITEI_CODE
        '
        Me.BM_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.BM_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.BM_NITEI_CODE.Name = "BM_NITEI_CODE"
        Me.BM_NITEI_CODE.ReadOnly = True
        Me.BM_NITEI_CODE.Visible = False
        Me.BM_NITEI_CODE.Width = 93
        '
        'NBM_TORIHIKI_CODE
        '
        Me.NBM_TORIHIKI_CODE.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NBM_TORIHIKI_CODE.HeaderText = "N_TORIHIKI_CODE"
        Me.NBM_TORIHIKI_CODE.Name = "NBM_TORIHIKI_CODE"
        Me.NBM_TORIHIKI_CODE.ReadOnly = True
        Me.NBM_TORIHIKI_CODE.Visible = False
        Me.NBM_TORIHIKI_CODE.Width = 124
        '
        'NBM_GENBA_CODE
        '
        Me.NBM_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.NBM_GENBA_CODE.HeaderText = "N_GENBA_CODE"
        Me.NBM_GENBA_CODE.Name = "NBM_GENBA_CODE"
        Me.NBM_GENBA_CODE.ReadOnly = True
        Me.NBM_GENBA_CODE.Visible = False
        Me.NBM_GENBA_CODE.Width = 116
        '
        'BI_TIME_START
        '
        Me.BI_TIME_START.DataPropertyName = "N_TIME_START"
        Me.BI_TIME_START.HeaderText = "開始予定"
        Me.BI_TIME_START.Name = "BI_TIME_START"
        Me.BI_TIME_START.ReadOnly = True
        Me.BI_TIME_START.Width = 78
        '
        'BI_TIME_END
        '
        Me.BI_TIME_END.DataPropertyName = "N_TIME_END"
        Me.BI_TIME_END.HeaderText = "終了予定"
        Me.BI_TIME_END.Name = "BI_TIME_END"
        Me.BI_TIME_END.ReadOnly = True
        Me.BI_TIME_END.Width = 78
        '
        'BIHIN_END_FLG
        '
        Me.BIHIN_END_FLG.DataPropertyName = "BIHIN_END_FLG"
        Me.BIHIN_END_FLG.HeaderText = "現場終了Flg"
        Me.BIHIN_END_FLG.Name = "BIHIN_END_FLG"
        Me.BIHIN_END_FLG.ReadOnly = True
        Me.BIHIN_END_FLG.Width = 75
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "END_STATE"
        Me.DataGridViewTextBoxColumn8.HeaderText = "終了状況"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 78
        '
        'BIHIN_SHIME_FLG
        '
        Me.BIHIN_SHIME_FLG.DataPropertyName = "BIHIN_SHIME_FLG"
        Me.BIHIN_SHIME_FLG.HeaderText = "請求〆"
        Me.BIHIN_SHIME_FLG.Name = "BIHIN_SHIME_FLG"
        Me.BIHIN_SHIME_FLG.ReadOnly = True
        Me.BIHIN_SHIME_FLG.Width = 47
        '
        'BI_JITU_TIME_START
        '
        Me.BI_JITU_TIME_START.DataPropertyName = "JITU_TIME_START"
        Me.BI_JITU_TIME_START.HeaderText = "開始時間"
        Me.BI_JITU_TIME_START.Name = "BI_JITU_TIME_START"
        Me.BI_JITU_TIME_START.ReadOnly = True
        Me.BI_JITU_TIME_START.Width = 78
        '
        'BI_JITU_TIME_END
        '
        Me.BI_JITU_TIME_END.DataPropertyName = "JITU_TIME_END"
        Me.BI_JITU_TIME_END.HeaderText = "終了時間"
        Me.BI_JITU_TIME_END.Name = "BI_JITU_TIME_END"
        Me.BI_JITU_TIME_END.ReadOnly = True
        Me.BI_JITU_TIME_END.Width = 78
        '
        'B_MONEY_KAI
        '
        Me.B_MONEY_KAI.DataPropertyName = "B_MONEY_KAI"
        Me.B_MONEY_KAI.HeaderText = "買単価"
        Me.B_MONEY_KAI.Name = "B_MONEY_KAI"
        Me.B_MONEY_KAI.ReadOnly = True
        Me.B_MONEY_KAI.Width = 66
        '
        'B_MONEY_URI
        '
        Me.B_MONEY_URI.DataPropertyName = "B_MONEY_URI"
        Me.B_MONEY_URI.HeaderText = "売単価"
        Me.B_MONEY_URI.Name = "B_MONEY_URI"
        Me.B_MONEY_URI.ReadOnly = True
        Me.B_MONEY_URI.Width = 66
        '
        'BI_JITU_KAI
        '
        Me.BI_JITU_KAI.DataPropertyName = "C_JITU_KAI"
        Me.BI_JITU_KAI.HeaderText = "買合計"
        Me.BI_JITU_KAI.Name = "BI_JITU_KAI"
        Me.BI_JITU_KAI.ReadOnly = True
        Me.BI_JITU_KAI.Width = 66
        '
        'BI_JITU_URI
        '
        Me.BI_JITU_URI.DataPropertyName = "C_JITU_URI"
        Me.BI_JITU_URI.HeaderText = "売合計"
        Me.BI_JITU_URI.Name = "BI_JITU_URI"
        Me.BI_JITU_URI.ReadOnly = True
        Me.BI_JITU_URI.Width = 66
        '
        'BI_JITU__Add_NAME
        '
        Me.BI_JITU__Add_NAME.DataPropertyName = "C_JITU__Add_NAME"
        Me.BI_JITU__Add_NAME.HeaderText = "追加名称"
        Me.BI_JITU__Add_NAME.Name = "BI_JITU__Add_NAME"
        Me.BI_JITU__Add_NAME.ReadOnly = True
        Me.BI_JITU__Add_NAME.Width = 78
        '
        'BI_JITU_KAI_Add
        '
        Me.BI_JITU_KAI_Add.DataPropertyName = "C_JITU_KAI_Add"
        Me.BI_JITU_KAI_Add.HeaderText = "追加買"
        Me.BI_JITU_KAI_Add.Name = "BI_JITU_KAI_Add"
        Me.BI_JITU_KAI_Add.ReadOnly = True
        Me.BI_JITU_KAI_Add.Width = 66
        '
        'BI_JITU_URI_Add
        '
        Me.BI_JITU_URI_Add.DataPropertyName = "C_JITU_URI_Add"
        Me.BI_JITU_URI_Add.HeaderText = "追加売"
        Me.BI_JITU_URI_Add.Name = "BI_JITU_URI_Add"
        Me.BI_JITU_URI_Add.ReadOnly = True
        Me.BI_JITU_URI_Add.Width = 66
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
        'Form_N_Bihin_Sel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 538)
        Me.Controls.Add(Me.DataGridView_B_Move)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form_N_Bihin_Sel"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "備品選択"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_B_Move, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_B_Move, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Day_Class As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox_BI_Type_Sel As System.Windows.Forms.ComboBox
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents BindingSource_B_Move As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_J_BIHIN_MOVE As PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_BIHIN_MOVETableAdapter
    Friend WithEvents DataGridView_B_Move As System.Windows.Forms.DataGridView
    Friend WithEvents YBI_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JISYACODEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_BIHIN_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NBM_HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NBM_DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NBM_ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHANGEDAYDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_BIHIN_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_BIHIN_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_BIHIN_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_SET_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_DAY_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_BIKOU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USER_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BM_NITEI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NBM_TORIHIKI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NBM_GENBA_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BIHIN_END_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BIHIN_SHIME_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BI_JITU_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_JITU_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_MONEY_KAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_MONEY_URI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_JITU_KAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_JITU_URI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_JITU__Add_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_JITU_KAI_Add As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BI_JITU_URI_Add As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RETURN_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RET_PLACE As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
