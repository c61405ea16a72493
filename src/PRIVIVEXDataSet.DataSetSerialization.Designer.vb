Option Strict Off
Option Explicit On


Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property N_MEISAI() As N_MEISAIDataTable
        Get
            Return Me.tableN_MEISAI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_CAR_GENBA_LIST() As VIEW_CAR_GENBA_LISTDataTable
        Get
            Return Me.tableVIEW_CAR_GENBA_LIST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_SYAIN_GENBA_LIST() As VIEW_SYAIN_GENBA_LISTDataTable
        Get
            Return Me.tableVIEW_SYAIN_GENBA_LIST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PRIVIVEXDataSet = CType(MyBase.Clone, PRIVIVEXDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("BPS_GROUP")) Is Nothing) Then
                MyBase.Tables.Add(New BPS_GROUPDataTable(ds.Tables("BPS_GROUP")))
            End If
            If (Not (ds.Tables("BPS_PURU")) Is Nothing) Then
                MyBase.Tables.Add(New BPS_PURUDataTable(ds.Tables("BPS_PURU")))
            End If
            If (Not (ds.Tables("BPS_USER")) Is Nothing) Then
                MyBase.Tables.Add(New BPS_USERDataTable(ds.Tables("BPS_USER")))
            End If
            If (Not (ds.Tables("J_KAISYA")) Is Nothing) Then
                MyBase.Tables.Add(New J_KAISYADataTable(ds.Tables("J_KAISYA")))
            End If
            If (Not (ds.Tables("J_SYAIN")) Is Nothing) Then
                MyBase.Tables.Add(New J_SYAINDataTable(ds.Tables("J_SYAIN")))
            End If
            If (Not (ds.Tables("J_SYAIN_YOTEI")) Is Nothing) Then
                MyBase.Tables.Add(New J_SYAIN_YOTEIDataTable(ds.Tables("J_SYAIN_YOTEI")))
            End If
            If (Not (ds.Tables("T_GENBA")) Is Nothing) Then
                MyBase.Tables.Add(New T_GENBADataTable(ds.Tables("T_GENBA")))
            End If
            If (Not (ds.Tables("T_GENBA_YOTEI_S")) Is Nothing) Then
                MyBase.Tables.Add(New T_GENBA_YOTEI_SDataTable(ds.Tables("T_GENBA_YOTEI_S")))
            End If
            If (Not (ds.Tables("T_KAISYA")) Is Nothing) Then
                MyBase.Tables.Add(New T_KAISYADataTable(ds.Tables("T_KAISYA")))
            End If
            If (Not (ds.Tables("T_TANTOU")) Is Nothing) Then
                MyBase.Tables.Add(New T_TANTOUDataTable(ds.Tables("T_TANTOU")))
            End If
            If (Not (ds.Tables("J_DAY_KUBUN_MST")) Is Nothing) Then
                MyBase.Tables.Add(New J_DAY_KUBUN_MSTDataTable(ds.Tables("J_DAY_KUBUN_MST")))
            End If
            If (Not (ds.Tables("J_STATUS_MST")) Is Nothing) Then
                MyBase.Tables.Add(New J_STATUS_MSTDataTable(ds.Tables("J_STATUS_MST")))
            End If
            If (Not (ds.Tables("J_SYAIN_STATUS")) Is Nothing) Then
                MyBase.Tables.Add(New J_SYAIN_STATUSDataTable(ds.Tables("J_SYAIN_STATUS")))
            End If
            If (Not (ds.Tables("VIEW_SYAIN_ST")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_SYAIN_STDataTable(ds.Tables("VIEW_SYAIN_ST")))
            End If
            If (Not (ds.Tables("VIEW_GENBA_YOTEI")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_GENBA_YOTEIDataTable(ds.Tables("VIEW_GENBA_YOTEI")))
            End If
            If (Not (ds.Tables("VIEW_SYAIN_YOTEI")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_SYAIN_YOTEIDataTable(ds.Tables("VIEW_SYAIN_YOTEI")))
            End If
            If (Not (ds.Tables("NITEI_MST")) Is Nothing) Then
                MyBase.Tables.Add(New NITEI_MSTDataTable(ds.Tables("NITEI_MST")))
            End If
            If (Not (ds.Tables("VIEW_GENBA_TANTOU")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_GENBA_TANTOUDataTable(ds.Tables("VIEW_GENBA_TANTOU")))
            End If
            If (Not (ds.Tables("VIEW_NITEI_NAME")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_NITEI_NAMEDataTable(ds.Tables("VIEW_NITEI_NAME")))
            End If
            If (Not (ds.Tables("J_CAR")) Is Nothing) Then
                MyBase.Tables.Add(New J_CARDataTable(ds.Tables("J_CAR")))
            End If
            If (Not (ds.Tables("J_CAR_YOTEI")) Is Nothing) Then
                MyBase.Tables.Add(New J_CAR_YOTEIDataTable(ds.Tables("J_CAR_YOTEI")))
            End If
            If (Not (ds.Tables("VIEW_NITEI_SYAIN_LIST")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_NITEI_SYAIN_LISTDataTable(ds.Tables("VIEW_NITEI_SYAIN_LIST")))
            End If
            If (Not (ds.Tables("J_SYOHIN_MST")) Is Nothing) Then
                MyBase.Tables.Add(New J_SYOHIN_MSTDataTable(ds.Tables("J_SYOHIN_MST")))
            End If
            If (Not (ds.Tables("J_SYOHIN_USE")) Is Nothing) Then
                MyBase.Tables.Add(New J_SYOHIN_USEDataTable(ds.Tables("J_SYOHIN_USE")))
            End If
            If (Not (ds.Tables("J_BIHIN")) Is Nothing) Then
                MyBase.Tables.Add(New J_BIHINDataTable(ds.Tables("J_BIHIN")))
            End If
            If (Not (ds.Tables("J_BIHIN_MOVE")) Is Nothing) Then
                MyBase.Tables.Add(New J_BIHIN_MOVEDataTable(ds.Tables("J_BIHIN_MOVE")))
            End If
            If (Not (ds.Tables("N_BUAI")) Is Nothing) Then
                MyBase.Tables.Add(New N_BUAIDataTable(ds.Tables("N_BUAI")))
            End If
            If (Not (ds.Tables("N_OTHER")) Is Nothing) Then
                MyBase.Tables.Add(New N_OTHERDataTable(ds.Tables("N_OTHER")))
            End If
            If (Not (ds.Tables("VIEW_NITEI_ALL_LIST")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_NITEI_ALL_LISTDataTable(ds.Tables("VIEW_NITEI_ALL_LIST")))
            End If
            If (Not (ds.Tables("N_SEIKYU")) Is Nothing) Then
                MyBase.Tables.Add(New N_SEIKYUDataTable(ds.Tables("N_SEIKYU")))
            End If
            If (Not (ds.Tables("N_SYOHIN")) Is Nothing) Then
                MyBase.Tables.Add(New N_SYOHINDataTable(ds.Tables("N_SYOHIN")))
            End If
            If (Not (ds.Tables("ZALREVAN_SYSTEM")) Is Nothing) Then
                MyBase.Tables.Add(New ZALREVAN_SYSTEMDataTable(ds.Tables("ZALREVAN_SYSTEM")))
            End If
            If (Not (ds.Tables("VIEW_NITEI_CAR_LIST")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_NITEI_CAR_LISTDataTable(ds.Tables("VIEW_NITEI_CAR_LIST")))
            End If
            If (Not (ds.Tables("N_SITAUKE")) Is Nothing) Then
                MyBase.Tables.Add(New N_SITAUKEDataTable(ds.Tables("N_SITAUKE")))
            End If
            If (Not (ds.Tables("T_GENBA_SYOHIN")) Is Nothing) Then
                MyBase.Tables.Add(New T_GENBA_SYOHINDataTable(ds.Tables("T_GENBA_SYOHIN")))
            End If
            If (Not (ds.Tables("DM_TMP")) Is Nothing) Then
                MyBase.Tables.Add(New DM_TMPDataTable(ds.Tables("DM_TMP")))
            End If
            If (Not (ds.Tables("N_MEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New N_MEISAIDataTable(ds.Tables("N_MEISAI")))
            End If
            If (Not (ds.Tables("VIEW_CAR_GENBA_LIST")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_CAR_GENBA_LISTDataTable(ds.Tables("VIEW_CAR_GENBA_LIST")))
            End If
            If (Not (ds.Tables("VIEW_SYAIN_GENBA_LIST")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW_SYAIN_GENBA_LISTDataTable(ds.Tables("VIEW_SYAIN_GENBA_LIST")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBPS_GROUP = CType(MyBase.Tables("BPS_GROUP"),BPS_GROUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBPS_GROUP) Is Nothing) Then
                Me.tableBPS_GROUP.InitVars
            End If
        End If
        Me.tableBPS_PURU = CType(MyBase.Tables("BPS_PURU"),BPS_PURUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBPS_PURU) Is Nothing) Then
                Me.tableBPS_PURU.InitVars
            End If
        End If
        Me.tableBPS_USER = CType(MyBase.Tables("BPS_USER"),BPS_USERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBPS_USER) Is Nothing) Then
                Me.tableBPS_USER.InitVars
            End If
        End If
        Me.tableJ_KAISYA = CType(MyBase.Tables("J_KAISYA"),J_KAISYADataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_KAISYA) Is Nothing) Then
                Me.tableJ_KAISYA.InitVars
            End If
        End If
        Me.tableJ_SYAIN = CType(MyBase.Tables("J_SYAIN"),J_SYAINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_SYAIN) Is Nothing) Then
                Me.tableJ_SYAIN.InitVars
            End If
        End If
        Me.tableJ_SYAIN_YOTEI = CType(MyBase.Tables("J_SYAIN_YOTEI"),J_SYAIN_YOTEIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_SYAIN_YOTEI) Is Nothing) Then
                Me.tableJ_SYAIN_YOTEI.InitVars
            End If
        End If
        Me.tableT_GENBA = CType(MyBase.Tables("T_GENBA"),T_GENBADataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_GENBA) Is Nothing) Then
                Me.tableT_GENBA.InitVars
            End If
        End If
        Me.tableT_GENBA_YOTEI_S = CType(MyBase.Tables("T_GENBA_YOTEI_S"),T_GENBA_YOTEI_SDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_GENBA_YOTEI_S) Is Nothing) Then
                Me.tableT_GENBA_YOTEI_S.InitVars
            End If
        End If
        Me.tableT_KAISYA = CType(MyBase.Tables("T_KAISYA"),T_KAISYADataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_KAISYA) Is Nothing) Then
                Me.tableT_KAISYA.InitVars
            End If
        End If
        Me.tableT_TANTOU = CType(MyBase.Tables("T_TANTOU"),T_TANTOUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_TANTOU) Is Nothing) Then
                Me.tableT_TANTOU.InitVars
            End If
        End If
        Me.tableJ_DAY_KUBUN_MST = CType(MyBase.Tables("J_DAY_KUBUN_MST"),J_DAY_KUBUN_MSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_DAY_KUBUN_MST) Is Nothing) Then
                Me.tableJ_DAY_KUBUN_MST.InitVars
            End If
        End If
        Me.tableJ_STATUS_MST = CType(MyBase.Tables("J_STATUS_MST"),J_STATUS_MSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_STATUS_MST) Is Nothing) Then
                Me.tableJ_STATUS_MST.InitVars
            End If
        End If
        Me.tableJ_SYAIN_STATUS = CType(MyBase.Tables("J_SYAIN_STATUS"),J_SYAIN_STATUSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_SYAIN_STATUS) Is Nothing) Then
                Me.tableJ_SYAIN_STATUS.InitVars
            End If
        End If
        Me.tableVIEW_SYAIN_ST = CType(MyBase.Tables("VIEW_SYAIN_ST"),VIEW_SYAIN_STDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_SYAIN_ST) Is Nothing) Then
                Me.tableVIEW_SYAIN_ST.InitVars
            End If
        End If
        Me.tableVIEW_GENBA_YOTEI = CType(MyBase.Tables("VIEW_GENBA_YOTEI"),VIEW_GENBA_YOTEIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_GENBA_YOTEI) Is Nothing) Then
                Me.tableVIEW_GENBA_YOTEI.InitVars
            End If
        End If
        Me.tableVIEW_SYAIN_YOTEI = CType(MyBase.Tables("VIEW_SYAIN_YOTEI"),VIEW_SYAIN_YOTEIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_SYAIN_YOTEI) Is Nothing) Then
                Me.tableVIEW_SYAIN_YOTEI.InitVars
            End If
        End If
        Me.tableNITEI_MST = CType(MyBase.Tables("NITEI_MST"),NITEI_MSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNITEI_MST) Is Nothing) Then
                Me.tableNITEI_MST.InitVars
            End If
        End If
        Me.tableVIEW_GENBA_TANTOU = CType(MyBase.Tables("VIEW_GENBA_TANTOU"),VIEW_GENBA_TANTOUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_GENBA_TANTOU) Is Nothing) Then
                Me.tableVIEW_GENBA_TANTOU.InitVars
            End If
        End If
        Me.tableVIEW_NITEI_NAME = CType(MyBase.Tables("VIEW_NITEI_NAME"),VIEW_NITEI_NAMEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_NITEI_NAME) Is Nothing) Then
                Me.tableVIEW_NITEI_NAME.InitVars
            End If
        End If
        Me.tableJ_CAR = CType(MyBase.Tables("J_CAR"),J_CARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_CAR) Is Nothing) Then
                Me.tableJ_CAR.InitVars
            End If
        End If
        Me.tableJ_CAR_YOTEI = CType(MyBase.Tables("J_CAR_YOTEI"),J_CAR_YOTEIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_CAR_YOTEI) Is Nothing) Then
                Me.tableJ_CAR_YOTEI.InitVars
            End If
        End If
        Me.tableVIEW_NITEI_SYAIN_LIST = CType(MyBase.Tables("VIEW_NITEI_SYAIN_LIST"),VIEW_NITEI_SYAIN_LISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_NITEI_SYAIN_LIST) Is Nothing) Then
                Me.tableVIEW_NITEI_SYAIN_LIST.InitVars
            End If
        End If
        Me.tableJ_SYOHIN_MST = CType(MyBase.Tables("J_SYOHIN_MST"),J_SYOHIN_MSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_SYOHIN_MST) Is Nothing) Then
                Me.tableJ_SYOHIN_MST.InitVars
            End If
        End If
        Me.tableJ_SYOHIN_USE = CType(MyBase.Tables("J_SYOHIN_USE"),J_SYOHIN_USEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_SYOHIN_USE) Is Nothing) Then
                Me.tableJ_SYOHIN_USE.InitVars
            End If
        End If
        Me.tableJ_BIHIN = CType(MyBase.Tables("J_BIHIN"),J_BIHINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_BIHIN) Is Nothing) Then
                Me.tableJ_BIHIN.InitVars
            End If
        End If
        Me.tableJ_BIHIN_MOVE = CType(MyBase.Tables("J_BIHIN_MOVE"),J_BIHIN_MOVEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJ_BIHIN_MOVE) Is Nothing) Then
                Me.tableJ_BIHIN_MOVE.InitVars
            End If
        End If
        Me.tableN_BUAI = CType(MyBase.Tables("N_BUAI"),N_BUAIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableN_BUAI) Is Nothing) Then
                Me.tableN_BUAI.InitVars
            End If
        End If
        Me.tableN_OTHER = CType(MyBase.Tables("N_OTHER"),N_OTHERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableN_OTHER) Is Nothing) Then
                Me.tableN_OTHER.InitVars
            End If
        End If
        Me.tableVIEW_NITEI_ALL_LIST = CType(MyBase.Tables("VIEW_NITEI_ALL_LIST"),VIEW_NITEI_ALL_LISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_NITEI_ALL_LIST) Is Nothing) Then
                Me.tableVIEW_NITEI_ALL_LIST.InitVars
            End If
        End If
        Me.tableN_SEIKYU = CType(MyBase.Tables("N_SEIKYU"),N_SEIKYUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableN_SEIKYU) Is Nothing) Then
                Me.tableN_SEIKYU.InitVars
            End If
        End If
        Me.tableN_SYOHIN = CType(MyBase.Tables("N_SYOHIN"),N_SYOHINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableN_SYOHIN) Is Nothing) Then
                Me.tableN_SYOHIN.InitVars
            End If
        End If
        Me.tableZALREVAN_SYSTEM = CType(MyBase.Tables("ZALREVAN_SYSTEM"),ZALREVAN_SYSTEMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZALREVAN_SYSTEM) Is Nothing) Then
                Me.tableZALREVAN_SYSTEM.InitVars
            End If
        End If
        Me.tableVIEW_NITEI_CAR_LIST = CType(MyBase.Tables("VIEW_NITEI_CAR_LIST"),VIEW_NITEI_CAR_LISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_NITEI_CAR_LIST) Is Nothing) Then
                Me.tableVIEW_NITEI_CAR_LIST.InitVars
            End If
        End If
        Me.tableN_SITAUKE = CType(MyBase.Tables("N_SITAUKE"),N_SITAUKEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableN_SITAUKE) Is Nothing) Then
                Me.tableN_SITAUKE.InitVars
            End If
        End If
        Me.tableT_GENBA_SYOHIN = CType(MyBase.Tables("T_GENBA_SYOHIN"),T_GENBA_SYOHINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_GENBA_SYOHIN) Is Nothing) Then
                Me.tableT_GENBA_SYOHIN.InitVars
            End If
        End If
        Me.tableDM_TMP = CType(MyBase.Tables("DM_TMP"),DM_TMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDM_TMP) Is Nothing) Then
                Me.tableDM_TMP.InitVars
            End If
        End If
        Me.tableN_MEISAI = CType(MyBase.Tables("N_MEISAI"),N_MEISAIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableN_MEISAI) Is Nothing) Then
                Me.tableN_MEISAI.InitVars
            End If
        End If
        Me.tableVIEW_CAR_GENBA_LIST = CType(MyBase.Tables("VIEW_CAR_GENBA_LIST"),VIEW_CAR_GENBA_LISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_CAR_GENBA_LIST) Is Nothing) Then
                Me.tableVIEW_CAR_GENBA_LIST.InitVars
            End If
        End If
        Me.tableVIEW_SYAIN_GENBA_LIST = CType(MyBase.Tables("VIEW_SYAIN_GENBA_LIST"),VIEW_SYAIN_GENBA_LISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW_SYAIN_GENBA_LIST) Is Nothing) Then
                Me.tableVIEW_SYAIN_GENBA_LIST.InitVars
            End If
        End If
    End Sub
    
End Class
