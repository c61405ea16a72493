<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_N_Car_Sel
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
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet()
        Me.BindingSource_CAR_GENBA_SEL = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapter_CAR_GENBA_SEL = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.VIEW_CAR_GENBA_LISTTableAdapter()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox_Day_Class = New System.Windows.Forms.ComboBox()
        Me.ComboBox_C_Type_Sel = New System.Windows.Forms.ComboBox()
        Me.DataGridView_CarSel = New System.Windows.Forms.DataGridView()
        Me.CAR_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAR_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAR_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SY_YOTEI_FLG1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GENBA_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_CAR_GENBA_SEL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView_CarSel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource_CAR_GENBA_SEL
        '
        Me.BindingSource_CAR_GENBA_SEL.DataMember = "VIEW_CAR_GENBA_LIST"
        Me.BindingSource_CAR_GENBA_SEL.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_CAR_GENBA_SEL.Sort = "SET_DAY ASC, SY_DAY_CLASS ASC, CAR_TYPE ASC, CAR_CODE ASC"
        '
        'TableAdapter_CAR_GENBA_SEL
        '
        Me.TableAdapter_CAR_GENBA_SEL.ClearBeforeFill = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(33, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(123, 19)
        Me.DateTimePicker1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.ComboBox_Day_Class)
        Me.Panel1.Controls.Add(Me.ComboBox_C_Type_Sel)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(754, 29)
        Me.Panel1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(352, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 193
        Me.Label2.Text = "車種"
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
        'ComboBox_C_Type_Sel
        '
        Me.ComboBox_C_Type_Sel.BackColor = System.Drawing.Color.White
        Me.ComboBox_C_Type_Sel.FormattingEnabled = True
        Me.ComboBox_C_Type_Sel.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_C_Type_Sel.Items.AddRange(New Object() {"全て"})
        Me.ComboBox_C_Type_Sel.Location = New System.Drawing.Point(384, 2)
        Me.ComboBox_C_Type_Sel.Name = "ComboBox_C_Type_Sel"
        Me.ComboBox_C_Type_Sel.Size = New System.Drawing.Size(165, 20)
        Me.ComboBox_C_Type_Sel.TabIndex = 3
        '
        'DataGridView_CarSel
        '
        Me.DataGridView_CarSel.AllowUserToAddRows = False
        Me.DataGridView_CarSel.AllowUserToDeleteRows = False
        Me.DataGridView_CarSel.AutoGenerateColumns = False
        Me.DataGridView_CarSel.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_CarSel.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_CarSel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_CarSel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CAR_CODE, Me.CAR_TYPE, Me.CAR_NO, Me.SET_DAY, Me.SY_DAY_CLASS, Me.SY_YOTEI_FLG1, Me.TORIHIKI_NAME, Me.GENBA_NAME, Me.N_TIME_START, Me.N_TIME_END})
        Me.DataGridView_CarSel.DataSource = Me.BindingSource_CAR_GENBA_SEL
        Me.DataGridView_CarSel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_CarSel.Location = New System.Drawing.Point(0, 29)
        Me.DataGridView_CarSel.Name = "DataGridView_CarSel"
        Me.DataGridView_CarSel.ReadOnly = True
        Me.DataGridView_CarSel.RowHeadersVisible = False
        Me.DataGridView_CarSel.RowTemplate.Height = 21
        Me.DataGridView_CarSel.Size = New System.Drawing.Size(754, 534)
        Me.DataGridView_CarSel.TabIndex = 2
        '
        'CAR_CODE
        '
        Me.CAR_CODE.DataPropertyName = "CAR_CODE"
        Me.CAR_CODE.HeaderText = "管理番号"
        Me.CAR_CODE.Name = "CAR_CODE"
        Me.CAR_CODE.ReadOnly = True
        Me.CAR_CODE.Width = 78
        '
        'CAR_TYPE
        '
        Me.CAR_TYPE.DataPropertyName = "CAR_TYPE"
        Me.CAR_TYPE.HeaderText = "車種"
        Me.CAR_TYPE.Name = "CAR_TYPE"
        Me.CAR_TYPE.ReadOnly = True
        Me.CAR_TYPE.Width = 54
        '
        'CAR_NO
        '
        Me.CAR_NO.DataPropertyName = "CAR_NO"
        Me.CAR_NO.HeaderText = "ナンバー"
        Me.CAR_NO.Name = "CAR_NO"
        Me.CAR_NO.ReadOnly = True
        Me.CAR_NO.Width = 69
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
        Me.SY_DAY_CLASS.HeaderText = "日区分"
        Me.SY_DAY_CLASS.Name = "SY_DAY_CLASS"
        Me.SY_DAY_CLASS.ReadOnly = True
        Me.SY_DAY_CLASS.Width = 66
        '
        'SY_YOTEI_FLG1
        '
        Me.SY_YOTEI_FLG1.DataPropertyName = "SY_YOTEI_FLG1"
        Me.SY_YOTEI_FLG1.HeaderText = "可否"
        Me.SY_YOTEI_FLG1.Name = "SY_YOTEI_FLG1"
        Me.SY_YOTEI_FLG1.ReadOnly = True
        Me.SY_YOTEI_FLG1.Width = 35
        '
        'TORIHIKI_NAME
        '
        Me.TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKI_NAME.HeaderText = "会社名"
        Me.TORIHIKI_NAME.Name = "TORIHIKI_NAME"
        Me.TORIHIKI_NAME.ReadOnly = True
        Me.TORIHIKI_NAME.Width = 66
        '
        'GENBA_NAME
        '
        Me.GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.GENBA_NAME.HeaderText = "現場名"
        Me.GENBA_NAME.Name = "GENBA_NAME"
        Me.GENBA_NAME.ReadOnly = True
        Me.GENBA_NAME.Width = 66
        '
        'N_TIME_START
        '
        Me.N_TIME_START.DataPropertyName = "N_TIME_START"
        Me.N_TIME_START.HeaderText = "開始"
        Me.N_TIME_START.Name = "N_TIME_START"
        Me.N_TIME_START.ReadOnly = True
        Me.N_TIME_START.Width = 54
        '
        'N_TIME_END
        '
        Me.N_TIME_END.DataPropertyName = "N_TIME_END"
        Me.N_TIME_END.HeaderText = "終了"
        Me.N_TIME_END.Name = "N_TIME_END"
        Me.N_TIME_END.ReadOnly = True
        Me.N_TIME_END.Width = 54
        '
        'Form_N_Car_Sel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 563)
        Me.Controls.Add(Me.DataGridView_CarSel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form_N_Car_Sel"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "車両選択"
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_CAR_GENBA_SEL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView_CarSel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents BindingSource_CAR_GENBA_SEL As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_CAR_GENBA_SEL As PRIVIVEX.PRIVIVEXDataSetTableAdapters.VIEW_CAR_GENBA_LISTTableAdapter
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_CarSel As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox_C_Type_Sel As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Day_Class As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CAR_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAR_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAR_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SET_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SY_DAY_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SY_YOTEI_FLG1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TORIHIKI_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBA_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents N_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents N_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
