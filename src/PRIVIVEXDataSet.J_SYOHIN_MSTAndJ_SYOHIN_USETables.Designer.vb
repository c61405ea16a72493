Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYOHIN_MSTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As J_SYOHIN_MSTRow
            Get
                Return CType(Me.Rows(index),J_SYOHIN_MSTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_SYOHIN_MSTRow(ByVal row As J_SYOHIN_MSTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_SYOHIN_MSTRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal SYOHIN_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal OYA As String,  _
                    ByVal OYA_CODE As String,  _
                    ByVal DAY_CLASS As String,  _
                    ByVal SYOHIN_NAME As String,  _
                    ByVal SAGYO_NAME As String,  _
                    ByVal MONEY_KAI As Integer,  _
                    ByVal MONEY_URI As Integer,  _
                    ByVal VIEW_ORDER As Short,  _
                    ByVal MONEY_KAI_Zan As Integer,  _
                    ByVal MONEY_URI_Zan As Integer,  _
                    ByVal MONEY_KAI_Cikoku As Integer,  _
                    ByVal MONEY_URI_Cikoku As Integer,  _
                    ByVal DEF_S_TIME As String,  _
                    ByVal DEF_E_TIME As String,  _
                    ByVal DEF_KOUSOKU_TIME As String,  _
                    ByVal SYOHIN_Flg As Boolean,  _
                    ByVal SAGYO_NAME2 As String,  _
                    ByVal BUAI_Flg As Boolean,  _
                    ByVal DEF_Yasumi_TIME As String,  _
                    ByVal MONEY_KAI_CyakuCyusi As Integer,  _
                    ByVal MONEY_URI_CyakuCyusi As Integer,  _
                    ByVal TYPE_S As String) As J_SYOHIN_MSTRow
            Dim rowJ_SYOHIN_MSTRow As J_SYOHIN_MSTRow = CType(Me.NewRow,J_SYOHIN_MSTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, SYOHIN_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, OYA, OYA_CODE, DAY_CLASS, SYOHIN_NAME, SAGYO_NAME, MONEY_KAI, MONEY_URI, VIEW_ORDER, MONEY_KAI_Zan, MONEY_URI_Zan, MONEY_KAI_Cikoku, MONEY_URI_Cikoku, DEF_S_TIME, DEF_E_TIME, DEF_KOUSOKU_TIME, SYOHIN_Flg, SAGYO_NAME2, BUAI_Flg, DEF_Yasumi_TIME, MONEY_KAI_CyakuCyusi, MONEY_URI_CyakuCyusi, TYPE_S}
            rowJ_SYOHIN_MSTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_SYOHIN_MSTRow)
            Return rowJ_SYOHIN_MSTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_SYOHIN_MSTRow
            Return CType(Me.Rows.Find(New Object() {ID}),J_SYOHIN_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_SYOHIN_MSTDataTable = CType(MyBase.Clone,J_SYOHIN_MSTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_SYOHIN_MSTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnSYOHIN_CODE = MyBase.Columns("SYOHIN_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnOYA = MyBase.Columns("OYA")
            Me.columnOYA_CODE = MyBase.Columns("OYA_CODE")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnSYOHIN_NAME = MyBase.Columns("SYOHIN_NAME")
            Me.columnSAGYO_NAME = MyBase.Columns("SAGYO_NAME")
            Me.columnMONEY_KAI = MyBase.Columns("MONEY_KAI")
            Me.columnMONEY_URI = MyBase.Columns("MONEY_URI")
            Me.columnVIEW_ORDER = MyBase.Columns("VIEW_ORDER")
            Me.columnMONEY_KAI_Zan = MyBase.Columns("MONEY_KAI_Zan")
            Me.columnMONEY_URI_Zan = MyBase.Columns("MONEY_URI_Zan")
            Me.columnMONEY_KAI_Cikoku = MyBase.Columns("MONEY_KAI_Cikoku")
            Me.columnMONEY_URI_Cikoku = MyBase.Columns("MONEY_URI_Cikoku")
            Me.columnDEF_S_TIME = MyBase.Columns("DEF_S_TIME")
            Me.columnDEF_E_TIME = MyBase.Columns("DEF_E_TIME")
            Me.columnDEF_KOUSOKU_TIME = MyBase.Columns("DEF_KOUSOKU_TIME")
            Me.columnSYOHIN_Flg = MyBase.Columns("SYOHIN_Flg")
            Me.columnSAGYO_NAME2 = MyBase.Columns("SAGYO_NAME2")
            Me.columnBUAI_Flg = MyBase.Columns("BUAI_Flg")
            Me.columnDEF_Yasumi_TIME = MyBase.Columns("DEF_Yasumi_TIME")
            Me.columnMONEY_KAI_CyakuCyusi = MyBase.Columns("MONEY_KAI_CyakuCyusi")
            Me.columnMONEY_URI_CyakuCyusi = MyBase.Columns("MONEY_URI_CyakuCyusi")
            Me.columnTYPE_S = MyBase.Columns("TYPE_S")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnSYOHIN_CODE = New Global.System.Data.DataColumn("SYOHIN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYOHIN_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnOYA = New Global.System.Data.DataColumn("OYA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOYA)
            Me.columnOYA_CODE = New Global.System.Data.DataColumn("OYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOYA_CODE)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CLASS)
            Me.columnSYOHIN_NAME = New Global.System.Data.DataColumn("SYOHIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYOHIN_NAME)
            Me.columnSAGYO_NAME = New Global.System.Data.DataColumn("SAGYO_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO_NAME)
            Me.columnMONEY_KAI = New Global.System.Data.DataColumn("MONEY_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_KAI)
            Me.columnMONEY_URI = New Global.System.Data.DataColumn("MONEY_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_URI)
            Me.columnVIEW_ORDER = New Global.System.Data.DataColumn("VIEW_ORDER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_ORDER)
            Me.columnMONEY_KAI_Zan = New Global.System.Data.DataColumn("MONEY_KAI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_KAI_Zan)
            Me.columnMONEY_URI_Zan = New Global.System.Data.DataColumn("MONEY_URI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_URI_Zan)
            Me.columnMONEY_KAI_Cikoku = New Global.System.Data.DataColumn("MONEY_KAI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_KAI_Cikoku)
            Me.columnMONEY_URI_Cikoku = New Global.System.Data.DataColumn("MONEY_URI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_URI_Cikoku)
            Me.columnDEF_S_TIME = New Global.System.Data.DataColumn("DEF_S_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_S_TIME)
            Me.columnDEF_E_TIME = New Global.System.Data.DataColumn("DEF_E_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_E_TIME)
            Me.columnDEF_KOUSOKU_TIME = New Global.System.Data.DataColumn("DEF_KOUSOKU_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_KOUSOKU_TIME)
            Me.columnSYOHIN_Flg = New Global.System.Data.DataColumn("SYOHIN_Flg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYOHIN_Flg)
            Me.columnSAGYO_NAME2 = New Global.System.Data.DataColumn("SAGYO_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO_NAME2)
            Me.columnBUAI_Flg = New Global.System.Data.DataColumn("BUAI_Flg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_Flg)
            Me.columnDEF_Yasumi_TIME = New Global.System.Data.DataColumn("DEF_Yasumi_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_Yasumi_TIME)
            Me.columnMONEY_KAI_CyakuCyusi = New Global.System.Data.DataColumn("MONEY_KAI_CyakuCyusi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_KAI_CyakuCyusi)
            Me.columnMONEY_URI_CyakuCyusi = New Global.System.Data.DataColumn("MONEY_URI_CyakuCyusi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_URI_CyakuCyusi)
            Me.columnTYPE_S = New Global.System.Data.DataColumn("TYPE_S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_S)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnSYOHIN_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnOYA.MaxLength = 20
            Me.columnOYA_CODE.MaxLength = 20
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnSYOHIN_NAME.MaxLength = 50
            Me.columnSAGYO_NAME.MaxLength = 50
            Me.columnDEF_S_TIME.MaxLength = 5
            Me.columnDEF_E_TIME.MaxLength = 5
            Me.columnDEF_KOUSOKU_TIME.MaxLength = 5
            Me.columnSAGYO_NAME2.MaxLength = 50
            Me.columnDEF_Yasumi_TIME.MaxLength = 5
            Me.columnTYPE_S.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_SYOHIN_MSTRow() As J_SYOHIN_MSTRow
            Return CType(Me.NewRow,J_SYOHIN_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_SYOHIN_MSTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_SYOHIN_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.J_SYOHIN_MSTRowChangedEvent) Is Nothing) Then
                RaiseEvent J_SYOHIN_MSTRowChanged(Me, New J_SYOHIN_MSTRowChangeEvent(CType(e.Row,J_SYOHIN_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.J_SYOHIN_MSTRowChangingEvent) Is Nothing) Then
                RaiseEvent J_SYOHIN_MSTRowChanging(Me, New J_SYOHIN_MSTRowChangeEvent(CType(e.Row,J_SYOHIN_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.J_SYOHIN_MSTRowDeletedEvent) Is Nothing) Then
                RaiseEvent J_SYOHIN_MSTRowDeleted(Me, New J_SYOHIN_MSTRowChangeEvent(CType(e.Row,J_SYOHIN_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.J_SYOHIN_MSTRowDeletingEvent) Is Nothing) Then
                RaiseEvent J_SYOHIN_MSTRowDeleting(Me, New J_SYOHIN_MSTRowChangeEvent(CType(e.Row,J_SYOHIN_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_SYOHIN_MSTRow(ByVal row As J_SYOHIN_MSTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PRIVIVEXDataSet = New PRIVIVEXDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "J_SYOHIN_MSTDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_SYOHIN_USEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnSYOHIN_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnOYA As Global.System.Data.DataColumn
        
        Private columnOYA_CODE As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnVIEW_ORDER As Global.System.Data.DataColumn
        
        Private columnSYOHIN_NAME As Global.System.Data.DataColumn
        
        Private columnSAGYO_NAME As Global.System.Data.DataColumn
        
        Private columnMONEY_KAI As Global.System.Data.DataColumn
        
        Private columnMONEY_URI As Global.System.Data.DataColumn
        
        Private columnMONEY_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnMONEY_URI_Zan As Global.System.Data.DataColumn
        
        Private columnMONEY_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnMONEY_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnDEF_S_TIME As Global.System.Data.DataColumn
        
        Private columnDEF_E_TIME As Global.System.Data.DataColumn
        
        Private columnDEF_KOUSOKU_TIME As Global.System.Data.DataColumn
        
        Private columnSAGYO_NAME2 As Global.System.Data.DataColumn
        
        Private columnBUAI_Flg As Global.System.Data.DataColumn
        
        Private columnDEF_Yasumi_TIME As Global.System.Data.DataColumn
        
        Private columnMONEY_KAI_CyakuCyusi As Global.System.Data.DataColumn
        
        Private columnMONEY_URI_CyakuCyusi As Global.System.Data.DataColumn
        
        Private columnTYPE_S As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "J_SYOHIN_USE"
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
        Public ReadOnly Property JISYA_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISYA_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYOHIN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYOHIN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HISTORY_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHISTORY_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVISION_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVISION_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTRY_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRY_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHANGE_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHANGE_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OYAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOYA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OYA_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOYA_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAY_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYOHIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYOHIN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAGYO_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAGYO_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONEY_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONEY_URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_URI
            End Get
        End Property
        
    End Class
    
End Class
