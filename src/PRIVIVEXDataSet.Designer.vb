Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PRIVIVEXDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableBPS_GROUP As BPS_GROUPDataTable
    
    Private tableBPS_PURU As BPS_PURUDataTable
    
    Private tableBPS_USER As BPS_USERDataTable
    
    Private tableJ_KAISYA As J_KAISYADataTable
    
    Private tableJ_SYAIN As J_SYAINDataTable
    
    Private tableJ_SYAIN_YOTEI As J_SYAIN_YOTEIDataTable
    
    Private tableT_GENBA As T_GENBADataTable
    
    Private tableT_GENBA_YOTEI_S As T_GENBA_YOTEI_SDataTable
    
    Private tableT_KAISYA As T_KAISYADataTable
    
    Private tableT_TANTOU As T_TANTOUDataTable
    
    Private tableJ_DAY_KUBUN_MST As J_DAY_KUBUN_MSTDataTable
    
    Private tableJ_STATUS_MST As J_STATUS_MSTDataTable
    
    Private tableJ_SYAIN_STATUS As J_SYAIN_STATUSDataTable
    
    Private tableVIEW_SYAIN_ST As VIEW_SYAIN_STDataTable
    
    Private tableVIEW_GENBA_YOTEI As VIEW_GENBA_YOTEIDataTable
    
    Private tableVIEW_SYAIN_YOTEI As VIEW_SYAIN_YOTEIDataTable
    
    Private tableNITEI_MST As NITEI_MSTDataTable
    
    Private tableVIEW_GENBA_TANTOU As VIEW_GENBA_TANTOUDataTable
    
    Private tableVIEW_NITEI_NAME As VIEW_NITEI_NAMEDataTable
    
    Private tableJ_CAR As J_CARDataTable
    
    Private tableJ_CAR_YOTEI As J_CAR_YOTEIDataTable
    
    Private tableVIEW_NITEI_SYAIN_LIST As VIEW_NITEI_SYAIN_LISTDataTable
    
    Private tableJ_SYOHIN_MST As J_SYOHIN_MSTDataTable
    
    Private tableJ_SYOHIN_USE As J_SYOHIN_USEDataTable
    
    Private tableJ_BIHIN As J_BIHINDataTable
    
    Private tableJ_BIHIN_MOVE As J_BIHIN_MOVEDataTable
    
    Private tableN_BUAI As N_BUAIDataTable
    
    Private tableN_OTHER As N_OTHERDataTable
    
    Private tableVIEW_NITEI_ALL_LIST As VIEW_NITEI_ALL_LISTDataTable
    
    Private tableN_SEIKYU As N_SEIKYUDataTable
    
    Private tableN_SYOHIN As N_SYOHINDataTable
    
    Private tableZALREVAN_SYSTEM As ZALREVAN_SYSTEMDataTable
    
    Private tableVIEW_NITEI_CAR_LIST As VIEW_NITEI_CAR_LISTDataTable
    
    Private tableN_SITAUKE As N_SITAUKEDataTable
    
    Private tableT_GENBA_SYOHIN As T_GENBA_SYOHINDataTable
    
    Private tableDM_TMP As DM_TMPDataTable
    
    Private tableN_MEISAI As N_MEISAIDataTable
    
    Private tableVIEW_CAR_GENBA_LIST As VIEW_CAR_GENBA_LISTDataTable
    
    Private tableVIEW_SYAIN_GENBA_LIST As VIEW_SYAIN_GENBA_LISTDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context,false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BPS_GROUP() As BPS_GROUPDataTable
        Get
            Return Me.tableBPS_GROUP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BPS_PURU() As BPS_PURUDataTable
        Get
            Return Me.tableBPS_PURU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BPS_USER() As BPS_USERDataTable
        Get
            Return Me.tableBPS_USER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_KAISYA() As J_KAISYADataTable
        Get
            Return Me.tableJ_KAISYA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_SYAIN() As J_SYAINDataTable
        Get
            Return Me.tableJ_SYAIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_SYAIN_YOTEI() As J_SYAIN_YOTEIDataTable
        Get
            Return Me.tableJ_SYAIN_YOTEI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_GENBA() As T_GENBADataTable
        Get
            Return Me.tableT_GENBA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_GENBA_YOTEI_S() As T_GENBA_YOTEI_SDataTable
        Get
            Return Me.tableT_GENBA_YOTEI_S
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_KAISYA() As T_KAISYADataTable
        Get
            Return Me.tableT_KAISYA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_TANTOU() As T_TANTOUDataTable
        Get
            Return Me.tableT_TANTOU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_DAY_KUBUN_MST() As J_DAY_KUBUN_MSTDataTable
        Get
            Return Me.tableJ_DAY_KUBUN_MST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_STATUS_MST() As J_STATUS_MSTDataTable
        Get
            Return Me.tableJ_STATUS_MST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_SYAIN_STATUS() As J_SYAIN_STATUSDataTable
        Get
            Return Me.tableJ_SYAIN_STATUS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_SYAIN_ST() As VIEW_SYAIN_STDataTable
        Get
            Return Me.tableVIEW_SYAIN_ST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_GENBA_YOTEI() As VIEW_GENBA_YOTEIDataTable
        Get
            Return Me.tableVIEW_GENBA_YOTEI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_SYAIN_YOTEI() As VIEW_SYAIN_YOTEIDataTable
        Get
            Return Me.tableVIEW_SYAIN_YOTEI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NITEI_MST() As NITEI_MSTDataTable
        Get
            Return Me.tableNITEI_MST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_GENBA_TANTOU() As VIEW_GENBA_TANTOUDataTable
        Get
            Return Me.tableVIEW_GENBA_TANTOU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_NITEI_NAME() As VIEW_NITEI_NAMEDataTable
        Get
            Return Me.tableVIEW_NITEI_NAME
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_CAR() As J_CARDataTable
        Get
            Return Me.tableJ_CAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_CAR_YOTEI() As J_CAR_YOTEIDataTable
        Get
            Return Me.tableJ_CAR_YOTEI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_NITEI_SYAIN_LIST() As VIEW_NITEI_SYAIN_LISTDataTable
        Get
            Return Me.tableVIEW_NITEI_SYAIN_LIST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_SYOHIN_MST() As J_SYOHIN_MSTDataTable
        Get
            Return Me.tableJ_SYOHIN_MST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_SYOHIN_USE() As J_SYOHIN_USEDataTable
        Get
            Return Me.tableJ_SYOHIN_USE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_BIHIN() As J_BIHINDataTable
        Get
            Return Me.tableJ_BIHIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property J_BIHIN_MOVE() As J_BIHIN_MOVEDataTable
        Get
            Return Me.tableJ_BIHIN_MOVE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property N_BUAI() As N_BUAIDataTable
        Get
            Return Me.tableN_BUAI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property N_OTHER() As N_OTHERDataTable
        Get
            Return Me.tableN_OTHER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_NITEI_ALL_LIST() As VIEW_NITEI_ALL_LISTDataTable
        Get
            Return Me.tableVIEW_NITEI_ALL_LIST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property N_SEIKYU() As N_SEIKYUDataTable
        Get
            Return Me.tableN_SEIKYU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property N_SYOHIN() As N_SYOHINDataTable
        Get
            Return Me.tableN_SYOHIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ZALREVAN_SYSTEM() As ZALREVAN_SYSTEMDataTable
        Get
            Return Me.tableZALREVAN_SYSTEM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIEW_NITEI_CAR_LIST() As VIEW_NITEI_CAR_LISTDataTable
        Get
            Return Me.tableVIEW_NITEI_CAR_LIST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property N_SITAUKE() As N_SITAUKEDataTable
        Get
            Return Me.tableN_SITAUKE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_GENBA_SYOHIN() As T_GENBA_SYOHINDataTable
        Get
            Return Me.tableT_GENBA_SYOHIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DM_TMP() As DM_TMPDataTable
        Get
            Return Me.tableDM_TMP
        End Get
    End Property
    
End Class
