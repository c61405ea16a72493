<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Seikyu_Print
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Seikyu_Print))
        Me.BindingSource_SEIKYU = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.TableAdapter_N_SEIKYU = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SEIKYUTableAdapter
        Me.DataGridView_Seikyu = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MAINKEYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RENBANDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NITEICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TORIHIKICODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBACODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MOTOCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBA_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SETDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAYCLASSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIMESTARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIMEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HINNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SAGYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TANKADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KOSUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SA_GOUKEI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.CrystalReport11 = New PRIVIVEX.CrystalReport_Seikyu
        CType(Me.BindingSource_SEIKYU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Seikyu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BindingSource_SEIKYU
        '
        Me.BindingSource_SEIKYU.DataMember = "N_SEIKYU"
        Me.BindingSource_SEIKYU.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SEIKYU.Sort = "MAIN_KEY ASC, RENBAN ASC"
        '
        'PriviVexDataSet1
        '
        Me.PriviVexDataSet1.DataSetName = "PRIVIVEXDataSet"
        Me.PriviVexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapter_N_SEIKYU
        '
        Me.TableAdapter_N_SEIKYU.ClearBeforeFill = True
        '
        'DataGridView_Seikyu
        '
        Me.DataGridView_Seikyu.AllowUserToAddRows = False
        Me.DataGridView_Seikyu.AllowUserToDeleteRows = False
        Me.DataGridView_Seikyu.AutoGenerateColumns = False
        Me.DataGridView_Seikyu.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCellsExceptHeader
        Me.DataGridView_Seikyu.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView_Seikyu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Seikyu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.MAINKEYDataGridViewTextBoxColumn, Me.RENBANDataGridViewTextBoxColumn, Me.NITEICODEDataGridViewTextBoxColumn, Me.TORIHIKICODEDataGridViewTextBoxColumn, Me.GENBACODEDataGridViewTextBoxColumn, Me.MOTOCODEDataGridViewTextBoxColumn, Me.TORIHIKI_NAME, Me.GENBA_NAME, Me.SETDAYDataGridViewTextBoxColumn, Me.DAYCLASSDataGridViewTextBoxColumn1, Me.TIMESTARTDataGridViewTextBoxColumn, Me.TIMEENDDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn5, Me.HINNAMEDataGridViewTextBoxColumn, Me.SAGYODataGridViewTextBoxColumn, Me.TANKADataGridViewTextBoxColumn, Me.KOSUDataGridViewTextBoxColumn, Me.SA_GOUKEI})
        Me.DataGridView_Seikyu.DataSource = Me.BindingSource_SEIKYU
        Me.DataGridView_Seikyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Seikyu.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Seikyu.Name = "DataGridView_Seikyu"
        Me.DataGridView_Seikyu.ReadOnly = True
        Me.DataGridView_Seikyu.RowHeadersVisible = False
        Me.DataGridView_Seikyu.RowTemplate.Height = 21
        Me.DataGridView_Seikyu.Size = New System.Drawing.Size(853, 706)
        Me.DataGridView_Seikyu.TabIndex = 3
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 5
        '
        'MAINKEYDataGridViewTextBoxColumn
        '
        Me.MAINKEYDataGridViewTextBoxColumn.DataPropertyName = "MAIN_KEY"
        Me.MAINKEYDataGridViewTextBoxColumn.HeaderText = "MAIN_KEY"
        Me.MAINKEYDataGridViewTextBoxColumn.Name = "MAINKEYDataGridViewTextBoxColumn"
        Me.MAINKEYDataGridViewTextBoxColumn.ReadOnly = True
        Me.MAINKEYDataGridViewTextBoxColumn.Visible = False
        Me.MAINKEYDataGridViewTextBoxColumn.Width = 5
        '
        'RENBANDataGridViewTextBoxColumn
        '
        Me.RENBANDataGridViewTextBoxColumn.DataPropertyName = "RENBAN"
        Me.RENBANDataGridViewTextBoxColumn.HeaderText = "RENBAN"
        Me.RENBANDataGridViewTextBoxColumn.Name = "RENBANDataGridViewTextBoxColumn"
        Me.RENBANDataGridViewTextBoxColumn.ReadOnly = True
        Me.RENBANDataGridViewTextBoxColumn.Visible = False
        Me.RENBANDataGridViewTextBoxColumn.Width = 5
        '
        'NITEICODEDataGridViewTextBoxColumn
        '
        Me.NITEICODEDataGridViewTextBoxColumn.DataPropertyName = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn.HeaderText = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn.Name = "NITEICODEDataGridViewTextBoxColumn"
        Me.NITEICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NITEICODEDataGridViewTextBoxColumn.Visible = False
        Me.NITEICODEDataGridViewTextBoxColumn.Width = 5
        '
        'TORIHIKICODEDataGridViewTextBoxColumn
        '
        Me.TORIHIKICODEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.HeaderText = "TORIHIKI_CODE"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.Name = "TORIHIKICODEDataGridViewTextBoxColumn"
        Me.TORIHIKICODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.TORIHIKICODEDataGridViewTextBoxColumn.Visible = False
        Me.TORIHIKICODEDataGridViewTextBoxColumn.Width = 5
        '
        'GENBACODEDataGridViewTextBoxColumn
        '
        Me.GENBACODEDataGridViewTextBoxColumn.DataPropertyName = "GENBA_CODE"
        Me.GENBACODEDataGridViewTextBoxColumn.HeaderText = "GENBA_CODE"
        Me.GENBACODEDataGridViewTextBoxColumn.Name = "GENBACODEDataGridViewTextBoxColumn"
        Me.GENBACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.GENBACODEDataGridViewTextBoxColumn.Visible = False
        Me.GENBACODEDataGridViewTextBoxColumn.Width = 5
        '
        'MOTOCODEDataGridViewTextBoxColumn
        '
        Me.MOTOCODEDataGridViewTextBoxColumn.DataPropertyName = "MOTO_CODE"
        Me.MOTOCODEDataGridViewTextBoxColumn.HeaderText = "MOTO_CODE"
        Me.MOTOCODEDataGridViewTextBoxColumn.Name = "MOTOCODEDataGridViewTextBoxColumn"
        Me.MOTOCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.MOTOCODEDataGridViewTextBoxColumn.Visible = False
        Me.MOTOCODEDataGridViewTextBoxColumn.Width = 5
        '
        'TORIHIKI_NAME
        '
        Me.TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKI_NAME.HeaderText = "会社"
        Me.TORIHIKI_NAME.Name = "TORIHIKI_NAME"
        Me.TORIHIKI_NAME.ReadOnly = True
        Me.TORIHIKI_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TORIHIKI_NAME.Visible = False
        Me.TORIHIKI_NAME.Width = 5
        '
        'GENBA_NAME
        '
        Me.GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.GENBA_NAME.HeaderText = "現場"
        Me.GENBA_NAME.Name = "GENBA_NAME"
        Me.GENBA_NAME.ReadOnly = True
        Me.GENBA_NAME.Width = 5
        '
        'SETDAYDataGridViewTextBoxColumn
        '
        Me.SETDAYDataGridViewTextBoxColumn.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn.HeaderText = "日付"
        Me.SETDAYDataGridViewTextBoxColumn.Name = "SETDAYDataGridViewTextBoxColumn"
        Me.SETDAYDataGridViewTextBoxColumn.ReadOnly = True
        Me.SETDAYDataGridViewTextBoxColumn.Width = 5
        '
        'DAYCLASSDataGridViewTextBoxColumn1
        '
        Me.DAYCLASSDataGridViewTextBoxColumn1.DataPropertyName = "DAY_CLASS"
        Me.DAYCLASSDataGridViewTextBoxColumn1.HeaderText = "日区分"
        Me.DAYCLASSDataGridViewTextBoxColumn1.Name = "DAYCLASSDataGridViewTextBoxColumn1"
        Me.DAYCLASSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DAYCLASSDataGridViewTextBoxColumn1.Width = 5
        '
        'TIMESTARTDataGridViewTextBoxColumn
        '
        Me.TIMESTARTDataGridViewTextBoxColumn.DataPropertyName = "TIME_START"
        Me.TIMESTARTDataGridViewTextBoxColumn.HeaderText = "開始"
        Me.TIMESTARTDataGridViewTextBoxColumn.Name = "TIMESTARTDataGridViewTextBoxColumn"
        Me.TIMESTARTDataGridViewTextBoxColumn.ReadOnly = True
        Me.TIMESTARTDataGridViewTextBoxColumn.Width = 5
        '
        'TIMEENDDataGridViewTextBoxColumn
        '
        Me.TIMEENDDataGridViewTextBoxColumn.DataPropertyName = "TIME_END"
        Me.TIMEENDDataGridViewTextBoxColumn.HeaderText = "終了"
        Me.TIMEENDDataGridViewTextBoxColumn.Name = "TIMEENDDataGridViewTextBoxColumn"
        Me.TIMEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.TIMEENDDataGridViewTextBoxColumn.Width = 5
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BUNRUI"
        Me.DataGridViewTextBoxColumn5.HeaderText = "分類"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 5
        '
        'HINNAMEDataGridViewTextBoxColumn
        '
        Me.HINNAMEDataGridViewTextBoxColumn.DataPropertyName = "HIN_NAME"
        Me.HINNAMEDataGridViewTextBoxColumn.HeaderText = "品名"
        Me.HINNAMEDataGridViewTextBoxColumn.Name = "HINNAMEDataGridViewTextBoxColumn"
        Me.HINNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.HINNAMEDataGridViewTextBoxColumn.Width = 5
        '
        'SAGYODataGridViewTextBoxColumn
        '
        Me.SAGYODataGridViewTextBoxColumn.DataPropertyName = "SAGYO"
        Me.SAGYODataGridViewTextBoxColumn.HeaderText = "作業"
        Me.SAGYODataGridViewTextBoxColumn.Name = "SAGYODataGridViewTextBoxColumn"
        Me.SAGYODataGridViewTextBoxColumn.ReadOnly = True
        Me.SAGYODataGridViewTextBoxColumn.Width = 5
        '
        'TANKADataGridViewTextBoxColumn
        '
        Me.TANKADataGridViewTextBoxColumn.DataPropertyName = "TANKA"
        Me.TANKADataGridViewTextBoxColumn.HeaderText = "単価"
        Me.TANKADataGridViewTextBoxColumn.Name = "TANKADataGridViewTextBoxColumn"
        Me.TANKADataGridViewTextBoxColumn.ReadOnly = True
        Me.TANKADataGridViewTextBoxColumn.Width = 5
        '
        'KOSUDataGridViewTextBoxColumn
        '
        Me.KOSUDataGridViewTextBoxColumn.DataPropertyName = "KOSU"
        Me.KOSUDataGridViewTextBoxColumn.HeaderText = "個数"
        Me.KOSUDataGridViewTextBoxColumn.Name = "KOSUDataGridViewTextBoxColumn"
        Me.KOSUDataGridViewTextBoxColumn.ReadOnly = True
        Me.KOSUDataGridViewTextBoxColumn.Width = 5
        '
        'SA_GOUKEI
        '
        Me.SA_GOUKEI.DataPropertyName = "GOUKEI"
        Me.SA_GOUKEI.HeaderText = "合計"
        Me.SA_GOUKEI.Name = "SA_GOUKEI"
        Me.SA_GOUKEI.ReadOnly = True
        Me.SA_GOUKEI.Width = 5
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReport11
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(853, 706)
        Me.CrystalReportViewer1.TabIndex = 1
        '
        'Form_Seikyu_Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 706)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.DataGridView_Seikyu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_Seikyu_Print"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "-請求書印刷-"
        CType(Me.BindingSource_SEIKYU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Seikyu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource_SEIKYU As System.Windows.Forms.BindingSource
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents TableAdapter_N_SEIKYU As PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SEIKYUTableAdapter
    Friend WithEvents DataGridView_Seikyu As System.Windows.Forms.DataGridView
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MAINKEYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RENBANDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NITEICODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TORIHIKICODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBACODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOTOCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TORIHIKI_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBA_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SETDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAYCLASSDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIMESTARTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIMEENDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HINNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAGYODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TANKADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KOSUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SA_GOUKEI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CrystalReport11 As CrystalReport_Seikyu
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
