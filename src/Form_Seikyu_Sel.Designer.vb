<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Seikyu_Sel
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.DateTimePicker_K_ED = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker_K_ST = New System.Windows.Forms.DateTimePicker
        Me.Button_Data_W = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox_G_Sime_N3 = New System.Windows.Forms.TextBox
        Me.BindingSource_Genba = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriviVexDataSet1 = New PRIVIVEX.PRIVIVEXDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_G_Sime_S3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox_G_Sime_G3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox_G_Sime_N2 = New System.Windows.Forms.TextBox
        Me.TextBox_G_Sime_S1 = New System.Windows.Forms.TextBox
        Me.TextBox_G_Sime_S2 = New System.Windows.Forms.TextBox
        Me.TextBox_G_Sime_G1 = New System.Windows.Forms.TextBox
        Me.TextBox_G_Sime_G2 = New System.Windows.Forms.TextBox
        Me.TextBox_G_Sime_N1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox_Sime_N3 = New System.Windows.Forms.TextBox
        Me.BindingSource_TORI = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox_Sime_S3 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox_Sime_G3 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox_Sime_N2 = New System.Windows.Forms.TextBox
        Me.TextBox_Sime_S1 = New System.Windows.Forms.TextBox
        Me.TextBox_Sime_S2 = New System.Windows.Forms.TextBox
        Me.TextBox_Sime_G1 = New System.Windows.Forms.TextBox
        Me.TextBox_Sime_G = New System.Windows.Forms.TextBox
        Me.TextBox_Sime_N1 = New System.Windows.Forms.TextBox
        Me.ComboBox_Kaisya = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.ComboBox_Genba = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.現場データ = New System.Windows.Forms.TabPage
        Me.DataGridView_NITEI_VIEW = New System.Windows.Forms.DataGridView
        Me.NV_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_GENBA_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENDSTATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HISTORYFLGDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIVISIONFLGDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NYOTEICARCntDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NYOTEININZUCntDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGENBAJYUSYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGENBABIKOUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_GENBA_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.NV_TORIHIKI_END_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SYAINENDFLGDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NV_TORIHIKI_SEIKYU_FLG = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SIHARAIKINGAKUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENTRYDAYDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHANGEDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NI_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NI_TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NI_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_NITEI_MST = New System.Windows.Forms.BindingSource(Me.components)
        Me.請求明細 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DataGridView_Seikyu = New System.Windows.Forms.DataGridView
        Me.SE_GENBA_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_SET_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_DAY_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_TIME_START = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_TIME_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_BUNRUI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_HIN_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_SAGYO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_SAGYO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_TANKA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_KOSU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_GOUKEI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_TORIHIKI_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_ENTRY_DAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_MAIN_KEY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_RENBAN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_NITEI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_TORIHIKI_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_GENBA_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SE_MOTO_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_SEIKYU = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TextBox_Goukei = New System.Windows.Forms.TextBox
        Me.TextBox_Zei = New System.Windows.Forms.TextBox
        Me.TextBox_Kei = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel_SEIKYU_HEAD = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox_Print_Mode = New System.Windows.Forms.ComboBox
        Me.TextBox_Kaisy = New System.Windows.Forms.TextBox
        Me.Button_Print = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox_Genba_Name = New System.Windows.Forms.TextBox
        Me.TextBox_Kaisya_F = New System.Windows.Forms.TextBox
        Me.StatusStrip_Nit = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel_Status = New System.Windows.Forms.ToolStripStatusLabel
        Me.ENTRYDAYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SETDAYDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DAYCLASSDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIMESTARTDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIMEENDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HINNAMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GOUKEIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TORIHIKINAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GENBANAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BUNRUIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableAdapter_N_SEIKYU = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SEIKYUTableAdapter
        Me.TableAdapter_NITEI_MST = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.NITEI_MSTTableAdapter
        Me.TableAdapter_T_KAISYA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter
        Me.TableAdapter_T_GENBA = New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.BindingSource_TORI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.現場データ.SuspendLayout()
        CType(Me.DataGridView_NITEI_VIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.請求明細.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView_Seikyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_SEIKYU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel_SEIKYU_HEAD.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.StatusStrip_Nit.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_K_ED)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_K_ST)
        Me.GroupBox1.Controls.Add(Me.Button_Data_W)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(526, 44)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "検索期間"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(136, 21)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 12)
        Me.Label57.TabIndex = 242
        Me.Label57.Text = "～"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker_K_ED
        '
        Me.DateTimePicker_K_ED.Location = New System.Drawing.Point(154, 18)
        Me.DateTimePicker_K_ED.Name = "DateTimePicker_K_ED"
        Me.DateTimePicker_K_ED.Size = New System.Drawing.Size(121, 19)
        Me.DateTimePicker_K_ED.TabIndex = 2
        '
        'DateTimePicker_K_ST
        '
        Me.DateTimePicker_K_ST.Location = New System.Drawing.Point(12, 18)
        Me.DateTimePicker_K_ST.Name = "DateTimePicker_K_ST"
        Me.DateTimePicker_K_ST.Size = New System.Drawing.Size(121, 19)
        Me.DateTimePicker_K_ST.TabIndex = 1
        '
        'Button_Data_W
        '
        Me.Button_Data_W.Location = New System.Drawing.Point(281, 16)
        Me.Button_Data_W.Name = "Button_Data_W"
        Me.Button_Data_W.Size = New System.Drawing.Size(75, 23)
        Me.Button_Data_W.TabIndex = 3
        Me.Button_Data_W.Text = "検索"
        Me.Button_Data_W.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Kaisya)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Genba)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 62)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(526, 136)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "会社別情報"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_N3)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_S3)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_G3)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_N2)
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_S1)
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_S2)
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_G1)
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_G2)
        Me.GroupBox4.Controls.Add(Me.TextBox_G_Sime_N1)
        Me.GroupBox4.Location = New System.Drawing.Point(281, 41)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(236, 91)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "現場〆日"
        '
        'TextBox_G_Sime_N3
        '
        Me.TextBox_G_Sime_N3.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Nyukin_3", True))
        Me.TextBox_G_Sime_N3.Enabled = False
        Me.TextBox_G_Sime_N3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_N3.Location = New System.Drawing.Point(160, 68)
        Me.TextBox_G_Sime_N3.Name = "TextBox_G_Sime_N3"
        Me.TextBox_G_Sime_N3.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_N3.TabIndex = 9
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(158, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "入金日"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_G_Sime_S3
        '
        Me.TextBox_G_Sime_S3.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_S3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Seikyu_3", True))
        Me.TextBox_G_Sime_S3.Enabled = False
        Me.TextBox_G_Sime_S3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_S3.Location = New System.Drawing.Point(101, 68)
        Me.TextBox_G_Sime_S3.Name = "TextBox_G_Sime_S3"
        Me.TextBox_G_Sime_S3.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_S3.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(100, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "請求日"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_G_Sime_G3
        '
        Me.TextBox_G_Sime_G3.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_G3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Gyoumu_3", True))
        Me.TextBox_G_Sime_G3.Enabled = False
        Me.TextBox_G_Sime_G3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_G3.Location = New System.Drawing.Point(42, 68)
        Me.TextBox_G_Sime_G3.Name = "TextBox_G_Sime_G3"
        Me.TextBox_G_Sime_G3.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_G3.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(41, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "業務〆日"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_G_Sime_N2
        '
        Me.TextBox_G_Sime_N2.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Nyukin_2", True))
        Me.TextBox_G_Sime_N2.Enabled = False
        Me.TextBox_G_Sime_N2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_N2.Location = New System.Drawing.Point(160, 48)
        Me.TextBox_G_Sime_N2.Name = "TextBox_G_Sime_N2"
        Me.TextBox_G_Sime_N2.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_N2.TabIndex = 6
        '
        'TextBox_G_Sime_S1
        '
        Me.TextBox_G_Sime_S1.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_S1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Seikyu_1", True))
        Me.TextBox_G_Sime_S1.Enabled = False
        Me.TextBox_G_Sime_S1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_S1.Location = New System.Drawing.Point(101, 28)
        Me.TextBox_G_Sime_S1.Name = "TextBox_G_Sime_S1"
        Me.TextBox_G_Sime_S1.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_S1.TabIndex = 2
        '
        'TextBox_G_Sime_S2
        '
        Me.TextBox_G_Sime_S2.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_S2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Seikyu_2", True))
        Me.TextBox_G_Sime_S2.Enabled = False
        Me.TextBox_G_Sime_S2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_S2.Location = New System.Drawing.Point(101, 48)
        Me.TextBox_G_Sime_S2.Name = "TextBox_G_Sime_S2"
        Me.TextBox_G_Sime_S2.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_S2.TabIndex = 5
        '
        'TextBox_G_Sime_G1
        '
        Me.TextBox_G_Sime_G1.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_G1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Gyoumu_1", True))
        Me.TextBox_G_Sime_G1.Enabled = False
        Me.TextBox_G_Sime_G1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_G1.Location = New System.Drawing.Point(42, 28)
        Me.TextBox_G_Sime_G1.Name = "TextBox_G_Sime_G1"
        Me.TextBox_G_Sime_G1.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_G1.TabIndex = 1
        '
        'TextBox_G_Sime_G2
        '
        Me.TextBox_G_Sime_G2.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_G2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Gyoumu_2", True))
        Me.TextBox_G_Sime_G2.Enabled = False
        Me.TextBox_G_Sime_G2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_G2.Location = New System.Drawing.Point(42, 48)
        Me.TextBox_G_Sime_G2.Name = "TextBox_G_Sime_G2"
        Me.TextBox_G_Sime_G2.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_G2.TabIndex = 4
        '
        'TextBox_G_Sime_N1
        '
        Me.TextBox_G_Sime_N1.BackColor = System.Drawing.Color.White
        Me.TextBox_G_Sime_N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "SHIME_Nyukin_1", True))
        Me.TextBox_G_Sime_N1.Enabled = False
        Me.TextBox_G_Sime_N1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_G_Sime_N1.Location = New System.Drawing.Point(160, 28)
        Me.TextBox_G_Sime_N1.Name = "TextBox_G_Sime_N1"
        Me.TextBox_G_Sime_N1.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_G_Sime_N1.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_N3)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_S3)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_G3)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_N2)
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_S1)
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_S2)
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_G1)
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_G)
        Me.GroupBox3.Controls.Add(Me.TextBox_Sime_N1)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 41)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(236, 91)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "会社〆日"
        '
        'TextBox_Sime_N3
        '
        Me.TextBox_Sime_N3.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_N3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Nyukin_3", True))
        Me.TextBox_Sime_N3.Enabled = False
        Me.TextBox_Sime_N3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_N3.Location = New System.Drawing.Point(160, 68)
        Me.TextBox_Sime_N3.Name = "TextBox_Sime_N3"
        Me.TextBox_Sime_N3.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_N3.TabIndex = 9
        '
        'BindingSource_TORI
        '
        Me.BindingSource_TORI.DataMember = "T_KAISYA"
        Me.BindingSource_TORI.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_TORI.Filter = "HISTORY_FLG='0'"
        Me.BindingSource_TORI.Sort = "HONTEN_FURI ASC,SHITEN_FURI ASC"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(158, 14)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 12)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "入金日"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Sime_S3
        '
        Me.TextBox_Sime_S3.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_S3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Seikyu_3", True))
        Me.TextBox_Sime_S3.Enabled = False
        Me.TextBox_Sime_S3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_S3.Location = New System.Drawing.Point(101, 68)
        Me.TextBox_Sime_S3.Name = "TextBox_Sime_S3"
        Me.TextBox_Sime_S3.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_S3.TabIndex = 8
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(100, 14)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "請求日"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Sime_G3
        '
        Me.TextBox_Sime_G3.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_G3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Gyoumu_3", True))
        Me.TextBox_Sime_G3.Enabled = False
        Me.TextBox_Sime_G3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_G3.Location = New System.Drawing.Point(42, 68)
        Me.TextBox_Sime_G3.Name = "TextBox_Sime_G3"
        Me.TextBox_Sime_G3.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_G3.TabIndex = 7
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(41, 14)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 12)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "業務〆日"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Sime_N2
        '
        Me.TextBox_Sime_N2.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_N2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Nyukin_2", True))
        Me.TextBox_Sime_N2.Enabled = False
        Me.TextBox_Sime_N2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_N2.Location = New System.Drawing.Point(160, 48)
        Me.TextBox_Sime_N2.Name = "TextBox_Sime_N2"
        Me.TextBox_Sime_N2.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_N2.TabIndex = 6
        '
        'TextBox_Sime_S1
        '
        Me.TextBox_Sime_S1.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_S1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Seikyu_1", True))
        Me.TextBox_Sime_S1.Enabled = False
        Me.TextBox_Sime_S1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_S1.Location = New System.Drawing.Point(101, 28)
        Me.TextBox_Sime_S1.Name = "TextBox_Sime_S1"
        Me.TextBox_Sime_S1.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_S1.TabIndex = 2
        '
        'TextBox_Sime_S2
        '
        Me.TextBox_Sime_S2.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_S2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Seikyu_2", True))
        Me.TextBox_Sime_S2.Enabled = False
        Me.TextBox_Sime_S2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_S2.Location = New System.Drawing.Point(101, 48)
        Me.TextBox_Sime_S2.Name = "TextBox_Sime_S2"
        Me.TextBox_Sime_S2.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_S2.TabIndex = 5
        '
        'TextBox_Sime_G1
        '
        Me.TextBox_Sime_G1.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_G1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Gyoumu_1", True))
        Me.TextBox_Sime_G1.Enabled = False
        Me.TextBox_Sime_G1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_G1.Location = New System.Drawing.Point(42, 28)
        Me.TextBox_Sime_G1.Name = "TextBox_Sime_G1"
        Me.TextBox_Sime_G1.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_G1.TabIndex = 1
        '
        'TextBox_Sime_G
        '
        Me.TextBox_Sime_G.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_G.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Gyoumu_2", True))
        Me.TextBox_Sime_G.Enabled = False
        Me.TextBox_Sime_G.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_G.Location = New System.Drawing.Point(42, 48)
        Me.TextBox_Sime_G.Name = "TextBox_Sime_G"
        Me.TextBox_Sime_G.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_G.TabIndex = 4
        '
        'TextBox_Sime_N1
        '
        Me.TextBox_Sime_N1.BackColor = System.Drawing.Color.White
        Me.TextBox_Sime_N1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "SHIME_Nyukin_1", True))
        Me.TextBox_Sime_N1.Enabled = False
        Me.TextBox_Sime_N1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Sime_N1.Location = New System.Drawing.Point(160, 28)
        Me.TextBox_Sime_N1.Name = "TextBox_Sime_N1"
        Me.TextBox_Sime_N1.Size = New System.Drawing.Size(53, 19)
        Me.TextBox_Sime_N1.TabIndex = 3
        '
        'ComboBox_Kaisya
        '
        Me.ComboBox_Kaisya.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Kaisya.FormattingEnabled = True
        Me.ComboBox_Kaisya.Location = New System.Drawing.Point(72, 15)
        Me.ComboBox_Kaisya.Name = "ComboBox_Kaisya"
        Me.ComboBox_Kaisya.Size = New System.Drawing.Size(188, 20)
        Me.ComboBox_Kaisya.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(279, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 227
        Me.Label6.Text = "現場名"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(29, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 12)
        Me.Label35.TabIndex = 195
        Me.Label35.Text = "会社名"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Genba
        '
        Me.ComboBox_Genba.FormattingEnabled = True
        Me.ComboBox_Genba.Location = New System.Drawing.Point(322, 15)
        Me.ComboBox_Genba.Name = "ComboBox_Genba"
        Me.ComboBox_Genba.Size = New System.Drawing.Size(188, 20)
        Me.ComboBox_Genba.TabIndex = 2
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(10, 201)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(417, 12)
        Me.Label69.TabIndex = 222
        Me.Label69.Text = "※現場一覧で未〆現場から作成します、再出力の場合はチェックを外して下さい"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.現場データ)
        Me.TabControl1.Controls.Add(Me.請求明細)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 213)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(751, 377)
        Me.TabControl1.TabIndex = 5
        '
        '現場データ
        '
        Me.現場データ.Controls.Add(Me.DataGridView_NITEI_VIEW)
        Me.現場データ.Location = New System.Drawing.Point(4, 21)
        Me.現場データ.Name = "現場データ"
        Me.現場データ.Size = New System.Drawing.Size(743, 352)
        Me.現場データ.TabIndex = 0
        Me.現場データ.Text = "現場データ"
        Me.現場データ.UseVisualStyleBackColor = True
        '
        'DataGridView_NITEI_VIEW
        '
        Me.DataGridView_NITEI_VIEW.AllowUserToAddRows = False
        Me.DataGridView_NITEI_VIEW.AllowUserToDeleteRows = False
        Me.DataGridView_NITEI_VIEW.AutoGenerateColumns = False
        Me.DataGridView_NITEI_VIEW.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_NITEI_VIEW.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_NITEI_VIEW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_NITEI_VIEW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NV_SET_DAY, Me.NV_DAY_CLASS, Me.NV_TIME_START, Me.NV_TIME_END, Me.NV_TORIHIKI_NAME, Me.NV_GENBA_NAME, Me.ENDSTATEDataGridViewTextBoxColumn, Me.HISTORYFLGDataGridViewTextBoxColumn2, Me.DIVISIONFLGDataGridViewTextBoxColumn2, Me.NYOTEICARCntDataGridViewTextBoxColumn, Me.NYOTEININZUCntDataGridViewTextBoxColumn, Me.NGENBAJYUSYODataGridViewTextBoxColumn, Me.NSYUGOUJYUSYODataGridViewTextBoxColumn, Me.NGENBABIKOUDataGridViewTextBoxColumn, Me.NV_GENBA_END_FLG, Me.NV_TORIHIKI_END_FLG, Me.SYAINENDFLGDataGridViewCheckBoxColumn, Me.NGTANTOUNAME1DataGridViewTextBoxColumn, Me.NGTANTOUNAME2DataGridViewTextBoxColumn, Me.NGTANTOUNAME3DataGridViewTextBoxColumn, Me.SEIKYUKOMENTODataGridViewTextBoxColumn, Me.SEIKYUKINGAKUDataGridViewTextBoxColumn, Me.NV_TORIHIKI_SEIKYU_FLG, Me.SIHARAIKINGAKUDataGridViewTextBoxColumn, Me.ENTRYDAYDataGridViewTextBoxColumn1, Me.CHANGEDAYDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn1, Me.NI_NITEI_CODE, Me.NI_TORIHIKI_NAME, Me.NI_GENBA_CODE})
        Me.DataGridView_NITEI_VIEW.DataSource = Me.BindingSource_NITEI_MST
        Me.DataGridView_NITEI_VIEW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_NITEI_VIEW.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_NITEI_VIEW.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView_NITEI_VIEW.MultiSelect = False
        Me.DataGridView_NITEI_VIEW.Name = "DataGridView_NITEI_VIEW"
        Me.DataGridView_NITEI_VIEW.RowHeadersWidth = 15
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_NITEI_VIEW.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_NITEI_VIEW.RowTemplate.Height = 21
        Me.DataGridView_NITEI_VIEW.Size = New System.Drawing.Size(743, 352)
        Me.DataGridView_NITEI_VIEW.TabIndex = 1
        '
        'NV_SET_DAY
        '
        Me.NV_SET_DAY.DataPropertyName = "N_SET_DAY"
        Me.NV_SET_DAY.HeaderText = "日付"
        Me.NV_SET_DAY.Name = "NV_SET_DAY"
        Me.NV_SET_DAY.Width = 54
        '
        'NV_DAY_CLASS
        '
        Me.NV_DAY_CLASS.DataPropertyName = "N_DAY_CLASS"
        Me.NV_DAY_CLASS.HeaderText = "日区分"
        Me.NV_DAY_CLASS.Name = "NV_DAY_CLASS"
        Me.NV_DAY_CLASS.Width = 66
        '
        'NV_TIME_START
        '
        Me.NV_TIME_START.DataPropertyName = "N_TIME_START"
        Me.NV_TIME_START.HeaderText = "開始"
        Me.NV_TIME_START.Name = "NV_TIME_START"
        Me.NV_TIME_START.Width = 54
        '
        'NV_TIME_END
        '
        Me.NV_TIME_END.DataPropertyName = "N_TIME_END"
        Me.NV_TIME_END.HeaderText = "終了"
        Me.NV_TIME_END.Name = "NV_TIME_END"
        Me.NV_TIME_END.Width = 54
        '
        'NV_TORIHIKI_NAME
        '
        Me.NV_TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.NV_TORIHIKI_NAME.HeaderText = "会社名"
        Me.NV_TORIHIKI_NAME.Name = "NV_TORIHIKI_NAME"
        Me.NV_TORIHIKI_NAME.Width = 66
        '
        'NV_GENBA_NAME
        '
        Me.NV_GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.NV_GENBA_NAME.HeaderText = "現場名"
        Me.NV_GENBA_NAME.Name = "NV_GENBA_NAME"
        Me.NV_GENBA_NAME.Width = 66
        '
        'ENDSTATEDataGridViewTextBoxColumn
        '
        Me.ENDSTATEDataGridViewTextBoxColumn.DataPropertyName = "END_STATE"
        Me.ENDSTATEDataGridViewTextBoxColumn.HeaderText = "終了状況"
        Me.ENDSTATEDataGridViewTextBoxColumn.Name = "ENDSTATEDataGridViewTextBoxColumn"
        Me.ENDSTATEDataGridViewTextBoxColumn.Width = 78
        '
        'HISTORYFLGDataGridViewTextBoxColumn2
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn2.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.Name = "HISTORYFLGDataGridViewTextBoxColumn2"
        Me.HISTORYFLGDataGridViewTextBoxColumn2.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn2.Width = 103
        '
        'DIVISIONFLGDataGridViewTextBoxColumn2
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.Name = "DIVISIONFLGDataGridViewTextBoxColumn2"
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn2.Width = 103
        '
        'NYOTEICARCntDataGridViewTextBoxColumn
        '
        Me.NYOTEICARCntDataGridViewTextBoxColumn.DataPropertyName = "N_YOTEI_CAR_Cnt"
        Me.NYOTEICARCntDataGridViewTextBoxColumn.HeaderText = "車数"
        Me.NYOTEICARCntDataGridViewTextBoxColumn.Name = "NYOTEICARCntDataGridViewTextBoxColumn"
        Me.NYOTEICARCntDataGridViewTextBoxColumn.Width = 54
        '
        'NYOTEININZUCntDataGridViewTextBoxColumn
        '
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.DataPropertyName = "N_YOTEI_NINZU_Cnt"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.HeaderText = "人数"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.Name = "NYOTEININZUCntDataGridViewTextBoxColumn"
        Me.NYOTEININZUCntDataGridViewTextBoxColumn.Width = 54
        '
        'NGENBAJYUSYODataGridViewTextBoxColumn
        '
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.DataPropertyName = "N_GENBA_JYUSYO"
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.HeaderText = "N_GENBA_JYUSYO"
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.Name = "NGENBAJYUSYODataGridViewTextBoxColumn"
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.Visible = False
        Me.NGENBAJYUSYODataGridViewTextBoxColumn.Width = 129
        '
        'NSYUGOUJYUSYODataGridViewTextBoxColumn
        '
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.DataPropertyName = "N_SYUGOU_JYUSYO"
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.HeaderText = "N_SYUGOU_JYUSYO"
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.Name = "NSYUGOUJYUSYODataGridViewTextBoxColumn"
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.Visible = False
        Me.NSYUGOUJYUSYODataGridViewTextBoxColumn.Width = 136
        '
        'NGENBABIKOUDataGridViewTextBoxColumn
        '
        Me.NGENBABIKOUDataGridViewTextBoxColumn.DataPropertyName = "N_GENBA_BIKOU"
        Me.NGENBABIKOUDataGridViewTextBoxColumn.HeaderText = "N_GENBA_BIKOU"
        Me.NGENBABIKOUDataGridViewTextBoxColumn.Name = "NGENBABIKOUDataGridViewTextBoxColumn"
        Me.NGENBABIKOUDataGridViewTextBoxColumn.Visible = False
        Me.NGENBABIKOUDataGridViewTextBoxColumn.Width = 119
        '
        'NV_GENBA_END_FLG
        '
        Me.NV_GENBA_END_FLG.DataPropertyName = "GENBA_END_FLG"
        Me.NV_GENBA_END_FLG.HeaderText = "GENBA_END_FLG"
        Me.NV_GENBA_END_FLG.Name = "NV_GENBA_END_FLG"
        Me.NV_GENBA_END_FLG.Width = 102
        '
        'NV_TORIHIKI_END_FLG
        '
        Me.NV_TORIHIKI_END_FLG.DataPropertyName = "TORIHIKI_END_FLG"
        Me.NV_TORIHIKI_END_FLG.HeaderText = "TORIHIKI_END_FLG"
        Me.NV_TORIHIKI_END_FLG.Name = "NV_TORIHIKI_END_FLG"
        Me.NV_TORIHIKI_END_FLG.Width = 110
        '
        'SYAINENDFLGDataGridViewCheckBoxColumn
        '
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.DataPropertyName = "SYAIN_END_FLG"
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.HeaderText = "SYAIN_END_FLG"
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.Name = "SYAINENDFLGDataGridViewCheckBoxColumn"
        Me.SYAINENDFLGDataGridViewCheckBoxColumn.Width = 96
        '
        'NGTANTOUNAME1DataGridViewTextBoxColumn
        '
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.DataPropertyName = "NG_TANTOU_NAME1"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.HeaderText = "NG_TANTOU_NAME1"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.Name = "NGTANTOUNAME1DataGridViewTextBoxColumn"
        Me.NGTANTOUNAME1DataGridViewTextBoxColumn.Width = 138
        '
        'NGTANTOUNAME2DataGridViewTextBoxColumn
        '
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.DataPropertyName = "NG_TANTOU_NAME2"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.HeaderText = "NG_TANTOU_NAME2"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.Name = "NGTANTOUNAME2DataGridViewTextBoxColumn"
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.Visible = False
        Me.NGTANTOUNAME2DataGridViewTextBoxColumn.Width = 138
        '
        'NGTANTOUNAME3DataGridViewTextBoxColumn
        '
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.DataPropertyName = "NG_TANTOU_NAME3"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.HeaderText = "NG_TANTOU_NAME3"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.Name = "NGTANTOUNAME3DataGridViewTextBoxColumn"
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.Visible = False
        Me.NGTANTOUNAME3DataGridViewTextBoxColumn.Width = 138
        '
        'SEIKYUKOMENTODataGridViewTextBoxColumn
        '
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.DataPropertyName = "SEIKYU_KOMENTO"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.HeaderText = "SEIKYU_KOMENTO"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Name = "SEIKYUKOMENTODataGridViewTextBoxColumn"
        Me.SEIKYUKOMENTODataGridViewTextBoxColumn.Width = 127
        '
        'SEIKYUKINGAKUDataGridViewTextBoxColumn
        '
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.DataPropertyName = "SEIKYU_KINGAKU"
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.HeaderText = "SEIKYU_KINGAKU"
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.Name = "SEIKYUKINGAKUDataGridViewTextBoxColumn"
        Me.SEIKYUKINGAKUDataGridViewTextBoxColumn.Width = 122
        '
        'NV_TORIHIKI_SEIKYU_FLG
        '
        Me.NV_TORIHIKI_SEIKYU_FLG.DataPropertyName = "TORIHIKI_SEIKYU_FLG"
        Me.NV_TORIHIKI_SEIKYU_FLG.HeaderText = "TORIHIKI_SEIKYU_FLG"
        Me.NV_TORIHIKI_SEIKYU_FLG.Name = "NV_TORIHIKI_SEIKYU_FLG"
        Me.NV_TORIHIKI_SEIKYU_FLG.Width = 126
        '
        'SIHARAIKINGAKUDataGridViewTextBoxColumn
        '
        Me.SIHARAIKINGAKUDataGridViewTextBoxColumn.DataPropertyName = "SIHARAI_KINGAKU"
        Me.SIHARAIKINGAKUDataGridViewTextBoxColumn.HeaderText = "SIHARAI_KINGAKU"
        Me.SIHARAIKINGAKUDataGridViewTextBoxColumn.Name = "SIHARAIKINGAKUDataGridViewTextBoxColumn"
        Me.SIHARAIKINGAKUDataGridViewTextBoxColumn.Width = 128
        '
        'ENTRYDAYDataGridViewTextBoxColumn1
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn1.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.HeaderText = "登録日"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Name = "ENTRYDAYDataGridViewTextBoxColumn1"
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn1.Width = 66
        '
        'CHANGEDAYDataGridViewTextBoxColumn
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn.HeaderText = "変更日"
        Me.CHANGEDAYDataGridViewTextBoxColumn.Name = "CHANGEDAYDataGridViewTextBoxColumn"
        Me.CHANGEDAYDataGridViewTextBoxColumn.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn.Width = 66
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Width = 41
        '
        'NI_NITEI_CODE
        '
        Me.NI_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.NI_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.NI_NITEI_CODE.Name = "NI_NITEI_CODE"
        Me.NI_NITEI_CODE.Width = 93
        '
        'NI_TORIHIKI_NAME
        '
        Me.NI_TORIHIKI_NAME.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NI_TORIHIKI_NAME.HeaderText = "N_TORIHIKI_CODE"
        Me.NI_TORIHIKI_NAME.Name = "NI_TORIHIKI_NAME"
        Me.NI_TORIHIKI_NAME.Width = 124
        '
        'NI_GENBA_CODE
        '
        Me.NI_GENBA_CODE.DataPropertyName = "N_GENBA_CODE"
        Me.NI_GENBA_CODE.HeaderText = "N_GENBA_CODE"
        Me.NI_GENBA_CODE.Name = "NI_GENBA_CODE"
        Me.NI_GENBA_CODE.Width = 116
        '
        'BindingSource_NITEI_MST
        '
        Me.BindingSource_NITEI_MST.DataMember = "NITEI_MST"
        Me.BindingSource_NITEI_MST.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_NITEI_MST.Sort = "N_SET_DAY ASC,N_TIME_START ASC,TORIHIKI_NAME ASC"
        '
        '請求明細
        '
        Me.請求明細.Controls.Add(Me.Panel1)
        Me.請求明細.Location = New System.Drawing.Point(4, 21)
        Me.請求明細.Name = "請求明細"
        Me.請求明細.Size = New System.Drawing.Size(743, 352)
        Me.請求明細.TabIndex = 6
        Me.請求明細.Text = "請求明細"
        Me.請求明細.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.DataGridView_Seikyu)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel_SEIKYU_HEAD)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(743, 352)
        Me.Panel1.TabIndex = 0
        '
        'DataGridView_Seikyu
        '
        Me.DataGridView_Seikyu.AllowUserToAddRows = False
        Me.DataGridView_Seikyu.AllowUserToDeleteRows = False
        Me.DataGridView_Seikyu.AutoGenerateColumns = False
        Me.DataGridView_Seikyu.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Seikyu.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_Seikyu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Seikyu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SE_GENBA_NAME, Me.SE_SET_DAY, Me.SE_DAY_CLASS, Me.SE_TIME_START, Me.SE_TIME_END, Me.SE_BUNRUI, Me.SE_HIN_NAME, Me.SE_SAGYO, Me.SE_SAGYO2, Me.SE_TANKA, Me.SE_KOSU, Me.SE_GOUKEI, Me.SE_TORIHIKI_NAME, Me.SE_ENTRY_DAY, Me.SE_ID, Me.SE_MAIN_KEY, Me.SE_RENBAN, Me.SE_NITEI_CODE, Me.SE_TORIHIKI_CODE, Me.SE_GENBA_CODE, Me.SE_MOTO_CODE})
        Me.DataGridView_Seikyu.DataSource = Me.BindingSource_SEIKYU
        Me.DataGridView_Seikyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Seikyu.Location = New System.Drawing.Point(0, 46)
        Me.DataGridView_Seikyu.Name = "DataGridView_Seikyu"
        Me.DataGridView_Seikyu.ReadOnly = True
        Me.DataGridView_Seikyu.RowHeadersVisible = False
        Me.DataGridView_Seikyu.RowHeadersWidth = 15
        Me.DataGridView_Seikyu.RowTemplate.Height = 21
        Me.DataGridView_Seikyu.Size = New System.Drawing.Size(743, 276)
        Me.DataGridView_Seikyu.TabIndex = 2
        '
        'SE_GENBA_NAME
        '
        Me.SE_GENBA_NAME.DataPropertyName = "GENBA_NAME"
        Me.SE_GENBA_NAME.HeaderText = "現場"
        Me.SE_GENBA_NAME.Name = "SE_GENBA_NAME"
        Me.SE_GENBA_NAME.ReadOnly = True
        Me.SE_GENBA_NAME.Width = 54
        '
        'SE_SET_DAY
        '
        Me.SE_SET_DAY.DataPropertyName = "SET_DAY"
        Me.SE_SET_DAY.HeaderText = "日付"
        Me.SE_SET_DAY.Name = "SE_SET_DAY"
        Me.SE_SET_DAY.ReadOnly = True
        Me.SE_SET_DAY.Width = 54
        '
        'SE_DAY_CLASS
        '
        Me.SE_DAY_CLASS.DataPropertyName = "DAY_CLASS"
        Me.SE_DAY_CLASS.HeaderText = "日区分"
        Me.SE_DAY_CLASS.Name = "SE_DAY_CLASS"
        Me.SE_DAY_CLASS.ReadOnly = True
        Me.SE_DAY_CLASS.Width = 66
        '
        'SE_TIME_START
        '
        Me.SE_TIME_START.DataPropertyName = "TIME_START"
        Me.SE_TIME_START.HeaderText = "開始"
        Me.SE_TIME_START.Name = "SE_TIME_START"
        Me.SE_TIME_START.ReadOnly = True
        Me.SE_TIME_START.Width = 54
        '
        'SE_TIME_END
        '
        Me.SE_TIME_END.DataPropertyName = "TIME_END"
        Me.SE_TIME_END.HeaderText = "終了"
        Me.SE_TIME_END.Name = "SE_TIME_END"
        Me.SE_TIME_END.ReadOnly = True
        Me.SE_TIME_END.Width = 54
        '
        'SE_BUNRUI
        '
        Me.SE_BUNRUI.DataPropertyName = "BUNRUI"
        Me.SE_BUNRUI.HeaderText = "分類"
        Me.SE_BUNRUI.Name = "SE_BUNRUI"
        Me.SE_BUNRUI.ReadOnly = True
        Me.SE_BUNRUI.Width = 54
        '
        'SE_HIN_NAME
        '
        Me.SE_HIN_NAME.DataPropertyName = "HIN_NAME"
        Me.SE_HIN_NAME.HeaderText = "品名"
        Me.SE_HIN_NAME.Name = "SE_HIN_NAME"
        Me.SE_HIN_NAME.ReadOnly = True
        Me.SE_HIN_NAME.Width = 54
        '
        'SE_SAGYO
        '
        Me.SE_SAGYO.DataPropertyName = "SAGYO"
        Me.SE_SAGYO.HeaderText = "作業"
        Me.SE_SAGYO.Name = "SE_SAGYO"
        Me.SE_SAGYO.ReadOnly = True
        Me.SE_SAGYO.Width = 54
        '
        'SE_SAGYO2
        '
        Me.SE_SAGYO2.DataPropertyName = "SAGYO2"
        Me.SE_SAGYO2.HeaderText = "作業2"
        Me.SE_SAGYO2.Name = "SE_SAGYO2"
        Me.SE_SAGYO2.ReadOnly = True
        Me.SE_SAGYO2.Width = 60
        '
        'SE_TANKA
        '
        Me.SE_TANKA.DataPropertyName = "TANKA"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SE_TANKA.DefaultCellStyle = DataGridViewCellStyle2
        Me.SE_TANKA.HeaderText = "単価"
        Me.SE_TANKA.Name = "SE_TANKA"
        Me.SE_TANKA.ReadOnly = True
        Me.SE_TANKA.Width = 54
        '
        'SE_KOSU
        '
        Me.SE_KOSU.DataPropertyName = "KOSU"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SE_KOSU.DefaultCellStyle = DataGridViewCellStyle3
        Me.SE_KOSU.HeaderText = "個数"
        Me.SE_KOSU.Name = "SE_KOSU"
        Me.SE_KOSU.ReadOnly = True
        Me.SE_KOSU.Width = 54
        '
        'SE_GOUKEI
        '
        Me.SE_GOUKEI.DataPropertyName = "GOUKEI"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SE_GOUKEI.DefaultCellStyle = DataGridViewCellStyle4
        Me.SE_GOUKEI.HeaderText = "合計"
        Me.SE_GOUKEI.Name = "SE_GOUKEI"
        Me.SE_GOUKEI.ReadOnly = True
        Me.SE_GOUKEI.Width = 54
        '
        'SE_TORIHIKI_NAME
        '
        Me.SE_TORIHIKI_NAME.DataPropertyName = "TORIHIKI_NAME"
        Me.SE_TORIHIKI_NAME.HeaderText = "会社"
        Me.SE_TORIHIKI_NAME.Name = "SE_TORIHIKI_NAME"
        Me.SE_TORIHIKI_NAME.ReadOnly = True
        Me.SE_TORIHIKI_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SE_TORIHIKI_NAME.Visible = False
        Me.SE_TORIHIKI_NAME.Width = 35
        '
        'SE_ENTRY_DAY
        '
        Me.SE_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.SE_ENTRY_DAY.HeaderText = "ENTRY_DAY"
        Me.SE_ENTRY_DAY.Name = "SE_ENTRY_DAY"
        Me.SE_ENTRY_DAY.ReadOnly = True
        Me.SE_ENTRY_DAY.Visible = False
        Me.SE_ENTRY_DAY.Width = 94
        '
        'SE_ID
        '
        Me.SE_ID.DataPropertyName = "ID"
        Me.SE_ID.HeaderText = "ID"
        Me.SE_ID.Name = "SE_ID"
        Me.SE_ID.ReadOnly = True
        Me.SE_ID.Visible = False
        Me.SE_ID.Width = 41
        '
        'SE_MAIN_KEY
        '
        Me.SE_MAIN_KEY.DataPropertyName = "MAIN_KEY"
        Me.SE_MAIN_KEY.HeaderText = "MAIN_KEY"
        Me.SE_MAIN_KEY.Name = "SE_MAIN_KEY"
        Me.SE_MAIN_KEY.ReadOnly = True
        Me.SE_MAIN_KEY.Visible = False
        Me.SE_MAIN_KEY.Width = 83
        '
        'SE_RENBAN
        '
        Me.SE_RENBAN.DataPropertyName = "RENBAN"
        Me.SE_RENBAN.HeaderText = "RENBAN"
        Me.SE_RENBAN.Name = "SE_RENBAN"
        Me.SE_RENBAN.ReadOnly = True
        Me.SE_RENBAN.Width = 77
        '
        'SE_NITEI_CODE
        '
        Me.SE_NITEI_CODE.DataPropertyName = "NITEI_CODE"
        Me.SE_NITEI_CODE.HeaderText = "NITEI_CODE"
        Me.SE_NITEI_CODE.Name = "SE_NITEI_CODE"
        Me.SE_NITEI_CODE.ReadOnly = True
        Me.SE_NITEI_CODE.Width = 93
        '
        'SE_TORIHIKI_CODE
        '
        Me.SE_TORIHIKI_CODE.DataPropertyName = "TORIHIKI_CODE"
        Me.SE_TORIHIKI_CODE.HeaderText = "TORIHIKI_CODE"
        Me.SE_TORIHIKI_CODE.Name = "SE_TORIHIKI_CODE"
        Me.SE_TORIHIKI_CODE.ReadOnly = True
        Me.SE_TORIHIKI_CODE.Width = 112
        '
        'SE_GENBA_CODE
        '
        Me.SE_GENBA_CODE.DataPropertyName = "GENBA_CODE"
        Me.SE_GENBA_CODE.HeaderText = "GENBA_CODE"
        Me.SE_GENBA_CODE.Name = "SE_GENBA_CODE"
        Me.SE_GENBA_CODE.ReadOnly = True
        Me.SE_GENBA_CODE.Width = 104
        '
        'SE_MOTO_CODE
        '
        Me.SE_MOTO_CODE.DataPropertyName = "MOTO_CODE"
        Me.SE_MOTO_CODE.HeaderText = "MOTO_CODE"
        Me.SE_MOTO_CODE.Name = "SE_MOTO_CODE"
        Me.SE_MOTO_CODE.ReadOnly = True
        Me.SE_MOTO_CODE.Width = 97
        '
        'BindingSource_SEIKYU
        '
        Me.BindingSource_SEIKYU.DataMember = "N_SEIKYU"
        Me.BindingSource_SEIKYU.DataSource = Me.PriviVexDataSet1
        Me.BindingSource_SEIKYU.Sort = "MAIN_KEY ASC, RENBAN ASC"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.TextBox_Goukei)
        Me.Panel2.Controls.Add(Me.TextBox_Zei)
        Me.Panel2.Controls.Add(Me.TextBox_Kei)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 322)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(743, 30)
        Me.Panel2.TabIndex = 3
        '
        'TextBox_Goukei
        '
        Me.TextBox_Goukei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Goukei.Enabled = False
        Me.TextBox_Goukei.Location = New System.Drawing.Point(578, 4)
        Me.TextBox_Goukei.Name = "TextBox_Goukei"
        Me.TextBox_Goukei.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Goukei.TabIndex = 3
        Me.TextBox_Goukei.TabStop = False
        Me.TextBox_Goukei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Zei
        '
        Me.TextBox_Zei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Zei.Enabled = False
        Me.TextBox_Zei.Location = New System.Drawing.Point(219, 4)
        Me.TextBox_Zei.Name = "TextBox_Zei"
        Me.TextBox_Zei.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Zei.TabIndex = 2
        Me.TextBox_Zei.TabStop = False
        Me.TextBox_Zei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Kei
        '
        Me.TextBox_Kei.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Kei.Enabled = False
        Me.TextBox_Kei.Location = New System.Drawing.Point(49, 4)
        Me.TextBox_Kei.Name = "TextBox_Kei"
        Me.TextBox_Kei.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_Kei.TabIndex = 1
        Me.TextBox_Kei.TabStop = False
        Me.TextBox_Kei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(536, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 16)
        Me.Label5.TabIndex = 228
        Me.Label5.Text = "合計               "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(160, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 16)
        Me.Label4.TabIndex = 227
        Me.Label4.Text = "消費税               "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 16)
        Me.Label3.TabIndex = 226
        Me.Label3.Text = "小計               "
        '
        'Panel_SEIKYU_HEAD
        '
        Me.Panel_SEIKYU_HEAD.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_SEIKYU_HEAD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_SEIKYU_HEAD.Controls.Add(Me.Label2)
        Me.Panel_SEIKYU_HEAD.Controls.Add(Me.ComboBox_Print_Mode)
        Me.Panel_SEIKYU_HEAD.Controls.Add(Me.TextBox_Kaisy)
        Me.Panel_SEIKYU_HEAD.Controls.Add(Me.Button_Print)
        Me.Panel_SEIKYU_HEAD.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_SEIKYU_HEAD.Location = New System.Drawing.Point(0, 0)
        Me.Panel_SEIKYU_HEAD.Name = "Panel_SEIKYU_HEAD"
        Me.Panel_SEIKYU_HEAD.Size = New System.Drawing.Size(743, 46)
        Me.Panel_SEIKYU_HEAD.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(167, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 21)
        Me.Label2.TabIndex = 225
        Me.Label2.Text = "御中"
        '
        'ComboBox_Print_Mode
        '
        Me.ComboBox_Print_Mode.FormattingEnabled = True
        Me.ComboBox_Print_Mode.Items.AddRange(New Object() {"詳細", "丸め"})
        Me.ComboBox_Print_Mode.Location = New System.Drawing.Point(530, 18)
        Me.ComboBox_Print_Mode.Name = "ComboBox_Print_Mode"
        Me.ComboBox_Print_Mode.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox_Print_Mode.TabIndex = 2
        Me.ComboBox_Print_Mode.Text = "詳細"
        '
        'TextBox_Kaisy
        '
        Me.TextBox_Kaisy.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Kaisy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_SEIKYU, "TORIHIKI_NAME", True))
        Me.TextBox_Kaisy.Enabled = False
        Me.TextBox_Kaisy.Location = New System.Drawing.Point(2, 3)
        Me.TextBox_Kaisy.Multiline = True
        Me.TextBox_Kaisy.Name = "TextBox_Kaisy"
        Me.TextBox_Kaisy.Size = New System.Drawing.Size(159, 39)
        Me.TextBox_Kaisy.TabIndex = 1
        Me.TextBox_Kaisy.TabStop = False
        '
        'Button_Print
        '
        Me.Button_Print.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Print.Location = New System.Drawing.Point(612, 16)
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.Size = New System.Drawing.Size(83, 23)
        Me.Button_Print.TabIndex = 3
        Me.Button_Print.Text = "印刷画面"
        Me.Button_Print.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox_Genba_Name)
        Me.TabPage1.Controls.Add(Me.TextBox_Kaisya_F)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(743, 352)
        Me.TabPage1.TabIndex = 7
        Me.TabPage1.Text = "デバッグ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox_Genba_Name
        '
        Me.TextBox_Genba_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Genba_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_Genba, "GENBA_NAME", True))
        Me.TextBox_Genba_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Genba_Name.Location = New System.Drawing.Point(8, 53)
        Me.TextBox_Genba_Name.MaxLength = 50
        Me.TextBox_Genba_Name.Name = "TextBox_Genba_Name"
        Me.TextBox_Genba_Name.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_Genba_Name.TabIndex = 2
        '
        'TextBox_Kaisya_F
        '
        Me.TextBox_Kaisya_F.AcceptsReturn = True
        Me.TextBox_Kaisya_F.AcceptsTab = True
        Me.TextBox_Kaisya_F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Kaisya_F.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_TORI, "TORIHIKI_NAME", True))
        Me.TextBox_Kaisya_F.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_Kaisya_F.Location = New System.Drawing.Point(8, 14)
        Me.TextBox_Kaisya_F.MaxLength = 200
        Me.TextBox_Kaisya_F.Multiline = True
        Me.TextBox_Kaisya_F.Name = "TextBox_Kaisya_F"
        Me.TextBox_Kaisya_F.Size = New System.Drawing.Size(237, 33)
        Me.TextBox_Kaisya_F.TabIndex = 1
        Me.TextBox_Kaisya_F.Text = "見本商会" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本町営業所"
        '
        'StatusStrip_Nit
        '
        Me.StatusStrip_Nit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel_Status})
        Me.StatusStrip_Nit.Location = New System.Drawing.Point(0, 590)
        Me.StatusStrip_Nit.Name = "StatusStrip_Nit"
        Me.StatusStrip_Nit.Size = New System.Drawing.Size(751, 22)
        Me.StatusStrip_Nit.TabIndex = 113
        Me.StatusStrip_Nit.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabel_Status
        '
        Me.ToolStripStatusLabel_Status.Name = "ToolStripStatusLabel_Status"
        Me.ToolStripStatusLabel_Status.Size = New System.Drawing.Size(0, 17)
        '
        'ENTRYDAYDataGridViewTextBoxColumn
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn.Name = "ENTRYDAYDataGridViewTextBoxColumn"
        Me.ENTRYDAYDataGridViewTextBoxColumn.Width = 5
        '
        'SETDAYDataGridViewTextBoxColumn4
        '
        Me.SETDAYDataGridViewTextBoxColumn4.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn4.HeaderText = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn4.Name = "SETDAYDataGridViewTextBoxColumn4"
        Me.SETDAYDataGridViewTextBoxColumn4.Width = 5
        '
        'DAYCLASSDataGridViewTextBoxColumn2
        '
        Me.DAYCLASSDataGridViewTextBoxColumn2.DataPropertyName = "DAY_CLASS"
        Me.DAYCLASSDataGridViewTextBoxColumn2.HeaderText = "DAY_CLASS"
        Me.DAYCLASSDataGridViewTextBoxColumn2.Name = "DAYCLASSDataGridViewTextBoxColumn2"
        Me.DAYCLASSDataGridViewTextBoxColumn2.Width = 5
        '
        'TIMESTARTDataGridViewTextBoxColumn1
        '
        Me.TIMESTARTDataGridViewTextBoxColumn1.DataPropertyName = "TIME_START"
        Me.TIMESTARTDataGridViewTextBoxColumn1.HeaderText = "TIME_START"
        Me.TIMESTARTDataGridViewTextBoxColumn1.Name = "TIMESTARTDataGridViewTextBoxColumn1"
        Me.TIMESTARTDataGridViewTextBoxColumn1.Width = 5
        '
        'TIMEENDDataGridViewTextBoxColumn1
        '
        Me.TIMEENDDataGridViewTextBoxColumn1.DataPropertyName = "TIME_END"
        Me.TIMEENDDataGridViewTextBoxColumn1.HeaderText = "TIME_END"
        Me.TIMEENDDataGridViewTextBoxColumn1.Name = "TIMEENDDataGridViewTextBoxColumn1"
        Me.TIMEENDDataGridViewTextBoxColumn1.Width = 5
        '
        'HINNAMEDataGridViewTextBoxColumn1
        '
        Me.HINNAMEDataGridViewTextBoxColumn1.DataPropertyName = "HIN_NAME"
        Me.HINNAMEDataGridViewTextBoxColumn1.HeaderText = "HIN_NAME"
        Me.HINNAMEDataGridViewTextBoxColumn1.Name = "HINNAMEDataGridViewTextBoxColumn1"
        Me.HINNAMEDataGridViewTextBoxColumn1.Width = 5
        '
        'GOUKEIDataGridViewTextBoxColumn
        '
        Me.GOUKEIDataGridViewTextBoxColumn.DataPropertyName = "GOUKEI"
        Me.GOUKEIDataGridViewTextBoxColumn.HeaderText = "GOUKEI"
        Me.GOUKEIDataGridViewTextBoxColumn.Name = "GOUKEIDataGridViewTextBoxColumn"
        Me.GOUKEIDataGridViewTextBoxColumn.Width = 5
        '
        'TORIHIKINAMEDataGridViewTextBoxColumn
        '
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.DataPropertyName = "TORIHIKI_NAME"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.HeaderText = "TORIHIKI_NAME"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Name = "TORIHIKINAMEDataGridViewTextBoxColumn"
        Me.TORIHIKINAMEDataGridViewTextBoxColumn.Width = 5
        '
        'GENBANAMEDataGridViewTextBoxColumn
        '
        Me.GENBANAMEDataGridViewTextBoxColumn.DataPropertyName = "GENBA_NAME"
        Me.GENBANAMEDataGridViewTextBoxColumn.HeaderText = "GENBA_NAME"
        Me.GENBANAMEDataGridViewTextBoxColumn.Name = "GENBANAMEDataGridViewTextBoxColumn"
        Me.GENBANAMEDataGridViewTextBoxColumn.Width = 5
        '
        'BUNRUIDataGridViewTextBoxColumn
        '
        Me.BUNRUIDataGridViewTextBoxColumn.DataPropertyName = "BUNRUI"
        Me.BUNRUIDataGridViewTextBoxColumn.HeaderText = "BUNRUI"
        Me.BUNRUIDataGridViewTextBoxColumn.Name = "BUNRUIDataGridViewTextBoxColumn"
        Me.BUNRUIDataGridViewTextBoxColumn.Width = 5
        '
        'TableAdapter_N_SEIKYU
        '
        Me.TableAdapter_N_SEIKYU.ClearBeforeFill = True
        '
        'TableAdapter_NITEI_MST
        '
        Me.TableAdapter_NITEI_MST.ClearBeforeFill = True
        '
        'TableAdapter_T_KAISYA
        '
        Me.TableAdapter_T_KAISYA.ClearBeforeFill = True
        '
        'TableAdapter_T_GENBA
        '
        Me.TableAdapter_T_GENBA.ClearBeforeFill = True
        '
        'Form_Seikyu_Sel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 612)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip_Nit)
        Me.Name = "Form_Seikyu_Sel"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "-請求書発行処理-"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.BindingSource_Genba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.BindingSource_TORI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.現場データ.ResumeLayout(False)
        CType(Me.DataGridView_NITEI_VIEW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.請求明細.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView_Seikyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SEIKYU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel_SEIKYU_HEAD.ResumeLayout(False)
        Me.Panel_SEIKYU_HEAD.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.StatusStrip_Nit.ResumeLayout(False)
        Me.StatusStrip_Nit.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PriviVexDataSet1 As PRIVIVEX.PRIVIVEXDataSet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Data_W As System.Windows.Forms.Button
    Friend WithEvents ComboBox_Kaisya As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Genba As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents 現場データ As System.Windows.Forms.TabPage
    Friend WithEvents StatusStrip_Nit As System.Windows.Forms.StatusStrip
    Friend WithEvents BindingSource_NITEI_MST As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView_NITEI_VIEW As System.Windows.Forms.DataGridView
    Friend WithEvents 請求明細 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents BindingSource_SEIKYU As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_N_SEIKYU As PRIVIVEX.PRIVIVEXDataSetTableAdapters.N_SEIKYUTableAdapter
    Friend WithEvents Panel_SEIKYU_HEAD As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Kaisy As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Goukei As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Zei As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Kei As System.Windows.Forms.TextBox
    Friend WithEvents ENTRYDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SETDAYDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAYCLASSDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIMESTARTDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIMEENDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HINNAMEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GOUKEIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TORIHIKINAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GENBANAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BUNRUIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox_Print_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Print As System.Windows.Forms.Button
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel_Status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TableAdapter_NITEI_MST As PRIVIVEX.PRIVIVEXDataSetTableAdapters.NITEI_MSTTableAdapter
    Friend WithEvents DataGridView_Seikyu As System.Windows.Forms.DataGridView
    Friend WithEvents NV_SET_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NV_DAY_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NV_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NV_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NV_TORIHIKI_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NV_GENBA_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENDSTATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HISTORYFLGDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIVISIONFLGDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NYOTEICARCntDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NYOTEININZUCntDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NGENBAJYUSYODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NSYUGOUJYUSYODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NGENBABIKOUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NV_GENBA_END_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NV_TORIHIKI_END_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SYAINENDFLGDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NGTANTOUNAME1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NGTANTOUNAME2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NGTANTOUNAME3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEIKYUKOMENTODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEIKYUKINGAKUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NV_TORIHIKI_SEIKYU_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SIHARAIKINGAKUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENTRYDAYDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHANGEDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NI_NITEI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NI_TORIHIKI_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NI_GENBA_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_GENBA_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_SET_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_DAY_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_TIME_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_TIME_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_BUNRUI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_HIN_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_SAGYO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_SAGYO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_TANKA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_KOSU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_GOUKEI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_TORIHIKI_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_ENTRY_DAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_MAIN_KEY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_RENBAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_NITEI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_TORIHIKI_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_GENBA_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SE_MOTO_CODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BindingSource_TORI As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_KAISYA As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_KAISYATableAdapter
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Sime_N3 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Sime_S3 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Sime_G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Sime_N2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Sime_S1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Sime_S2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Sime_G1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Sime_G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Sime_N1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_G_Sime_N3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_G_Sime_S3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_G_Sime_G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_G_Sime_N2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_G_Sime_S1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_G_Sime_S2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_G_Sime_G1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_G_Sime_G2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_G_Sime_N1 As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource_Genba As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter_T_GENBA As PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_Kaisya_F As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Genba_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_K_ED As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker_K_ST As System.Windows.Forms.DateTimePicker
End Class
