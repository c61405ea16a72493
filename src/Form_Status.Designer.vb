<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Status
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
        Me.TabControl_Sel = New System.Windows.Forms.TabControl
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox_Time = New System.Windows.Forms.GroupBox
        Me.ComboBox_End_Time = New System.Windows.Forms.ComboBox
        Me.BindingSource_ST = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox_Start_Time = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox_Class_S = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button_Down = New System.Windows.Forms.Button
        Me.Button_Up = New System.Windows.Forms.Button
        Me.Button_Save = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Button_Add = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox_Divi_Flg = New System.Windows.Forms.ComboBox
        Me.TextBox_Class_S = New System.Windows.Forms.TextBox
        Me.TextBox_Class_B = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_Code = New System.Windows.Forms.TextBox
        Me.DataGridView_Main = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ST_SERIAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HISTORY_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIVISION_FLG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENTRYDAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Write_Serial = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CLASS_B = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CLASS_S = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIEW_ORDER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIEW_B = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIEW_S = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.StatusStrip_ST = New System.Windows.Forms.StatusStrip
        Me.TableAdapter_J_STATUS_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_STATUS_MSTTableAdapter
        Me.TabControl_Sel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox_Time.SuspendLayout()
        CType(Me.BindingSource_ST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_Sel
        '
        Me.TabControl_Sel.Controls.Add(Me.TabPage20)
        Me.TabControl_Sel.Controls.Add(Me.TabPage3)
        Me.TabControl_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl_Sel.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Sel.Name = "TabControl_Sel"
        Me.TabControl_Sel.SelectedIndex = 0
        Me.TabControl_Sel.Size = New System.Drawing.Size(743, 25)
        Me.TabControl_Sel.TabIndex = 1
        '
        'TabPage20
        '
        Me.TabPage20.Location = New System.Drawing.Point(4, 21)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(735, 0)
        Me.TabPage20.TabIndex = 11
        Me.TabPage20.Text = "日付区分"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(735, 0)
        Me.TabPage3.TabIndex = 12
        Me.TabPage3.Text = "社員付加情報"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.GroupBox_Time)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ComboBox_Class_S)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Button_Down)
        Me.Panel1.Controls.Add(Me.Button_Up)
        Me.Panel1.Controls.Add(Me.Button_Save)
        Me.Panel1.Controls.Add(Me.Button_Cancel)
        Me.Panel1.Controls.Add(Me.Button_Add)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ComboBox_Divi_Flg)
        Me.Panel1.Controls.Add(Me.TextBox_Class_S)
        Me.Panel1.Controls.Add(Me.TextBox_Class_B)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox_Code)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(743, 109)
        Me.Panel1.TabIndex = 2
        '
        'GroupBox_Time
        '
        Me.GroupBox_Time.Controls.Add(Me.ComboBox_End_Time)
        Me.GroupBox_Time.Controls.Add(Me.Label6)
        Me.GroupBox_Time.Controls.Add(Me.ComboBox_Start_Time)
        Me.GroupBox_Time.Controls.Add(Me.Label8)
        Me.GroupBox_Time.Location = New System.Drawing.Point(210, 60)
        Me.GroupBox_Time.Name = "GroupBox_Time"
        Me.GroupBox_Time.Size = New System.Drawing.Size(167, 43)
        Me.GroupBox_Time.TabIndex = 6
        Me.GroupBox_Time.TabStop = False
        Me.GroupBox_Time.Text = "時間"
        '
        'ComboBox_End_Time
        '
        Me.ComboBox_End_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_End_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_ST, "TIME_END", True))
        Me.ComboBox_End_Time.FormattingEnabled = True
        Me.ComboBox_End_Time.Location = New System.Drawing.Point(110, 18)
        Me.ComboBox_End_Time.MaxLength = 5
        Me.ComboBox_End_Time.Name = "ComboBox_End_Time"
        Me.ComboBox_End_Time.Size = New System.Drawing.Size(54, 20)
        Me.ComboBox_End_Time.TabIndex = 2
        Me.ComboBox_End_Time.Text = "17:00"
        '
        'BindingSource_ST
        '
        Me.BindingSource_ST.DataMember = "J_STATUS_MST"
        Me.BindingSource_ST.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_ST.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_ST.Sort = "Class_B Asc, Class_S Asc, View_Order Asc"
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(92, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 193
        Me.Label6.Text = "～"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Start_Time
        '
        Me.ComboBox_Start_Time.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Start_Time.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_ST, "TIME_START", True))
        Me.ComboBox_Start_Time.FormattingEnabled = True
        Me.ComboBox_Start_Time.Location = New System.Drawing.Point(37, 18)
        Me.ComboBox_Start_Time.MaxLength = 5
        Me.ComboBox_Start_Time.Name = "ComboBox_Start_Time"
        Me.ComboBox_Start_Time.Size = New System.Drawing.Size(54, 20)
        Me.ComboBox_Start_Time.TabIndex = 1
        Me.ComboBox_Start_Time.Text = "08:00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(2, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 120
        Me.Label8.Text = "開始"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 118
        Me.Label7.Text = "分類"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Class_S
        '
        Me.ComboBox_Class_S.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_ST, "CLASS_S", True))
        Me.ComboBox_Class_S.FormattingEnabled = True
        Me.ComboBox_Class_S.Location = New System.Drawing.Point(48, 5)
        Me.ComboBox_Class_S.MaxLength = 20
        Me.ComboBox_Class_S.Name = "ComboBox_Class_S"
        Me.ComboBox_Class_S.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox_Class_S.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(308, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(358, 12)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "印刷などで使用される大表示です、未設定は小表示が設定されます"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(499, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "移動"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Down
        '
        Me.Button_Down.Location = New System.Drawing.Point(532, 79)
        Me.Button_Down.Name = "Button_Down"
        Me.Button_Down.Size = New System.Drawing.Size(52, 23)
        Me.Button_Down.TabIndex = 12
        Me.Button_Down.Text = "↓"
        Me.Button_Down.UseVisualStyleBackColor = True
        '
        'Button_Up
        '
        Me.Button_Up.Location = New System.Drawing.Point(532, 51)
        Me.Button_Up.Name = "Button_Up"
        Me.Button_Up.Size = New System.Drawing.Size(52, 23)
        Me.Button_Up.TabIndex = 11
        Me.Button_Up.Text = "↑"
        Me.Button_Up.UseVisualStyleBackColor = True
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Save.Location = New System.Drawing.Point(590, 79)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(70, 23)
        Me.Button_Save.TabIndex = 13
        Me.Button_Save.Text = "保存"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Cancel.Location = New System.Drawing.Point(666, 79)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Cancel.TabIndex = 14
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'Button_Add
        '
        Me.Button_Add.BackColor = System.Drawing.Color.White
        Me.Button_Add.Location = New System.Drawing.Point(423, 79)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(70, 23)
        Me.Button_Add.TabIndex = 10
        Me.Button_Add.Text = "新規追加"
        Me.Button_Add.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "表示"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "小表示"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Divi_Flg
        '
        Me.ComboBox_Divi_Flg.FormattingEnabled = True
        Me.ComboBox_Divi_Flg.Items.AddRange(New Object() {"表示", "非表示"})
        Me.ComboBox_Divi_Flg.Location = New System.Drawing.Point(48, 77)
        Me.ComboBox_Divi_Flg.MaxLength = 20
        Me.ComboBox_Divi_Flg.Name = "ComboBox_Divi_Flg"
        Me.ComboBox_Divi_Flg.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox_Divi_Flg.TabIndex = 5
        '
        'TextBox_Class_S
        '
        Me.TextBox_Class_S.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Class_S.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_ST, "VIEW_S", True))
        Me.TextBox_Class_S.Location = New System.Drawing.Point(48, 55)
        Me.TextBox_Class_S.MaxLength = 50
        Me.TextBox_Class_S.Name = "TextBox_Class_S"
        Me.TextBox_Class_S.Size = New System.Drawing.Size(143, 19)
        Me.TextBox_Class_S.TabIndex = 4
        '
        'TextBox_Class_B
        '
        Me.TextBox_Class_B.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Class_B.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_ST, "VIEW_B", True))
        Me.TextBox_Class_B.Location = New System.Drawing.Point(48, 33)
        Me.TextBox_Class_B.MaxLength = 20
        Me.TextBox_Class_B.Name = "TextBox_Class_B"
        Me.TextBox_Class_B.Size = New System.Drawing.Size(254, 19)
        Me.TextBox_Class_B.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "大表示"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Code
        '
        Me.TextBox_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_ST, "ST_SERIAL", True))
        Me.TextBox_Code.Enabled = False
        Me.TextBox_Code.Location = New System.Drawing.Point(132, 6)
        Me.TextBox_Code.Name = "TextBox_Code"
        Me.TextBox_Code.Size = New System.Drawing.Size(65, 19)
        Me.TextBox_Code.TabIndex = 2
        '
        'DataGridView_Main
        '
        Me.DataGridView_Main.AllowUserToAddRows = False
        Me.DataGridView_Main.AllowUserToDeleteRows = False
        Me.DataGridView_Main.AllowUserToOrderColumns = True
        Me.DataGridView_Main.AutoGenerateColumns = False
        Me.DataGridView_Main.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Main.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.ST_SERIAL, Me.HISTORY_FLG, Me.DIVISION_FLG, Me.ENTRYDAY, Me.Write_Serial, Me.CLASS_B, Me.CLASS_S, Me.VIEW_ORDER, Me.VIEW_B, Me.VIEW_S, Me.TIME_START, Me.TIME_END})
        Me.DataGridView_Main.DataSource = Me.BindingSource_ST
        Me.DataGridView_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Main.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Main.Name = "DataGridView_Main"
        Me.DataGridView_Main.ReadOnly = True
        Me.DataGridView_Main.RowHeadersWidth = 20
        Me.DataGridView_Main.RowTemplate.Height = 21
        Me.DataGridView_Main.Size = New System.Drawing.Size(739, 414)
        Me.DataGridView_Main.TabIndex = 3
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'ST_SERIAL
        '
        Me.ST_SERIAL.DataPropertyName = "ST_SERIAL"
        Me.ST_SERIAL.HeaderText = "管理番号"
        Me.ST_SERIAL.Name = "ST_SERIAL"
        Me.ST_SERIAL.ReadOnly = True
        Me.ST_SERIAL.Width = 61
        '
        'HISTORY_FLG
        '
        Me.HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.HISTORY_FLG.Name = "HISTORY_FLG"
        Me.HISTORY_FLG.ReadOnly = True
        Me.HISTORY_FLG.Visible = False
        '
        'DIVISION_FLG
        '
        Me.DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.DIVISION_FLG.HeaderText = "表示可否"
        Me.DIVISION_FLG.Name = "DIVISION_FLG"
        Me.DIVISION_FLG.ReadOnly = True
        Me.DIVISION_FLG.Width = 61
        '
        'ENTRYDAY
        '
        Me.ENTRYDAY.DataPropertyName = "ENTRYDAY"
        Me.ENTRYDAY.HeaderText = "ENTRYDAY"
        Me.ENTRYDAY.Name = "ENTRYDAY"
        Me.ENTRYDAY.ReadOnly = True
        Me.ENTRYDAY.Visible = False
        '
        'Write_Serial
        '
        Me.Write_Serial.DataPropertyName = "Write_Serial"
        Me.Write_Serial.HeaderText = "Write_Serial"
        Me.Write_Serial.Name = "Write_Serial"
        Me.Write_Serial.ReadOnly = True
        Me.Write_Serial.Visible = False
        '
        'CLASS_B
        '
        Me.CLASS_B.DataPropertyName = "CLASS_B"
        Me.CLASS_B.HeaderText = "大分類"
        Me.CLASS_B.Name = "CLASS_B"
        Me.CLASS_B.ReadOnly = True
        Me.CLASS_B.Width = 61
        '
        'CLASS_S
        '
        Me.CLASS_S.DataPropertyName = "CLASS_S"
        Me.CLASS_S.HeaderText = "小分類"
        Me.CLASS_S.Name = "CLASS_S"
        Me.CLASS_S.ReadOnly = True
        Me.CLASS_S.Width = 61
        '
        'VIEW_ORDER
        '
        Me.VIEW_ORDER.DataPropertyName = "VIEW_ORDER"
        Me.VIEW_ORDER.HeaderText = "表示順"
        Me.VIEW_ORDER.Name = "VIEW_ORDER"
        Me.VIEW_ORDER.ReadOnly = True
        Me.VIEW_ORDER.Width = 61
        '
        'VIEW_B
        '
        Me.VIEW_B.DataPropertyName = "VIEW_B"
        Me.VIEW_B.HeaderText = "大表示(印刷)"
        Me.VIEW_B.Name = "VIEW_B"
        Me.VIEW_B.ReadOnly = True
        Me.VIEW_B.Width = 76
        '
        'VIEW_S
        '
        Me.VIEW_S.DataPropertyName = "VIEW_S"
        Me.VIEW_S.HeaderText = "小表示(画面用)"
        Me.VIEW_S.Name = "VIEW_S"
        Me.VIEW_S.ReadOnly = True
        Me.VIEW_S.Width = 76
        '
        'TIME_START
        '
        Me.TIME_START.DataPropertyName = "TIME_START"
        Me.TIME_START.HeaderText = "開始時間"
        Me.TIME_START.Name = "TIME_START"
        Me.TIME_START.ReadOnly = True
        Me.TIME_START.Width = 61
        '
        'TIME_END
        '
        Me.TIME_END.DataPropertyName = "TIME_END"
        Me.TIME_END.HeaderText = "終了時間"
        Me.TIME_END.Name = "TIME_END"
        Me.TIME_END.ReadOnly = True
        Me.TIME_END.Width = 61
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.DataGridView_Main)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(743, 418)
        Me.Panel2.TabIndex = 11
        '
        'StatusStrip_ST
        '
        Me.StatusStrip_ST.Location = New System.Drawing.Point(0, 530)
        Me.StatusStrip_ST.Name = "StatusStrip_ST"
        Me.StatusStrip_ST.Size = New System.Drawing.Size(743, 22)
        Me.StatusStrip_ST.TabIndex = 53
        Me.StatusStrip_ST.Text = "StatusStrip1"
        '
        'TableAdapter_J_STATUS_MST
        '
        Me.TableAdapter_J_STATUS_MST.ClearBeforeFill = True
        '
        'Form_Status
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(743, 552)
        Me.Controls.Add(Me.StatusStrip_ST)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl_Sel)
        Me.Name = "Form_Status"
        Me.ShowIcon = False
        Me.Text = "管理ステータス"
        Me.TabControl_Sel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox_Time.ResumeLayout(False)
        Me.GroupBox_Time.PerformLayout()
        CType(Me.BindingSource_ST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl_Sel As System.Windows.Forms.TabControl
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents BindingSource_ST As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_J_STATUS_MST As PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_STATUS_MSTTableAdapter
    Friend WithEvents DataGridView_Main As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents StatusStrip_ST As System.Windows.Forms.StatusStrip
    Friend WithEvents TextBox_Code As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Class_S As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Class_B As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Divi_Flg As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Add As System.Windows.Forms.Button
    Friend WithEvents Button_Up As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_Down As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Class_S As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_Time As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Start_Time As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_End_Time As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ST_SERIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HISTORY_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIVISION_FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENTRYDAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Write_Serial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLASS_B As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLASS_S As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIEW_ORDER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIEW_B As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIEW_S As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
