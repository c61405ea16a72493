Partial Public Class Form_NITEI
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox_Genba_Name
        '
        Me.TextBox_Genba_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "GENBA_NAME", True))
        Me.TextBox_Genba_Name.ReadOnly = True
        Me.TextBox_Genba_Name.Location = New System.Drawing.Point(57, 65)
        Me.TextBox_Genba_Name.Name = "TextBox_Genba_Name"
        Me.TextBox_Genba_Name.Size = New System.Drawing.Size(221, 19)
        Me.TextBox_Genba_Name.TabIndex = 6
        Me.TextBox_Genba_Name.TabStop = False
        '
        'TextBox_Bikou
        '
        Me.TextBox_Bikou.AcceptsReturn = True
        Me.TextBox_Bikou.AcceptsTab = True
        Me.TextBox_Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Bikou.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Bikou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_NITEI_MST, "N_GENBA_BIKOU", True))
        Me.TextBox_Bikou.Location = New System.Drawing.Point(511, 90)
        Me.TextBox_Bikou.MaxLength = 250
        Me.TextBox_Bikou.Multiline = True
        Me.TextBox_Bikou.Name = "TextBox_Bikou"
        Me.TextBox_Bikou.Size = New System.Drawing.Size(314, 153)
        Me.TextBox_Bikou.TabIndex = 15
        Me.TextBox_Bikou.TabStop = False
        Me.TextBox_Bikou.Text = "見本県見本市本町1-2-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見本通り角"
        '
        'SplitContainer_Sub
        '
        Me.SplitContainer_Sub.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Sub.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_Sub.Name = "SplitContainer_Sub"
        '
        'SplitContainer_Sub.Panel1
        '
        Me.SplitContainer_Sub.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer_Sub.Panel2
        '
        Me.SplitContainer_Sub.Panel2.Controls.Add(Me.DataGridView_NITEI_VIEW)
        Me.SplitContainer_Sub.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer_Sub.Size = New System.Drawing.Size(988, 280)
        Me.SplitContainer_Sub.SplitterDistance = 502
        Me.SplitContainer_Sub.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(502, 280)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.SplitContainer_Data1)
        Me.TabPage10.Controls.Add(Me.Panel1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(494, 255)
        Me.TabPage10.TabIndex = 6
        Me.TabPage10.Text = "日程詳細"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'SplitContainer_Data1
        '
        Me.SplitContainer_Data1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Data1.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer_Data1.Name = "SplitContainer_Data1"
        Me.SplitContainer_Data1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Data1.Panel1
        '
        Me.SplitContainer_Data1.Panel1.Controls.Add(Me.DataGridView_Car)
        Me.SplitContainer_Data1.Panel1.Controls.Add(Me.Panel3)
        Me.SplitContainer_Data1.Panel1MinSize = 0
        '
        'SplitContainer_Data1.Panel2
        '
        Me.SplitContainer_Data1.Panel2.Controls.Add(Me.SplitContainer_Data2)
        Me.SplitContainer_Data1.Panel2MinSize = 0
        Me.SplitContainer_Data1.Size = New System.Drawing.Size(494, 231)
        Me.SplitContainer_Data1.SplitterDistance = 37
        Me.SplitContainer_Data1.SplitterWidth = 2
        Me.SplitContainer_Data1.TabIndex = 2
        Me.SplitContainer_Data1.TabStop = False
        '
        'DataGridView_Car
        '
        Me.DataGridView_Car.AllowDrop = True
        Me.DataGridView_Car.AllowUserToAddRows = False
        Me.DataGridView_Car.AllowUserToDeleteRows = False
        Me.DataGridView_Car.AllowUserToOrderColumns = True
        Me.DataGridView_Car.AutoGenerateColumns = False
        Me.DataGridView_Car.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Car.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Car.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn6, Me.JISYACODEDataGridViewTextBoxColumn1, Me.YC_CAR_CODE, Me.HISTORYFLGDataGridViewTextBoxColumn1, Me.DIVISIONFLGDataGridViewTextBoxColumn1, Me.ENTRYDAYDataGridViewTextBoxColumn7, Me.CHANGEDAYDataGridViewTextBoxColumn6, Me.SETDAYDataGridViewTextBoxColumn3, Me.SYDAYCLASSDataGridViewTextBoxColumn2, Me.CARTYPEDataGridViewTextBoxColumn, Me.CARNAMEDataGridViewTextBoxColumn, Me.NC_SAGYO_NAME2, Me.CARNODataGridViewTextBoxColumn, Me.SYYOUBIDataGridViewTextBoxColumn2, Me.SYYOTEIFLG1DataGridViewCheckBoxColumn2, Me.SYDAYBIKOUDataGridViewTextBoxColumn2, Me.NITEICODEDataGridViewTextBoxColumn2, Me.NTORIHIKICODEDataGridViewTextBoxColumn3, Me.NGENBACODEDataGridViewTextBoxColumn3, Me.CMONEYKAIDataGridViewTextBoxColumn, Me.CMONEYURIDataGridViewTextBoxColumn, Me.CMONEYKAIZanDataGridViewTextBoxColumn, Me.CMONEYURIZanDataGridViewTextBoxColumn, Me.CMONEYKAICikokuDataGridViewTextBoxColumn, Me.CMONEYURICikokuDataGridViewTextBoxColumn, Me.CAR_SHIME_FLG, Me.CJITUKAIDataGridViewTextBoxColumn1, Me.CJITUURIDataGridViewTextBoxColumn1, Me.CJITUKAIZanDataGridViewTextBoxColumn, Me.CJITUURIZanDataGridViewTextBoxColumn, Me.CJITUKAICikokuDataGridViewTextBoxColumn, Me.CJITUURICikokuDataGridViewTextBoxColumn, Me.CJITUAddNAMEDataGridViewTextBoxColumn1, Me.CJITUKAIAddDataGridViewTextBoxColumn1, Me.CJITUURIAddDataGridViewTextBoxColumn1, Me.JITUTIMESTARTDataGridViewTextBoxColumn3, Me.JITUTIMEENDDataGridViewTextBoxColumn3, Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn1, Me.CHIKOKUTIMEDataGridViewTextBoxColumn2, Me.ZANGYOTIMEDataGridViewTextBoxColumn2, Me.NTIMESTARTDataGridViewTextBoxColumn4, Me.NTIMEENDDataGridViewTextBoxColumn4, Me.CAR_END_FLG, Me.NC_END_STATE, Me.YC_CAR_SHIME_FLG})
        Me.DataGridView_Car.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Car.DataSource = Me.BindingSource_NC_Yotei
        Me.DataGridView_Car.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Car.Location = New System.Drawing.Point(22, 0)
        Me.DataGridView_Car.MultiSelect = False
        Me.DataGridView_Car.Name = "DataGridView_Car"
        Me.DataGridView_Car.ReadOnly = True
        Me.DataGridView_Car.RowHeadersWidth = 15
        Me.DataGridView_Car.RowTemplate.Height = 21
        Me.DataGridView_Car.Size = New System.Drawing.Size(472, 37)
        Me.DataGridView_Car.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn6
        '
        Me.IDDataGridViewTextBoxColumn6.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn6.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn6.Name = "IDDataGridViewTextBoxColumn6"
        Me.IDDataGridViewTextBoxColumn6.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn6.Visible = False
        Me.IDDataGridViewTextBoxColumn6.Width = 22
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
        'YC_CAR_CODE
        '
        Me.YC_CAR_CODE.DataPropertyName = "CAR_CODE"
        Me.YC_CAR_CODE.HeaderText = "コード"
        Me.YC_CAR_CODE.Name = "YC_CAR_CODE"
        Me.YC_CAR_CODE.ReadOnly = True
        Me.YC_CAR_CODE.Width = 57
        '
        'HISTORYFLGDataGridViewTextBoxColumn1
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn1.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Name = "HISTORYFLGDataGridViewTextBoxColumn1"
        Me.HISTORYFLGDataGridViewTextBoxColumn1.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn1.Width = 103
        '
        'DIVISIONFLGDataGridViewTextBoxColumn1
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Name = "DIVISIONFLGDataGridViewTextBoxColumn1"
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn1.Width = 103
        '
        'ENTRYDAYDataGridViewTextBoxColumn7
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn7.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn7.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn7.Name = "ENTRYDAYDataGridViewTextBoxColumn7"
        Me.ENTRYDAYDataGridViewTextBoxColumn7.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn7.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn7.Width = 94
        '
        'CHANGEDAYDataGridViewTextBoxColumn6
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn6.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn6.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn6.Name = "CHANGEDAYDataGridViewTextBoxColumn6"
        Me.CHANGEDAYDataGridViewTextBoxColumn6.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn6.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn6.Width = 104
        '
        'SETDAYDataGridViewTextBoxColumn3
        '
        Me.SETDAYDataGridViewTextBoxColumn3.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn3.HeaderText = "日付"
        Me.SETDAYDataGridViewTextBoxColumn3.Name = "SETDAYDataGridViewTextBoxColumn3"
        Me.SETDAYDataGridViewTextBoxColumn3.ReadOnly = True
        Me.SETDAYDataGridViewTextBoxColumn3.Visible = False
        Me.SETDAYDataGridViewTextBoxColumn3.Width = 54
        '
        'SYDAYCLASSDataGridViewTextBoxColumn2
        '
        Me.SYDAYCLASSDataGridViewTextBoxColumn2.DataPropertyName = "SY_DAY_CLASS"
        Me.SYDAYCLASSDataGridViewTextBoxColumn2.HeaderText = "日区分"
        Me.SYDAYCLASSDataGridViewTextBoxColumn2.Name = "SYDAYCLASSDataGridViewTextBoxColumn2"
        Me.SYDAYCLASSDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SYDAYCLASSDataGridViewTextBoxColumn2.Visible = False
        Me.SYDAYCLASSDataGridViewTextBoxColumn2.Width = 66
        '
        'CARTYPEDataGridViewTextBoxColumn
        '
        Me.CARTYPEDataGridViewTextBoxColumn.DataPropertyName = "CAR_TYPE"
        Me.CARTYPEDataGridViewTextBoxColumn.HeaderText = "車種"
        Me.CARTYPEDataGridViewTextBoxColumn.Name = "CARTYPEDataGridViewTextBoxColumn"
        Me.CARTYPEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CARTYPEDataGridViewTextBoxColumn.Width = 54
        '
        'CARNAMEDataGridViewTextBoxColumn
        '
        Me.CARNAMEDataGridViewTextBoxColumn.DataPropertyName = "CAR_NAME"
        Me.CARNAMEDataGridViewTextBoxColumn.HeaderText = "作業"
        Me.CARNAMEDataGridViewTextBoxColumn.Name = "CARNAMEDataGridViewTextBoxColumn"
        Me.CARNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CARNAMEDataGridViewTextBoxColumn.Width = 54
        '
        'NC_SAGYO_NAME2
        '
        Me.NC_SAGYO_NAME2.DataPropertyName = "SAGYO_NAME2"
        Me.NC_SAGYO_NAME2.HeaderText = "作業2"
        Me.NC_SAGYO_NAME2.Name = "NC_SAGYO_NAME2"
        Me.NC_SAGYO_NAME2.ReadOnly = True
        Me.NC_SAGYO_NAME2.Width = 60
        '
        'CARNODataGridViewTextBoxColumn
        '
        Me.CARNODataGridViewTextBoxColumn.DataPropertyName = "CAR_NO"
        Me.CARNODataGridViewTextBoxColumn.HeaderText = "ナンバー"
        Me.CARNODataGridViewTextBoxColumn.Name = "CARNODataGridViewTextBoxColumn"
        Me.CARNODataGridViewTextBoxColumn.ReadOnly = True
        Me.CARNODataGridViewTextBoxColumn.Width = 69
        '
        'SYYOUBIDataGridViewTextBoxColumn2
        '
        Me.SYYOUBIDataGridViewTextBoxColumn2.DataPropertyName = "SY_YOUBI"
        Me.SYYOUBIDataGridViewTextBoxColumn2.HeaderText = "SY_YOUBI"
        Me.SYYOUBIDataGridViewTextBoxColumn2.Name = "SYYOUBIDataGridViewTextBoxColumn2"
        Me.SYYOUBIDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SYYOUBIDataGridViewTextBoxColumn2.Visible = False
        Me.SYYOUBIDataGridViewTextBoxColumn2.Width = 82
        '
        'SYYOTEIFLG1DataGridViewCheckBoxColumn2
        '
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn2.DataPropertyName = "SY_YOTEI_FLG1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn2.HeaderText = "SY_YOTEI_FLG1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn2.Name = "SYYOTEIFLG1DataGridViewCheckBoxColumn2"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn2.Visible = False
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn2.Width = 92
        '
        'SYDAYBIKOUDataGridViewTextBoxColumn2
        '
        Me.SYDAYBIKOUDataGridViewTextBoxColumn2.DataPropertyName = "SY_DAY_BIKOU"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn2.HeaderText = "SY_DAY_BIKOU"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn2.Name = "SYDAYBIKOUDataGridViewTextBoxColumn2"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SYDAYBIKOUDataGridViewTextBoxColumn2.Visible = False
        Me.SYDAYBIKOUDataGridViewTextBoxColumn2.Width = 109
        '
        'NITEICODEDataGridViewTextBoxColumn2
        '
        Me.NITEICODEDataGridViewTextBoxColumn2.DataPropertyName = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn2.HeaderText = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn2.Name = "NITEICODEDataGridViewTextBoxColumn2"
        Me.NITEICODEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NITEICODEDataGridViewTextBoxColumn2.Visible = False
        Me.NITEICODEDataGridViewTextBoxColumn2.Width = 93
        '
        'NTORIHIKICODEDataGridViewTextBoxColumn3
        '
        Me.NTORIHIKICODEDataGridViewTextBoxColumn3.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn3.HeaderText = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn3.Name = "NTORIHIKICODEDataGridViewTextBoxColumn3"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn3.ReadOnly = True
        Me.NTORIHIKICODEDataGridViewTextBoxColumn3.Visible = False
        Me.NTORIHIKICODEDataGridViewTextBoxColumn3.Width = 124
        '
        'NGENBACODEDataGridViewTextBoxColumn3
        '
        Me.NGENBACODEDataGridViewTextBoxColumn3.DataPropertyName = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn3.HeaderText = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn3.Name = "NGENBACODEDataGridViewTextBoxColumn3"
        Me.NGENBACODEDataGridViewTextBoxColumn3.ReadOnly = True
        Me.NGENBACODEDataGridViewTextBoxColumn3.Visible = False
        Me.NGENBACODEDataGridViewTextBoxColumn3.Width = 116
        '
        'CMONEYKAIDataGridViewTextBoxColumn
        '
        Me.CMONEYKAIDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_KAI"
        Me.CMONEYKAIDataGridViewTextBoxColumn.HeaderText = "C_MONEY_KAI"
        Me.CMONEYKAIDataGridViewTextBoxColumn.Name = "CMONEYKAIDataGridViewTextBoxColumn"
        Me.CMONEYKAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYKAIDataGridViewTextBoxColumn.Visible = False
        Me.CMONEYKAIDataGridViewTextBoxColumn.Width = 103
        '
        'CMONEYURIDataGridViewTextBoxColumn
        '
        Me.CMONEYURIDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_URI"
        Me.CMONEYURIDataGridViewTextBoxColumn.HeaderText = "C_MONEY_URI"
        Me.CMONEYURIDataGridViewTextBoxColumn.Name = "CMONEYURIDataGridViewTextBoxColumn"
        Me.CMONEYURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYURIDataGridViewTextBoxColumn.Visible = False
        Me.CMONEYURIDataGridViewTextBoxColumn.Width = 104
        '
        'CMONEYKAIZanDataGridViewTextBoxColumn
        '
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_KAI_Zan"
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.HeaderText = "C_MONEY_KAI_Zan"
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.Name = "CMONEYKAIZanDataGridViewTextBoxColumn"
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.Visible = False
        Me.CMONEYKAIZanDataGridViewTextBoxColumn.Width = 126
        '
        'CMONEYURIZanDataGridViewTextBoxColumn
        '
        Me.CMONEYURIZanDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_URI_Zan"
        Me.CMONEYURIZanDataGridViewTextBoxColumn.HeaderText = "C_MONEY_URI_Zan"
        Me.CMONEYURIZanDataGridViewTextBoxColumn.Name = "CMONEYURIZanDataGridViewTextBoxColumn"
        Me.CMONEYURIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYURIZanDataGridViewTextBoxColumn.Visible = False
        Me.CMONEYURIZanDataGridViewTextBoxColumn.Width = 127
        '
        'CMONEYKAICikokuDataGridViewTextBoxColumn
        '
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_KAI_Cikoku"
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.HeaderText = "C_MONEY_KAI_Cikoku"
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.Name = "CMONEYKAICikokuDataGridViewTextBoxColumn"
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.Visible = False
        Me.CMONEYKAICikokuDataGridViewTextBoxColumn.Width = 142
        '
        'CMONEYURICikokuDataGridViewTextBoxColumn
        '
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.DataPropertyName = "C_MONEY_URI_Cikoku"
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.HeaderText = "C_MONEY_URI_Cikoku"
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.Name = "CMONEYURICikokuDataGridViewTextBoxColumn"
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.Visible = False
        Me.CMONEYURICikokuDataGridViewTextBoxColumn.Width = 143
        '
        'CAR_SHIME_FLG
        '
        Me.CAR_SHIME_FLG.DataPropertyName = "CAR_SHIME_FLG"
        Me.CAR_SHIME_FLG.HeaderText = "CAR_SHIME_FLG"
        Me.CAR_SHIME_FLG.Name = "CAR_SHIME_FLG"
        Me.CAR_SHIME_FLG.ReadOnly = True
        Me.CAR_SHIME_FLG.Visible = False
        Me.CAR_SHIME_FLG.Width = 98
        '
        'CJITUKAIDataGridViewTextBoxColumn1
        '
        Me.CJITUKAIDataGridViewTextBoxColumn1.DataPropertyName = "C_JITU_KAI"
        Me.CJITUKAIDataGridViewTextBoxColumn1.HeaderText = "買"
        Me.CJITUKAIDataGridViewTextBoxColumn1.Name = "CJITUKAIDataGridViewTextBoxColumn1"
        Me.CJITUKAIDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CJITUKAIDataGridViewTextBoxColumn1.Width = 42
        '
        'CJITUURIDataGridViewTextBoxColumn1
        '
        Me.CJITUURIDataGridViewTextBoxColumn1.DataPropertyName = "C_JITU_URI"
        Me.CJITUURIDataGridViewTextBoxColumn1.HeaderText = "売"
        Me.CJITUURIDataGridViewTextBoxColumn1.Name = "CJITUURIDataGridViewTextBoxColumn1"
        Me.CJITUURIDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CJITUURIDataGridViewTextBoxColumn1.Width = 42
        '
        'CJITUKAIZanDataGridViewTextBoxColumn
        '
        Me.CJITUKAIZanDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_KAI_Zan"
        Me.CJITUKAIZanDataGridViewTextBoxColumn.HeaderText = "C_JITU_KAI_Zan"
        Me.CJITUKAIZanDataGridViewTextBoxColumn.Name = "CJITUKAIZanDataGridViewTextBoxColumn"
        Me.CJITUKAIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUKAIZanDataGridViewTextBoxColumn.Visible = False
        Me.CJITUKAIZanDataGridViewTextBoxColumn.Width = 112
        '
        'CJITUURIZanDataGridViewTextBoxColumn
        '
        Me.CJITUURIZanDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_URI_Zan"
        Me.CJITUURIZanDataGridViewTextBoxColumn.HeaderText = "C_JITU_URI_Zan"
        Me.CJITUURIZanDataGridViewTextBoxColumn.Name = "CJITUURIZanDataGridViewTextBoxColumn"
        Me.CJITUURIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUURIZanDataGridViewTextBoxColumn.Visible = False
        Me.CJITUURIZanDataGridViewTextBoxColumn.Width = 113
        '
        'CJITUKAICikokuDataGridViewTextBoxColumn
        '
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_KAI_Cikoku"
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.HeaderText = "C_JITU_KAI_Cikoku"
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.Name = "CJITUKAICikokuDataGridViewTextBoxColumn"
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.Visible = False
        Me.CJITUKAICikokuDataGridViewTextBoxColumn.Width = 128
        '
        'CJITUURICikokuDataGridViewTextBoxColumn
        '
        Me.CJITUURICikokuDataGridViewTextBoxColumn.DataPropertyName = "C_JITU_URI_Cikoku"
        Me.CJITUURICikokuDataGridViewTextBoxColumn.HeaderText = "C_JITU_URI_Cikoku"
        Me.CJITUURICikokuDataGridViewTextBoxColumn.Name = "CJITUURICikokuDataGridViewTextBoxColumn"
        Me.CJITUURICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.CJITUURICikokuDataGridViewTextBoxColumn.Visible = False
        Me.CJITUURICikokuDataGridViewTextBoxColumn.Width = 129
        '
        'CJITUAddNAMEDataGridViewTextBoxColumn1
        '
        Me.CJITUAddNAMEDataGridViewTextBoxColumn1.DataPropertyName = "C_JITU__Add_NAME"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn1.HeaderText = "C_JITU__Add_NAME"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn1.Name = "CJITUAddNAMEDataGridViewTextBoxColumn1"
        Me.CJITUAddNAMEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CJITUAddNAMEDataGridViewTextBoxColumn1.Visible = False
        Me.CJITUAddNAMEDataGridViewTextBoxColumn1.Width = 131
        '
        'CJITUKAIAddDataGridViewTextBoxColumn1
        '
        Me.CJITUKAIAddDataGridViewTextBoxColumn1.DataPropertyName = "C_JITU_KAI_Add"
        Me.CJITUKAIAddDataGridViewTextBoxColumn1.HeaderText = "C_JITU_KAI_Add"
        Me.CJITUKAIAddDataGridViewTextBoxColumn1.Name = "CJITUKAIAddDataGridViewTextBoxColumn1"
        Me.CJITUKAIAddDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CJITUKAIAddDataGridViewTextBoxColumn1.Visible = False
        Me.CJITUKAIAddDataGridViewTextBoxColumn1.Width = 113
        '
        'CJITUURIAddDataGridViewTextBoxColumn1
        '
        Me.CJITUURIAddDataGridViewTextBoxColumn1.DataPropertyName = "C_JITU_URI_Add"
        Me.CJITUURIAddDataGridViewTextBoxColumn1.HeaderText = "C_JITU_URI_Add"
        Me.CJITUURIAddDataGridViewTextBoxColumn1.Name = "CJITUURIAddDataGridViewTextBoxColumn1"
        Me.CJITUURIAddDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CJITUURIAddDataGridViewTextBoxColumn1.Visible = False
        Me.CJITUURIAddDataGridViewTextBoxColumn1.Width = 114
        '
        'JITUTIMESTARTDataGridViewTextBoxColumn3
        '
        Me.JITUTIMESTARTDataGridViewTextBoxColumn3.DataPropertyName = "JITU_TIME_START"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn3.HeaderText = "開始"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn3.Name = "JITUTIMESTARTDataGridViewTextBoxColumn3"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn3.ReadOnly = True
        Me.JITUTIMESTARTDataGridViewTextBoxColumn3.Width = 54
        '
        'JITUTIMEENDDataGridViewTextBoxColumn3
        '
        Me.JITUTIMEENDDataGridViewTextBoxColumn3.DataPropertyName = "JITU_TIME_END"
        Me.JITUTIMEENDDataGridViewTextBoxColumn3.HeaderText = "終了"
        Me.JITUTIMEENDDataGridViewTextBoxColumn3.Name = "JITUTIMEENDDataGridViewTextBoxColumn3"
        Me.JITUTIMEENDDataGridViewTextBoxColumn3.ReadOnly = True
        Me.JITUTIMEENDDataGridViewTextBoxColumn3.Width = 54
        '
        'JITUTIMEKYUKEIDataGridViewTextBoxColumn1
        '
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn1.DataPropertyName = "JITU_TIME_KYUKEI"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn1.HeaderText = "JITU_TIME_KYUKEI"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn1.Name = "JITUTIMEKYUKEIDataGridViewTextBoxColumn1"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn1.Visible = False
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn1.Width = 128
        '
        'CHIKOKUTIMEDataGridViewTextBoxColumn2
        '
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn2.DataPropertyName = "CHIKOKU_TIME"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn2.HeaderText = "CHIKOKU_TIME"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn2.Name = "CHIKOKUTIMEDataGridViewTextBoxColumn2"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn2.Visible = False
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn2.Width = 109
        '
        'ZANGYOTIMEDataGridViewTextBoxColumn2
        '
        Me.ZANGYOTIMEDataGridViewTextBoxColumn2.DataPropertyName = "ZANGYO_TIME"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn2.HeaderText = "ZANGYO_TIME"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn2.Name = "ZANGYOTIMEDataGridViewTextBoxColumn2"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.ZANGYOTIMEDataGridViewTextBoxColumn2.Visible = False
        Me.ZANGYOTIMEDataGridViewTextBoxColumn2.Width = 106
        '
        'NTIMESTARTDataGridViewTextBoxColumn4
        '
        Me.NTIMESTARTDataGridViewTextBoxColumn4.DataPropertyName = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn4.HeaderText = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn4.Name = "NTIMESTARTDataGridViewTextBoxColumn4"
        Me.NTIMESTARTDataGridViewTextBoxColumn4.ReadOnly = True
        Me.NTIMESTARTDataGridViewTextBoxColumn4.Visible = False
        Me.NTIMESTARTDataGridViewTextBoxColumn4.Width = 109
        '
        'NTIMEENDDataGridViewTextBoxColumn4
        '
        Me.NTIMEENDDataGridViewTextBoxColumn4.DataPropertyName = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn4.HeaderText = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn4.Name = "NTIMEENDDataGridViewTextBoxColumn4"
        Me.NTIMEENDDataGridViewTextBoxColumn4.ReadOnly = True
        Me.NTIMEENDDataGridViewTextBoxColumn4.Visible = False
        Me.NTIMEENDDataGridViewTextBoxColumn4.Width = 95
        '
        'CAR_END_FLG
        '
        Me.CAR_END_FLG.DataPropertyName = "CAR_END_FLG"
        Me.CAR_END_FLG.HeaderText = "現場終了"
        Me.CAR_END_FLG.Name = "CAR_END_FLG"
        Me.CAR_END_FLG.ReadOnly = True
        Me.CAR_END_FLG.Width = 59
        '
        'NC_END_STATE
        '
        Me.NC_END_STATE.DataPropertyName = "END_STATE"
        Me.NC_END_STATE.HeaderText = "終了状況"
        Me.NC_END_STATE.Name = "NC_END_STATE"
        Me.NC_END_STATE.ReadOnly = True
        Me.NC_END_STATE.Width = 78
        '
        'YC_CAR_SHIME_FLG
        '
        Me.YC_CAR_SHIME_FLG.DataPropertyName = "CAR_SHIME_FLG"
        Me.YC_CAR_SHIME_FLG.HeaderText = "請求〆"
        Me.YC_CAR_SHIME_FLG.Name = "YC_CAR_SHIME_FLG"
        Me.YC_CAR_SHIME_FLG.ReadOnly = True
        Me.YC_CAR_SHIME_FLG.Width = 47
        '
        'BindingSource_NC_Yotei
        '
        Me.BindingSource_NC_Yotei.DataMember = "J_CAR_YOTEI"
        Me.BindingSource_NC_Yotei.DataSource = Me.PriviVexDataSet1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(22, 37)
        Me.Panel3.TabIndex = 150
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(1, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 30)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "車両"
        '
        'SplitContainer_Data2
        '
        Me.SplitContainer_Data2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Data2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_Data2.Name = "SplitContainer_Data2"
        Me.SplitContainer_Data2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Data2.Panel1
        '
        Me.SplitContainer_Data2.Panel1.Controls.Add(Me.DataGridView_Syain)
        Me.SplitContainer_Data2.Panel1.Controls.Add(Me.Panel4)
        Me.SplitContainer_Data2.Panel1MinSize = 0
        '
        'SplitContainer_Data2.Panel2
        '
        Me.SplitContainer_Data2.Panel2.Controls.Add(Me.SplitContainer_Data3)
        Me.SplitContainer_Data2.Panel2MinSize = 0
        Me.SplitContainer_Data2.Size = New System.Drawing.Size(494, 192)
        Me.SplitContainer_Data2.SplitterDistance = 61
        Me.SplitContainer_Data2.SplitterWidth = 2
        Me.SplitContainer_Data2.TabIndex = 3
        Me.SplitContainer_Data2.TabStop = False
        '
        'DataGridView_Syain
        '
        Me.DataGridView_Syain.AllowDrop = True
        Me.DataGridView_Syain.AllowUserToAddRows = False
        Me.DataGridView_Syain.AllowUserToDeleteRows = False
        Me.DataGridView_Syain.AllowUserToOrderColumns = True
        Me.DataGridView_Syain.AutoGenerateColumns = False
        Me.DataGridView_Syain.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView_Syain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Syain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.JISYACODEDataGridViewTextBoxColumn, Me.YS_SYAIN_CODE, Me.HISTORYFLGDataGridViewTextBoxColumn, Me.DIVISIONFLGDataGridViewTextBoxColumn, Me.ENTRYDAYDataGridViewTextBoxColumn2, Me.CHANGEDAYDataGridViewTextBoxColumn2, Me.SYOTEICODEDataGridViewTextBoxColumn1, Me.SETDAYDataGridViewTextBoxColumn2, Me.SYDAYCLASSDataGridViewTextBoxColumn1, Me.SYYOUBIDataGridViewTextBoxColumn1, Me.SYYOTEIFLG1DataGridViewCheckBoxColumn1, Me.SYYOTEIFLG2DataGridViewTextBoxColumn, Me.SYDAYBIKOUDataGridViewTextBoxColumn1, Me.NITEICODEDataGridViewTextBoxColumn1, Me.SYAINNAMEDataGridViewTextBoxColumn, Me.NTIMESTARTDataGridViewTextBoxColumn3, Me.NTIMEENDDataGridViewTextBoxColumn3, Me.NTORIHIKICODEDataGridViewTextBoxColumn2, Me.NGENBACODEDataGridViewTextBoxColumn2, Me.JITUTIMESTARTDataGridViewTextBoxColumn2, Me.JITUTIMEENDDataGridViewTextBoxColumn2, Me.CHIKOKUTIMEDataGridViewTextBoxColumn1, Me.ZANGYOTIMEDataGridViewTextBoxColumn1, Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn, Me.SYAINFURIDataGridViewTextBoxColumn1, Me.SAMONEYKAIDataGridViewTextBoxColumn, Me.SAMONEYURIDataGridViewTextBoxColumn, Me.SAMONEYKAIZanDataGridViewTextBoxColumn, Me.SAMONEYURIZanDataGridViewTextBoxColumn, Me.SAMONEYKAICikokuDataGridViewTextBoxColumn, Me.SAMONEYURICikokuDataGridViewTextBoxColumn, Me.SASYOHINNAMEDataGridViewTextBoxColumn, Me.SASAGYONAMEDataGridViewTextBoxColumn, Me.NS_SA_SAGYO_NAME2, Me.SAJITUKAIDataGridViewTextBoxColumn, Me.SAJITUURIDataGridViewTextBoxColumn, Me.SAJITUKAIZanDataGridViewTextBoxColumn, Me.SAJITUURIZanDataGridViewTextBoxColumn, Me.SAJITUKAICikokuDataGridViewTextBoxColumn, Me.SAJITUURICikokuDataGridViewTextBoxColumn, Me.SAJITUAddNAMEDataGridViewTextBoxColumn, Me.SAJITUKAIAddDataGridViewTextBoxColumn, Me.SAJITUURIAddDataGridViewTextBoxColumn, Me.N_SYAIN_END_FLG, Me.NS_END_STATE, Me.N_SYAIN_SHIME_FLG})
        Me.DataGridView_Syain.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView_Syain.DataSource = Me.BindingSource_NS_Yotei
        Me.DataGridView_Syain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Syain.Location = New System.Drawing.Point(22, 0)
        Me.DataGridView_Syain.MultiSelect = False
        Me.DataGridView_Syain.Name = "DataGridView_Syain"
        Me.DataGridView_Syain.ReadOnly = True
        Me.DataGridView_Syain.RowHeadersWidth = 15
        Me.DataGridView_Syain.RowTemplate.Height = 21
        Me.DataGridView_Syain.Size = New System.Drawing.Size(472, 61)
        Me.DataGridView_Syain.TabIndex = 3
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn2.Visible = False
        Me.IDDataGridViewTextBoxColumn2.Width = 22
        '
        'JISYACODEDataGridViewTextBoxColumn
        '
        Me.JISYACODEDataGridViewTextBoxColumn.DataPropertyName = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.HeaderText = "JISYA_CODE"
        Me.JISYACODEDataGridViewTextBoxColumn.Name = "JISYACODEDataGridViewTextBoxColumn"
        Me.JISYACODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.JISYACODEDataGridViewTextBoxColumn.Visible = False
        Me.JISYACODEDataGridViewTextBoxColumn.Width = 78
        '
        'YS_SYAIN_CODE
        '
        Me.YS_SYAIN_CODE.DataPropertyName = "SYAIN_CODE"
        Me.YS_SYAIN_CODE.HeaderText = "コード"
        Me.YS_SYAIN_CODE.Name = "YS_SYAIN_CODE"
        Me.YS_SYAIN_CODE.ReadOnly = True
        Me.YS_SYAIN_CODE.Width = 57
        '
        'HISTORYFLGDataGridViewTextBoxColumn
        '
        Me.HISTORYFLGDataGridViewTextBoxColumn.DataPropertyName = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn.HeaderText = "HISTORY_FLG"
        Me.HISTORYFLGDataGridViewTextBoxColumn.Name = "HISTORYFLGDataGridViewTextBoxColumn"
        Me.HISTORYFLGDataGridViewTextBoxColumn.ReadOnly = True
        Me.HISTORYFLGDataGridViewTextBoxColumn.Visible = False
        Me.HISTORYFLGDataGridViewTextBoxColumn.Width = 103
        '
        'DIVISIONFLGDataGridViewTextBoxColumn
        '
        Me.DIVISIONFLGDataGridViewTextBoxColumn.DataPropertyName = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn.HeaderText = "DIVISION_FLG"
        Me.DIVISIONFLGDataGridViewTextBoxColumn.Name = "DIVISIONFLGDataGridViewTextBoxColumn"
        Me.DIVISIONFLGDataGridViewTextBoxColumn.ReadOnly = True
        Me.DIVISIONFLGDataGridViewTextBoxColumn.Visible = False
        Me.DIVISIONFLGDataGridViewTextBoxColumn.Width = 103
        '
        'ENTRYDAYDataGridViewTextBoxColumn2
        '
        Me.ENTRYDAYDataGridViewTextBoxColumn2.DataPropertyName = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn2.HeaderText = "ENTRY_DAY"
        Me.ENTRYDAYDataGridViewTextBoxColumn2.Name = "ENTRYDAYDataGridViewTextBoxColumn2"
        Me.ENTRYDAYDataGridViewTextBoxColumn2.ReadOnly = True
        Me.ENTRYDAYDataGridViewTextBoxColumn2.Visible = False
        Me.ENTRYDAYDataGridViewTextBoxColumn2.Width = 94
        '
        'CHANGEDAYDataGridViewTextBoxColumn2
        '
        Me.CHANGEDAYDataGridViewTextBoxColumn2.DataPropertyName = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.HeaderText = "CHANGE_DAY"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Name = "CHANGEDAYDataGridViewTextBoxColumn2"
        Me.CHANGEDAYDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Visible = False
        Me.CHANGEDAYDataGridViewTextBoxColumn2.Width = 104
        '
        'SYOTEICODEDataGridViewTextBoxColumn1
        '
        Me.SYOTEICODEDataGridViewTextBoxColumn1.DataPropertyName = "S_YOTEI_CODE"
        Me.SYOTEICODEDataGridViewTextBoxColumn1.HeaderText = "予定コード"
        Me.SYOTEICODEDataGridViewTextBoxColumn1.Name = "SYOTEICODEDataGridViewTextBoxColumn1"
        Me.SYOTEICODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYOTEICODEDataGridViewTextBoxColumn1.Visible = False
        Me.SYOTEICODEDataGridViewTextBoxColumn1.Width = 81
        '
        'SETDAYDataGridViewTextBoxColumn2
        '
        Me.SETDAYDataGridViewTextBoxColumn2.DataPropertyName = "SET_DAY"
        Me.SETDAYDataGridViewTextBoxColumn2.HeaderText = "日付"
        Me.SETDAYDataGridViewTextBoxColumn2.Name = "SETDAYDataGridViewTextBoxColumn2"
        Me.SETDAYDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SETDAYDataGridViewTextBoxColumn2.Visible = False
        Me.SETDAYDataGridViewTextBoxColumn2.Width = 54
        '
        'SYDAYCLASSDataGridViewTextBoxColumn1
        '
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.DataPropertyName = "SY_DAY_CLASS"
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.HeaderText = "日区分"
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.Name = "SYDAYCLASSDataGridViewTextBoxColumn1"
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.Visible = False
        Me.SYDAYCLASSDataGridViewTextBoxColumn1.Width = 66
        '
        'SYYOUBIDataGridViewTextBoxColumn1
        '
        Me.SYYOUBIDataGridViewTextBoxColumn1.DataPropertyName = "SY_YOUBI"
        Me.SYYOUBIDataGridViewTextBoxColumn1.HeaderText = "SY_YOUBI"
        Me.SYYOUBIDataGridViewTextBoxColumn1.Name = "SYYOUBIDataGridViewTextBoxColumn1"
        Me.SYYOUBIDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYYOUBIDataGridViewTextBoxColumn1.Visible = False
        Me.SYYOUBIDataGridViewTextBoxColumn1.Width = 82
        '
        'SYYOTEIFLG1DataGridViewCheckBoxColumn1
        '
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn1.DataPropertyName = "SY_YOTEI_FLG1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn1.HeaderText = "SY_YOTEI_FLG1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn1.Name = "SYYOTEIFLG1DataGridViewCheckBoxColumn1"
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn1.Visible = False
        Me.SYYOTEIFLG1DataGridViewCheckBoxColumn1.Width = 92
        '
        'SYYOTEIFLG2DataGridViewTextBoxColumn
        '
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.DataPropertyName = "SY_YOTEI_FLG2"
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.HeaderText = "SY_YOTEI_FLG2"
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.Name = "SYYOTEIFLG2DataGridViewTextBoxColumn"
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.ReadOnly = True
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.Visible = False
        Me.SYYOTEIFLG2DataGridViewTextBoxColumn.Width = 111
        '
        'SYDAYBIKOUDataGridViewTextBoxColumn1
        '
        Me.SYDAYBIKOUDataGridViewTextBoxColumn1.DataPropertyName = "SY_DAY_BIKOU"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn1.HeaderText = "SY_DAY_BIKOU"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn1.Name = "SYDAYBIKOUDataGridViewTextBoxColumn1"
        Me.SYDAYBIKOUDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYDAYBIKOUDataGridViewTextBoxColumn1.Visible = False
        Me.SYDAYBIKOUDataGridViewTextBoxColumn1.Width = 109
        '
        'NITEICODEDataGridViewTextBoxColumn1
        '
        Me.NITEICODEDataGridViewTextBoxColumn1.DataPropertyName = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn1.HeaderText = "NITEI_CODE"
        Me.NITEICODEDataGridViewTextBoxColumn1.Name = "NITEICODEDataGridViewTextBoxColumn1"
        Me.NITEICODEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NITEICODEDataGridViewTextBoxColumn1.Visible = False
        Me.NITEICODEDataGridViewTextBoxColumn1.Width = 93
        '
        'SYAINNAMEDataGridViewTextBoxColumn
        '
        Me.SYAINNAMEDataGridViewTextBoxColumn.DataPropertyName = "SYAIN_NAME"
        Me.SYAINNAMEDataGridViewTextBoxColumn.HeaderText = "名前"
        Me.SYAINNAMEDataGridViewTextBoxColumn.Name = "SYAINNAMEDataGridViewTextBoxColumn"
        Me.SYAINNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SYAINNAMEDataGridViewTextBoxColumn.Width = 54
        '
        'NTIMESTARTDataGridViewTextBoxColumn3
        '
        Me.NTIMESTARTDataGridViewTextBoxColumn3.DataPropertyName = "N_TIME_START"
        Me.NTIMESTARTDataGridViewTextBoxColumn3.HeaderText = "開始予定"
        Me.NTIMESTARTDataGridViewTextBoxColumn3.Name = "NTIMESTARTDataGridViewTextBoxColumn3"
        Me.NTIMESTARTDataGridViewTextBoxColumn3.ReadOnly = True
        Me.NTIMESTARTDataGridViewTextBoxColumn3.Width = 78
        '
        'NTIMEENDDataGridViewTextBoxColumn3
        '
        Me.NTIMEENDDataGridViewTextBoxColumn3.DataPropertyName = "N_TIME_END"
        Me.NTIMEENDDataGridViewTextBoxColumn3.HeaderText = "終了予定"
        Me.NTIMEENDDataGridViewTextBoxColumn3.Name = "NTIMEENDDataGridViewTextBoxColumn3"
        Me.NTIMEENDDataGridViewTextBoxColumn3.ReadOnly = True
        Me.NTIMEENDDataGridViewTextBoxColumn3.Width = 78
        '
        'NTORIHIKICODEDataGridViewTextBoxColumn2
        '
        Me.NTORIHIKICODEDataGridViewTextBoxColumn2.DataPropertyName = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn2.HeaderText = "N_TORIHIKI_CODE"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn2.Name = "NTORIHIKICODEDataGridViewTextBoxColumn2"
        Me.NTORIHIKICODEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NTORIHIKICODEDataGridViewTextBoxColumn2.Visible = False
        Me.NTORIHIKICODEDataGridViewTextBoxColumn2.Width = 124
        '
        'NGENBACODEDataGridViewTextBoxColumn2
        '
        Me.NGENBACODEDataGridViewTextBoxColumn2.DataPropertyName = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn2.HeaderText = "N_GENBA_CODE"
        Me.NGENBACODEDataGridViewTextBoxColumn2.Name = "NGENBACODEDataGridViewTextBoxColumn2"
        Me.NGENBACODEDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NGENBACODEDataGridViewTextBoxColumn2.Visible = False
        Me.NGENBACODEDataGridViewTextBoxColumn2.Width = 116
        '
        'JITUTIMESTARTDataGridViewTextBoxColumn2
        '
        Me.JITUTIMESTARTDataGridViewTextBoxColumn2.DataPropertyName = "JITU_TIME_START"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn2.HeaderText = "開始"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn2.Name = "JITUTIMESTARTDataGridViewTextBoxColumn2"
        Me.JITUTIMESTARTDataGridViewTextBoxColumn2.ReadOnly = True
        Me.JITUTIMESTARTDataGridViewTextBoxColumn2.Width = 54
        '
        'JITUTIMEENDDataGridViewTextBoxColumn2
        '
        Me.JITUTIMEENDDataGridViewTextBoxColumn2.DataPropertyName = "JITU_TIME_END"
        Me.JITUTIMEENDDataGridViewTextBoxColumn2.HeaderText = "終了"
        Me.JITUTIMEENDDataGridViewTextBoxColumn2.Name = "JITUTIMEENDDataGridViewTextBoxColumn2"
        Me.JITUTIMEENDDataGridViewTextBoxColumn2.ReadOnly = True
        Me.JITUTIMEENDDataGridViewTextBoxColumn2.Width = 54
        '
        'CHIKOKUTIMEDataGridViewTextBoxColumn1
        '
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn1.DataPropertyName = "CHIKOKU_TIME"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn1.HeaderText = "遅刻"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn1.Name = "CHIKOKUTIMEDataGridViewTextBoxColumn1"
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CHIKOKUTIMEDataGridViewTextBoxColumn1.Width = 54
        '
        'ZANGYOTIMEDataGridViewTextBoxColumn1
        '
        Me.ZANGYOTIMEDataGridViewTextBoxColumn1.DataPropertyName = "ZANGYO_TIME"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn1.HeaderText = "残業"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn1.Name = "ZANGYOTIMEDataGridViewTextBoxColumn1"
        Me.ZANGYOTIMEDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ZANGYOTIMEDataGridViewTextBoxColumn1.Width = 54
        '
        'JITUTIMEKYUKEIDataGridViewTextBoxColumn
        '
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.DataPropertyName = "JITU_TIME_KYUKEI"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.HeaderText = "休"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.Name = "JITUTIMEKYUKEIDataGridViewTextBoxColumn"
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.ReadOnly = True
        Me.JITUTIMEKYUKEIDataGridViewTextBoxColumn.Width = 42
        '
        'SYAINFURIDataGridViewTextBoxColumn1
        '
        Me.SYAINFURIDataGridViewTextBoxColumn1.DataPropertyName = "SYAIN_FURI"
        Me.SYAINFURIDataGridViewTextBoxColumn1.HeaderText = "SYAIN_FURI"
        Me.SYAINFURIDataGridViewTextBoxColumn1.Name = "SYAINFURIDataGridViewTextBoxColumn1"
        Me.SYAINFURIDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SYAINFURIDataGridViewTextBoxColumn1.Visible = False
        Me.SYAINFURIDataGridViewTextBoxColumn1.Width = 93
        '
        'SAMONEYKAIDataGridViewTextBoxColumn
        '
        Me.SAMONEYKAIDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_KAI"
        Me.SAMONEYKAIDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_KAI"
        Me.SAMONEYKAIDataGridViewTextBoxColumn.Name = "SAMONEYKAIDataGridViewTextBoxColumn"
        Me.SAMONEYKAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYKAIDataGridViewTextBoxColumn.Visible = False
        Me.SAMONEYKAIDataGridViewTextBoxColumn.Width = 110
        '
        'SAMONEYURIDataGridViewTextBoxColumn
        '
        Me.SAMONEYURIDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_URI"
        Me.SAMONEYURIDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_URI"
        Me.SAMONEYURIDataGridViewTextBoxColumn.Name = "SAMONEYURIDataGridViewTextBoxColumn"
        Me.SAMONEYURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYURIDataGridViewTextBoxColumn.Visible = False
        Me.SAMONEYURIDataGridViewTextBoxColumn.Width = 111
        '
        'SAMONEYKAIZanDataGridViewTextBoxColumn
        '
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_KAI_Zan"
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_KAI_Zan"
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.Name = "SAMONEYKAIZanDataGridViewTextBoxColumn"
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.Visible = False
        Me.SAMONEYKAIZanDataGridViewTextBoxColumn.Width = 133
        '
        'SAMONEYURIZanDataGridViewTextBoxColumn
        '
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_URI_Zan"
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_URI_Zan"
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.Name = "SAMONEYURIZanDataGridViewTextBoxColumn"
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.Visible = False
        Me.SAMONEYURIZanDataGridViewTextBoxColumn.Width = 134
        '
        'SAMONEYKAICikokuDataGridViewTextBoxColumn
        '
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_KAI_Cikoku"
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_KAI_Cikoku"
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.Name = "SAMONEYKAICikokuDataGridViewTextBoxColumn"
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.Visible = False
        Me.SAMONEYKAICikokuDataGridViewTextBoxColumn.Width = 149
        '
        'SAMONEYURICikokuDataGridViewTextBoxColumn
        '
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.DataPropertyName = "SA_MONEY_URI_Cikoku"
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.HeaderText = "SA_MONEY_URI_Cikoku"
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.Name = "SAMONEYURICikokuDataGridViewTextBoxColumn"
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.Visible = False
        Me.SAMONEYURICikokuDataGridViewTextBoxColumn.Width = 150
        '
        'SASYOHINNAMEDataGridViewTextBoxColumn
        '
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.DataPropertyName = "SA_SYOHIN_NAME"
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.HeaderText = "商品"
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.Name = "SASYOHINNAMEDataGridViewTextBoxColumn"
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SASYOHINNAMEDataGridViewTextBoxColumn.Width = 54
        '
        'SASAGYONAMEDataGridViewTextBoxColumn
        '
        Me.SASAGYONAMEDataGridViewTextBoxColumn.DataPropertyName = "SA_SAGYO_NAME"
        Me.SASAGYONAMEDataGridViewTextBoxColumn.HeaderText = "作業"
        Me.SASAGYONAMEDataGridViewTextBoxColumn.Name = "SASAGYONAMEDataGridViewTextBoxColumn"
        Me.SASAGYONAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SASAGYONAMEDataGridViewTextBoxColumn.Width = 54
        '
        'NS_SA_SAGYO_NAME2
        '
        Me.NS_SA_SAGYO_NAME2.DataPropertyName = "SA_SAGYO_NAME2"
        Me.NS_SA_SAGYO_NAME2.HeaderText = "作業2"
        Me.NS_SA_SAGYO_NAME2.Name = "NS_SA_SAGYO_NAME2"
        Me.NS_SA_SAGYO_NAME2.ReadOnly = True
        Me.NS_SA_SAGYO_NAME2.Width = 60
        '
        'SAJITUKAIDataGridViewTextBoxColumn
        '
        Me.SAJITUKAIDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_KAI"
        Me.SAJITUKAIDataGridViewTextBoxColumn.HeaderText = "買"
        Me.SAJITUKAIDataGridViewTextBoxColumn.Name = "SAJITUKAIDataGridViewTextBoxColumn"
        Me.SAJITUKAIDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUKAIDataGridViewTextBoxColumn.Width = 42
        '
        'SAJITUURIDataGridViewTextBoxColumn
        '
        Me.SAJITUURIDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_URI"
        Me.SAJITUURIDataGridViewTextBoxColumn.HeaderText = "売"
        Me.SAJITUURIDataGridViewTextBoxColumn.Name = "SAJITUURIDataGridViewTextBoxColumn"
        Me.SAJITUURIDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUURIDataGridViewTextBoxColumn.Width = 42
        '
        'SAJITUKAIZanDataGridViewTextBoxColumn
        '
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_KAI_Zan"
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.HeaderText = "SA_JITU_KAI_Zan"
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.Name = "SAJITUKAIZanDataGridViewTextBoxColumn"
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.Visible = False
        Me.SAJITUKAIZanDataGridViewTextBoxColumn.Width = 119
        '
        'SAJITUURIZanDataGridViewTextBoxColumn
        '
        Me.SAJITUURIZanDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_URI_Zan"
        Me.SAJITUURIZanDataGridViewTextBoxColumn.HeaderText = "SA_JITU_URI_Zan"
        Me.SAJITUURIZanDataGridViewTextBoxColumn.Name = "SAJITUURIZanDataGridViewTextBoxColumn"
        Me.SAJITUURIZanDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUURIZanDataGridViewTextBoxColumn.Visible = False
        Me.SAJITUURIZanDataGridViewTextBoxColumn.Width = 120
        '
        'SAJITUKAICikokuDataGridViewTextBoxColumn
        '
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_KAI_Cikoku"
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.HeaderText = "SA_JITU_KAI_Cikoku"
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.Name = "SAJITUKAICikokuDataGridViewTextBoxColumn"
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.Visible = False
        Me.SAJITUKAICikokuDataGridViewTextBoxColumn.Width = 135
        '
        'SAJITUURICikokuDataGridViewTextBoxColumn
        '
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_URI_Cikoku"
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.HeaderText = "SA_JITU_URI_Cikoku"
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.Name = "SAJITUURICikokuDataGridViewTextBoxColumn"
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.Visible = False
        Me.SAJITUURICikokuDataGridViewTextBoxColumn.Width = 136
        '
        'SAJITUAddNAMEDataGridViewTextBoxColumn
        '
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU__Add_NAME"
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.HeaderText = "SA_JITU__Add_NAME"
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.Name = "SAJITUAddNAMEDataGridViewTextBoxColumn"
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.Visible = False
        Me.SAJITUAddNAMEDataGridViewTextBoxColumn.Width = 138
        '
        'SAJITUKAIAddDataGridViewTextBoxColumn
        '
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_KAI_Add"
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.HeaderText = "SA_JITU_KAI_Add"
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.Name = "SAJITUKAIAddDataGridViewTextBoxColumn"
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.Visible = False
        Me.SAJITUKAIAddDataGridViewTextBoxColumn.Width = 120
        '
        'SAJITUURIAddDataGridViewTextBoxColumn
        '
        Me.SAJITUURIAddDataGridViewTextBoxColumn.DataPropertyName = "SA_JITU_URI_Add"
        Me.SAJITUURIAddDataGridViewTextBoxColumn.HeaderText = "SA_JITU_URI_Add"
        Me.SAJITUURIAddDataGridViewTextBoxColumn.Name = "SAJITUURIAddDataGridViewTextBoxColumn"
        Me.SAJITUURIAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.SAJITUURIAddDataGridViewTextBoxColumn.Visible = False
        Me.SAJITUURIAddDataGridViewTextBoxColumn.Width = 121
        '
        'N_SYAIN_END_FLG
        '
        Me.N_SYAIN_END_FLG.DataPropertyName = "SYAIN_END_FLG"
        Me.N_SYAIN_END_FLG.HeaderText = "現場終了"
        Me.N_SYAIN_END_FLG.Name = "N_SYAIN_END_FLG"
        Me.N_SYAIN_END_FLG.ReadOnly = True
        Me.N_SYAIN_END_FLG.Width = 59
        '
        'NS_END_STATE
        '
        Me.NS_END_STATE.DataPropertyName = "END_STATE"
        Me.NS_END_STATE.HeaderText = "終了状況"
        Me.NS_END_STATE.Name = "NS_END_STATE"
        Me.NS_END_STATE.ReadOnly = True
        Me.NS_END_STATE.Width = 78
        '
        'N_SYAIN_SHIME_FLG
        '
        Me.N_SYAIN_SHIME_FLG.DataPropertyName = "SYAIN_SHIME_FLG"
        Me.N_SYAIN_SHIME_FLG.HeaderText = "給与〆"
        Me.N_SYAIN_SHIME_FLG.Name = "N_SYAIN_SHIME_FLG"
        Me.N_SYAIN_SHIME_FLG.ReadOnly = True
        Me.N_SYAIN_SHIME_FLG.Width = 47
        '
        'BindingSource_NS_Yotei
        '
        Me.BindingSource_NS_Yotei.DataMember = "J_SYAIN_YOTEI"
        Me.BindingSource_NS_Yotei.DataSource = Me.PriviVexDataSet1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(22, 61)
        Me.Panel4.TabIndex = 185
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(1, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 30)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "社員"
        '
        'SplitContainer_Data3
        '
        Me.SplitContainer_Data3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Data3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_Data3.Name = "SplitContainer_Data3"
        Me.SplitContainer_Data3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Data3.Panel1
        '
        Me.SplitContainer_Data3.Panel1.Controls.Add(Me.DataGridView_B_Move)
        Me.SplitContainer_Data3.Panel1.Controls.Add(Me.Panel5)
        Me.SplitContainer_Data3.Panel1MinSize = 0
        '
        'SplitContainer_Data3.Panel2
        '
        Me.SplitContainer_Data3.Panel2.Controls.Add(Me.SplitContainer_Data4)
        Me.SplitContainer_Data3.Panel2MinSize = 0
        Me.SplitContainer_Data3.Size = New System.Drawing.Size(494, 129)
        Me.SplitContainer_Data3.SplitterDistance = 48
        Me.SplitContainer_Data3.SplitterWidth = 2
        Me.SplitContainer_Data3.TabIndex = 1
        '
        'DataGridView_B_Move
        '
        Me.DataGridView_B_Move.AllowDrop = True
        Me.DataGridView_B_Move.AllowUserToAddRows = False
        Me.DataGridView_B_Move.AllowUserToDeleteRows = False
        Me.DataGridView_B_Move.AllowUserToOrderColumns = True
        Me.DataGridView_B_Move.AutoGenerateColumns = False

    End Sub

End Class
