Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PRIVIVEXDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PRIVIVEXDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBPS_GROUP = New BPS_GROUPDataTable()
        MyBase.Tables.Add(Me.tableBPS_GROUP)
        Me.tableBPS_PURU = New BPS_PURUDataTable()
        MyBase.Tables.Add(Me.tableBPS_PURU)
        Me.tableBPS_USER = New BPS_USERDataTable()
        MyBase.Tables.Add(Me.tableBPS_USER)
        Me.tableJ_KAISYA = New J_KAISYADataTable()
        MyBase.Tables.Add(Me.tableJ_KAISYA)
        Me.tableJ_SYAIN = New J_SYAINDataTable()
        MyBase.Tables.Add(Me.tableJ_SYAIN)
        Me.tableJ_SYAIN_YOTEI = New J_SYAIN_YOTEIDataTable()
        MyBase.Tables.Add(Me.tableJ_SYAIN_YOTEI)
        Me.tableT_GENBA = New T_GENBADataTable()
        MyBase.Tables.Add(Me.tableT_GENBA)
        Me.tableT_GENBA_YOTEI_S = New T_GENBA_YOTEI_SDataTable()
        MyBase.Tables.Add(Me.tableT_GENBA_YOTEI_S)
        Me.tableT_KAISYA = New T_KAISYADataTable()
        MyBase.Tables.Add(Me.tableT_KAISYA)
        Me.tableT_TANTOU = New T_TANTOUDataTable()
        MyBase.Tables.Add(Me.tableT_TANTOU)
        Me.tableJ_DAY_KUBUN_MST = New J_DAY_KUBUN_MSTDataTable()
        MyBase.Tables.Add(Me.tableJ_DAY_KUBUN_MST)
        Me.tableJ_STATUS_MST = New J_STATUS_MSTDataTable()
        MyBase.Tables.Add(Me.tableJ_STATUS_MST)
        Me.tableJ_SYAIN_STATUS = New J_SYAIN_STATUSDataTable()
        MyBase.Tables.Add(Me.tableJ_SYAIN_STATUS)
        Me.tableVIEW_SYAIN_ST = New VIEW_SYAIN_STDataTable()
        MyBase.Tables.Add(Me.tableVIEW_SYAIN_ST)
        Me.tableVIEW_GENBA_YOTEI = New VIEW_GENBA_YOTEIDataTable()
        MyBase.Tables.Add(Me.tableVIEW_GENBA_YOTEI)
        Me.tableVIEW_SYAIN_YOTEI = New VIEW_SYAIN_YOTEIDataTable()
        MyBase.Tables.Add(Me.tableVIEW_SYAIN_YOTEI)
        Me.tableNITEI_MST = New NITEI_MSTDataTable()
        MyBase.Tables.Add(Me.tableNITEI_MST)
        Me.tableVIEW_GENBA_TANTOU = New VIEW_GENBA_TANTOUDataTable()
        MyBase.Tables.Add(Me.tableVIEW_GENBA_TANTOU)
        Me.tableVIEW_NITEI_NAME = New VIEW_NITEI_NAMEDataTable()
        MyBase.Tables.Add(Me.tableVIEW_NITEI_NAME)
        Me.tableJ_CAR = New J_CARDataTable()
        MyBase.Tables.Add(Me.tableJ_CAR)
        Me.tableJ_CAR_YOTEI = New J_CAR_YOTEIDataTable()
        MyBase.Tables.Add(Me.tableJ_CAR_YOTEI)
        Me.tableVIEW_NITEI_SYAIN_LIST = New VIEW_NITEI_SYAIN_LISTDataTable()
        MyBase.Tables.Add(Me.tableVIEW_NITEI_SYAIN_LIST)
        Me.tableJ_SYOHIN_MST = New J_SYOHIN_MSTDataTable()
        MyBase.Tables.Add(Me.tableJ_SYOHIN_MST)
        Me.tableJ_SYOHIN_USE = New J_SYOHIN_USEDataTable()
        MyBase.Tables.Add(Me.tableJ_SYOHIN_USE)
        Me.tableJ_BIHIN = New J_BIHINDataTable()
        MyBase.Tables.Add(Me.tableJ_BIHIN)
        Me.tableJ_BIHIN_MOVE = New J_BIHIN_MOVEDataTable()
        MyBase.Tables.Add(Me.tableJ_BIHIN_MOVE)
        Me.tableN_BUAI = New N_BUAIDataTable()
        MyBase.Tables.Add(Me.tableN_BUAI)
        Me.tableN_OTHER = New N_OTHERDataTable()
        MyBase.Tables.Add(Me.tableN_OTHER)
        Me.tableVIEW_NITEI_ALL_LIST = New VIEW_NITEI_ALL_LISTDataTable()
        MyBase.Tables.Add(Me.tableVIEW_NITEI_ALL_LIST)
        Me.tableN_SEIKYU = New N_SEIKYUDataTable()
        MyBase.Tables.Add(Me.tableN_SEIKYU)
        Me.tableN_SYOHIN = New N_SYOHINDataTable()
        MyBase.Tables.Add(Me.tableN_SYOHIN)
        Me.tableZALREVAN_SYSTEM = New ZALREVAN_SYSTEMDataTable()
        MyBase.Tables.Add(Me.tableZALREVAN_SYSTEM)
        Me.tableVIEW_NITEI_CAR_LIST = New VIEW_NITEI_CAR_LISTDataTable()
        MyBase.Tables.Add(Me.tableVIEW_NITEI_CAR_LIST)
        Me.tableN_SITAUKE = New N_SITAUKEDataTable()
        MyBase.Tables.Add(Me.tableN_SITAUKE)
        Me.tableT_GENBA_SYOHIN = New T_GENBA_SYOHINDataTable()
        MyBase.Tables.Add(Me.tableT_GENBA_SYOHIN)
        Me.tableDM_TMP = New DM_TMPDataTable()
        MyBase.Tables.Add(Me.tableDM_TMP)
        Me.tableN_MEISAI = New N_MEISAIDataTable()
        MyBase.Tables.Add(Me.tableN_MEISAI)
        Me.tableVIEW_CAR_GENBA_LIST = New VIEW_CAR_GENBA_LISTDataTable()
        MyBase.Tables.Add(Me.tableVIEW_CAR_GENBA_LIST)
        Me.tableVIEW_SYAIN_GENBA_LIST = New VIEW_SYAIN_GENBA_LISTDataTable()
        MyBase.Tables.Add(Me.tableVIEW_SYAIN_GENBA_LIST)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBPS_GROUP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBPS_PURU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBPS_USER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_KAISYA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_SYAIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_SYAIN_YOTEI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_GENBA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_GENBA_YOTEI_S() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_KAISYA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_TANTOU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_DAY_KUBUN_MST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_STATUS_MST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_SYAIN_STATUS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_SYAIN_ST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_GENBA_YOTEI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_SYAIN_YOTEI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNITEI_MST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_GENBA_TANTOU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_NITEI_NAME() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_CAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_CAR_YOTEI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_NITEI_SYAIN_LIST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_SYOHIN_MST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_SYOHIN_USE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_BIHIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJ_BIHIN_MOVE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeN_BUAI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeN_OTHER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_NITEI_ALL_LIST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeN_SEIKYU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeN_SYOHIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeZALREVAN_SYSTEM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_NITEI_CAR_LIST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeN_SITAUKE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT_GENBA_SYOHIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDM_TMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeN_MEISAI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_CAR_GENBA_LIST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW_SYAIN_GENBA_LIST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PRIVIVEXDataSet = New PRIVIVEXDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BPS_GROUPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnUSR_GROUP As Global.System.Data.DataColumn
        
        Private columnRESBOSNAME2 As Global.System.Data.DataColumn
        
        Private columnBOSNAME2_Flg As Global.System.Data.DataColumn
        
        Private columnBOSNAME1 As Global.System.Data.DataColumn
        
        Private columnBOSNAME1_Flg As Global.System.Data.DataColumn
        
        Private columnRESNAME As Global.System.Data.DataColumn
        
        Private columnUSER_SERIAL As Global.System.Data.DataColumn
        
        Private columnUSR_ID As Global.System.Data.DataColumn
        
        Private columnHistory_Flg As Global.System.Data.DataColumn
        
        Private columnDivision_Flg As Global.System.Data.DataColumn
        
        Private columnENTRYDAY As Global.System.Data.DataColumn
        
        Private columnWRITE_NAME As Global.System.Data.DataColumn
        
        Private columnWRITE_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BPS_GROUP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USR_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSR_GROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RESBOSNAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESBOSNAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BOSNAME2_FlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOSNAME2_Flg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BOSNAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOSNAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BOSNAME1_FlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOSNAME1_Flg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RESNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USER_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_SERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USR_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSR_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property History_FlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistory_Flg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Division_FlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivision_Flg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTRYDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRYDAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WRITE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWRITE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WRITE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWRITE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BPS_GROUPRow
            Get
                Return CType(Me.Rows(index),BPS_GROUPRow)
            End Get
        End Property
        
        Public Event BPS_GROUPRowChanging As BPS_GROUPRowChangeEventHandler
        
        Public Event BPS_GROUPRowChanged As BPS_GROUPRowChangeEventHandler
        
        Public Event BPS_GROUPRowDeleting As BPS_GROUPRowChangeEventHandler
        
        Public Event BPS_GROUPRowDeleted As BPS_GROUPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBPS_GROUPRow(ByVal row As BPS_GROUPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBPS_GROUPRow( _
                    ByVal USR_GROUP As String,  _
                    ByVal RESBOSNAME2 As String,  _
                    ByVal BOSNAME2_Flg As String,  _
                    ByVal BOSNAME1 As String,  _
                    ByVal BOSNAME1_Flg As String,  _
                    ByVal RESNAME As String,  _
                    ByVal USER_SERIAL As String,  _
                    ByVal USR_ID As String,  _
                    ByVal History_Flg As String,  _
                    ByVal Division_Flg As String,  _
                    ByVal ENTRYDAY As Date,  _
                    ByVal WRITE_NAME As String,  _
                    ByVal WRITE_ID As String) As BPS_GROUPRow
            Dim rowBPS_GROUPRow As BPS_GROUPRow = CType(Me.NewRow,BPS_GROUPRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, USR_GROUP, RESBOSNAME2, BOSNAME2_Flg, BOSNAME1, BOSNAME1_Flg, RESNAME, USER_SERIAL, USR_ID, History_Flg, Division_Flg, ENTRYDAY, WRITE_NAME, WRITE_ID}
            rowBPS_GROUPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBPS_GROUPRow)
            Return rowBPS_GROUPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As BPS_GROUPRow
            Return CType(Me.Rows.Find(New Object() {ID}),BPS_GROUPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BPS_GROUPDataTable = CType(MyBase.Clone,BPS_GROUPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BPS_GROUPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnUSR_GROUP = MyBase.Columns("USR_GROUP")
            Me.columnRESBOSNAME2 = MyBase.Columns("RESBOSNAME2")
            Me.columnBOSNAME2_Flg = MyBase.Columns("BOSNAME2_Flg")
            Me.columnBOSNAME1 = MyBase.Columns("BOSNAME1")
            Me.columnBOSNAME1_Flg = MyBase.Columns("BOSNAME1_Flg")
            Me.columnRESNAME = MyBase.Columns("RESNAME")
            Me.columnUSER_SERIAL = MyBase.Columns("USER_SERIAL")
            Me.columnUSR_ID = MyBase.Columns("USR_ID")
            Me.columnHistory_Flg = MyBase.Columns("History_Flg")
            Me.columnDivision_Flg = MyBase.Columns("Division_Flg")
            Me.columnENTRYDAY = MyBase.Columns("ENTRYDAY")
            Me.columnWRITE_NAME = MyBase.Columns("WRITE_NAME")
            Me.columnWRITE_ID = MyBase.Columns("WRITE_ID")
        End Sub
        
    End Class
    
End Class
