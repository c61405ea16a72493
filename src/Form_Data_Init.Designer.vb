<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Data_Init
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.業種 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Chk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.業種DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.職業1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.職業2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_SYOKUSYU = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalreVan_MAKEDataSet1 = New PRIVIVEX.ZALREVAN_MAKEDataSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.日区分 = New System.Windows.Forms.TabPage()
        Me.作業 = New System.Windows.Forms.TabPage()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.SYOKUSYUTableAdapter = New PRIVIVEX.ZALREVAN_MAKEDataSetTableAdapters.SYOKUSYUTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabControl1.SuspendLayout()
        Me.業種.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SYOKUSYU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalreVan_MAKEDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.業種)
        Me.TabControl1.Controls.Add(Me.日区分)
        Me.TabControl1.Controls.Add(Me.作業)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 155)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(692, 426)
        Me.TabControl1.TabIndex = 0
        '
        '業種
        '
        Me.業種.Controls.Add(Me.DataGridView1)
        Me.業種.Controls.Add(Me.Panel1)
        Me.業種.Location = New System.Drawing.Point(4, 21)
        Me.業種.Name = "業種"
        Me.業種.Padding = New System.Windows.Forms.Padding(3)
        Me.業種.Size = New System.Drawing.Size(684, 401)
        Me.業種.TabIndex = 0
        Me.業種.Text = "業種"
        Me.業種.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.Column_Chk, Me.業種DataGridViewTextBoxColumn, Me.職業1DataGridViewTextBoxColumn, Me.職業2DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource_SYOKUSYU
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(112, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(569, 395)
        Me.DataGridView1.TabIndex = 0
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
        'Column_Chk
        '
        Me.Column_Chk.HeaderText = "選択"
        Me.Column_Chk.Name = "Column_Chk"
        Me.Column_Chk.ReadOnly = True
        Me.Column_Chk.Width = 35
        '
        '業種DataGridViewTextBoxColumn
        '
        Me.業種DataGridViewTextBoxColumn.DataPropertyName = "業種"
        Me.業種DataGridViewTextBoxColumn.HeaderText = "業種"
        Me.業種DataGridViewTextBoxColumn.Name = "業種DataGridViewTextBoxColumn"
        Me.業種DataGridViewTextBoxColumn.ReadOnly = True
        Me.業種DataGridViewTextBoxColumn.Width = 54
        '
        '職業1DataGridViewTextBoxColumn
        '
        Me.職業1DataGridViewTextBoxColumn.DataPropertyName = "職業1"
        Me.職業1DataGridViewTextBoxColumn.HeaderText = "職業1"
        Me.職業1DataGridViewTextBoxColumn.Name = "職業1DataGridViewTextBoxColumn"
        Me.職業1DataGridViewTextBoxColumn.ReadOnly = True
        Me.職業1DataGridViewTextBoxColumn.Width = 60
        '
        '職業2DataGridViewTextBoxColumn
        '
        Me.職業2DataGridViewTextBoxColumn.DataPropertyName = "職業2"
        Me.職業2DataGridViewTextBoxColumn.HeaderText = "職業2"
        Me.職業2DataGridViewTextBoxColumn.Name = "職業2DataGridViewTextBoxColumn"
        Me.職業2DataGridViewTextBoxColumn.ReadOnly = True
        Me.職業2DataGridViewTextBoxColumn.Width = 60
        '
        'BindingSource_SYOKUSYU
        '
        Me.BindingSource_SYOKUSYU.DataMember = "SYOKUSYU"
        Me.BindingSource_SYOKUSYU.DataSource = Me.ZalreVan_MAKEDataSet1
        '
        'ZalreVan_MAKEDataSet1
        '
        Me.ZalreVan_MAKEDataSet1.DataSetName = "ZALREVAN_MAKEDataSet"
        Me.ZalreVan_MAKEDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(109, 395)
        Me.Panel1.TabIndex = 1
        '
        '日区分
        '
        Me.日区分.Location = New System.Drawing.Point(4, 21)
        Me.日区分.Name = "日区分"
        Me.日区分.Padding = New System.Windows.Forms.Padding(3)
        Me.日区分.Size = New System.Drawing.Size(684, 494)
        Me.日区分.TabIndex = 1
        Me.日区分.Text = "日区分"
        Me.日区分.UseVisualStyleBackColor = True
        '
        '作業
        '
        Me.作業.Location = New System.Drawing.Point(4, 21)
        Me.作業.Name = "作業"
        Me.作業.Size = New System.Drawing.Size(684, 494)
        Me.作業.TabIndex = 2
        Me.作業.Text = "作業(商品)"
        Me.作業.UseVisualStyleBackColor = True
        '
        'Panel_Head
        '
        Me.Panel_Head.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Head.Controls.Add(Me.RichTextBox1)
        Me.Panel_Head.Controls.Add(Me.Label1)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(692, 155)
        Me.Panel_Head.TabIndex = 1
        '
        'SYOKUSYUTableAdapter
        '
        Me.SYOKUSYUTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(10, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "※この画面は開発中です"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.Location = New System.Drawing.Point(2, 18)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(683, 135)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = "[ばりぽみ]では業種ごとの作業(商品)情報を募集しています" & Global.Microsoft.VisualBasic.ChrW(10) & "募集期間中に御協力頂いた場合はシェアキーを無料で発行いた" & _
            "します" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "応募方法はメールに御社の　①会社名　②電話番号　③住所　④業種" & Global.Microsoft.VisualBasic.ChrW(10) & "④環" & _
            "境設定画面の[システム]シートに有る、シェアキーID" & Global.Microsoft.VisualBasic.ChrW(10) & "を記載し" & Global.Microsoft.VisualBasic.ChrW(10) & "⑤60日以上の運用で作成した商品管理情報のCSVファイ" & _
            "ルをメールに添付して下さい" & Global.Microsoft.VisualBasic.ChrW(10) & "※商品情報のCSV出力は金額0で出力して下さい"
        '
        'Form_Data_Init
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 581)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel_Head)
        Me.MinimizeBox = False
        Me.Name = "Form_Data_Init"
        Me.ShowIcon = False
        Me.Text = "-初期設定-"
        Me.TabControl1.ResumeLayout(False)
        Me.業種.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SYOKUSYU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalreVan_MAKEDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents 業種 As System.Windows.Forms.TabPage
    Friend WithEvents 日区分 As System.Windows.Forms.TabPage
    Friend WithEvents 作業 As System.Windows.Forms.TabPage
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents ZalreVan_MAKEDataSet1 As PRIVIVEX.ZALREVAN_MAKEDataSet
    Friend WithEvents BindingSource_SYOKUSYU As System.Windows.Forms.BindingSource
    Friend WithEvents SYOKUSYUTableAdapter As PRIVIVEX.ZALREVAN_MAKEDataSetTableAdapters.SYOKUSYUTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Chk As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 業種DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 職業1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 職業2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
