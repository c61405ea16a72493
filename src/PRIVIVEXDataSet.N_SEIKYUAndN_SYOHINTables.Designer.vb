Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_SEIKYUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TANKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTANKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOSU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GOUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TORIHIKI_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUNRUIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUNRUI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAGYO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAGYO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sort1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSort1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sort2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSort2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As N_SEIKYURow
            Get
                Return CType(Me.Rows(index),N_SEIKYURow)
            End Get
        End Property
        
        Public Event N_SEIKYURowChanging As N_SEIKYURowChangeEventHandler
        
        Public Event N_SEIKYURowChanged As N_SEIKYURowChangeEventHandler
        
        Public Event N_SEIKYURowDeleting As N_SEIKYURowChangeEventHandler
        
        Public Event N_SEIKYURowDeleted As N_SEIKYURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddN_SEIKYURow(ByVal row As N_SEIKYURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddN_SEIKYURow(ByVal MAIN_KEY As String, ByVal RENBAN As Short, ByVal NITEI_CODE As String, ByVal TORIHIKI_CODE As String, ByVal GENBA_CODE As String, ByVal MOTO_CODE As String, ByVal ENTRY_DAY As Date, ByVal SET_DAY As String, ByVal DAY_CLASS As String, ByVal TIME_START As String, ByVal TIME_END As String, ByVal HIN_NAME As String, ByVal SAGYO As String, ByVal TANKA As Integer, ByVal KOSU As Integer, ByVal GOUKEI As Integer, ByVal TORIHIKI_NAME As String, ByVal GENBA_NAME As String, ByVal BUNRUI As String, ByVal SAGYO2 As String, ByVal Sort1 As Short, ByVal Sort2 As Short) As N_SEIKYURow
            Dim rowN_SEIKYURow As N_SEIKYURow = CType(Me.NewRow,N_SEIKYURow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MAIN_KEY, RENBAN, NITEI_CODE, TORIHIKI_CODE, GENBA_CODE, MOTO_CODE, ENTRY_DAY, SET_DAY, DAY_CLASS, TIME_START, TIME_END, HIN_NAME, SAGYO, TANKA, KOSU, GOUKEI, TORIHIKI_NAME, GENBA_NAME, BUNRUI, SAGYO2, Sort1, Sort2}
            rowN_SEIKYURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowN_SEIKYURow)
            Return rowN_SEIKYURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As N_SEIKYURow
            Return CType(Me.Rows.Find(New Object() {ID}),N_SEIKYURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As N_SEIKYUDataTable = CType(MyBase.Clone,N_SEIKYUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New N_SEIKYUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnMAIN_KEY = MyBase.Columns("MAIN_KEY")
            Me.columnRENBAN = MyBase.Columns("RENBAN")
            Me.columnNITEI_CODE = MyBase.Columns("NITEI_CODE")
            Me.columnTORIHIKI_CODE = MyBase.Columns("TORIHIKI_CODE")
            Me.columnGENBA_CODE = MyBase.Columns("GENBA_CODE")
            Me.columnMOTO_CODE = MyBase.Columns("MOTO_CODE")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnTIME_START = MyBase.Columns("TIME_START")
            Me.columnTIME_END = MyBase.Columns("TIME_END")
            Me.columnHIN_NAME = MyBase.Columns("HIN_NAME")
            Me.columnSAGYO = MyBase.Columns("SAGYO")
            Me.columnTANKA = MyBase.Columns("TANKA")
            Me.columnKOSU = MyBase.Columns("KOSU")
            Me.columnGOUKEI = MyBase.Columns("GOUKEI")
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnBUNRUI = MyBase.Columns("BUNRUI")
            Me.columnSAGYO2 = MyBase.Columns("SAGYO2")
            Me.columnSort1 = MyBase.Columns("Sort1")
            Me.columnSort2 = MyBase.Columns("Sort2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMAIN_KEY = New Global.System.Data.DataColumn("MAIN_KEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAIN_KEY)
            Me.columnRENBAN = New Global.System.Data.DataColumn("RENBAN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRENBAN)
            Me.columnNITEI_CODE = New Global.System.Data.DataColumn("NITEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNITEI_CODE)
            Me.columnTORIHIKI_CODE = New Global.System.Data.DataColumn("TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_CODE)
            Me.columnGENBA_CODE = New Global.System.Data.DataColumn("GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_CODE)
            Me.columnMOTO_CODE = New Global.System.Data.DataColumn("MOTO_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOTO_CODE)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnSET_DAY = New Global.System.Data.DataColumn("SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET_DAY)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CLASS)
            Me.columnTIME_START = New Global.System.Data.DataColumn("TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_START)
            Me.columnTIME_END = New Global.System.Data.DataColumn("TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_END)
            Me.columnHIN_NAME = New Global.System.Data.DataColumn("HIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHIN_NAME)
            Me.columnSAGYO = New Global.System.Data.DataColumn("SAGYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO)
            Me.columnTANKA = New Global.System.Data.DataColumn("TANKA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTANKA)
            Me.columnKOSU = New Global.System.Data.DataColumn("KOSU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOSU)
            Me.columnGOUKEI = New Global.System.Data.DataColumn("GOUKEI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOUKEI)
            Me.columnTORIHIKI_NAME = New Global.System.Data.DataColumn("TORIHIKI_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_NAME)
            Me.columnGENBA_NAME = New Global.System.Data.DataColumn("GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_NAME)
            Me.columnBUNRUI = New Global.System.Data.DataColumn("BUNRUI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUNRUI)
            Me.columnSAGYO2 = New Global.System.Data.DataColumn("SAGYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO2)
            Me.columnSort1 = New Global.System.Data.DataColumn("Sort1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSort1)
            Me.columnSort2 = New Global.System.Data.DataColumn("Sort2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSort2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnMAIN_KEY.MaxLength = 50
            Me.columnNITEI_CODE.MaxLength = 20
            Me.columnTORIHIKI_CODE.MaxLength = 20
            Me.columnGENBA_CODE.MaxLength = 20
            Me.columnMOTO_CODE.MaxLength = 20
            Me.columnSET_DAY.MaxLength = 10
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnTIME_START.MaxLength = 10
            Me.columnTIME_END.MaxLength = 10
            Me.columnHIN_NAME.MaxLength = 50
            Me.columnSAGYO.MaxLength = 50
            Me.columnTORIHIKI_NAME.MaxLength = 100
            Me.columnGENBA_NAME.MaxLength = 50
            Me.columnBUNRUI.MaxLength = 50
            Me.columnSAGYO2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewN_SEIKYURow() As N_SEIKYURow
            Return CType(Me.NewRow,N_SEIKYURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New N_SEIKYURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(N_SEIKYURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent N_SEIKYURowChanged(Me, New N_SEIKYURowChangeEvent(CType(e.Row,N_SEIKYURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent N_SEIKYURowChanging(Me, New N_SEIKYURowChangeEvent(CType(e.Row,N_SEIKYURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent N_SEIKYURowDeleted(Me, New N_SEIKYURowChangeEvent(CType(e.Row,N_SEIKYURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent N_SEIKYURowDeleting(Me, New N_SEIKYURowChangeEvent(CType(e.Row,N_SEIKYURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveN_SEIKYURow(ByVal row As N_SEIKYURow)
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
            attribute2.FixedValue = "N_SEIKYUDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class N_SYOHINDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNITEI_CODE As Global.System.Data.DataColumn
        
        Private columnSYOHIN_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnOYA As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnVIEW_ORDER As Global.System.Data.DataColumn
        
        Private columnSYOHIN_NAME As Global.System.Data.DataColumn
        
        Private columnSAGYO_NAME As Global.System.Data.DataColumn
        
        Private columnKOSU As Global.System.Data.DataColumn
        
        Private columnNINZU As Global.System.Data.DataColumn
        
        Private columnKOMENTO As Global.System.Data.DataColumn
        
        Private columnSAGYO_NAME2 As Global.System.Data.DataColumn
        
        Private columnSYASU As Global.System.Data.DataColumn
        
        Private columnCAR_CODE As Global.System.Data.DataColumn
        
        Private columnCAR_NO As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE_1 As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME_1 As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE_2 As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME_2 As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE_3 As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME_3 As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE_4 As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME_4 As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE_5 As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME_5 As Global.System.Data.DataColumn
        
        Private columnTIME_START As Global.System.Data.DataColumn
        
        Private columnTIME_END As Global.System.Data.DataColumn
        
        Private columnUKE_CODE As Global.System.Data.DataColumn
        
        Private columnUKE_NAME As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE_6 As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME_6 As Global.System.Data.DataColumn
        
        Private columnMONEY_KAI_TAN As Global.System.Data.DataColumn
        
        Private columnMONEY_URI_TAN As Global.System.Data.DataColumn
        
        Private columnMONEY_KAI_KIN As Global.System.Data.DataColumn
        
        Private columnMONEY_URI_KIN As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE_7 As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME_7 As Global.System.Data.DataColumn
        
        Public Event N_SYOHINRowChanging As N_SYOHINRowChangeEventHandler
        
        Public Event N_SYOHINRowChanged As N_SYOHINRowChangeEventHandler
        
        Public Event N_SYOHINRowDeleting As N_SYOHINRowChangeEventHandler
        
        Public Event N_SYOHINRowDeleted As N_SYOHINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "N_SYOHIN"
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
        Public ReadOnly Property NITEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNITEI_CODE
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
        Public ReadOnly Property KOSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOSU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NINZUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNINZU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAGYO_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAGYO_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYASUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYASU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAR_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_CODE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_NAME_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_CODE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_NAME_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_CODE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_NAME_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_CODE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE_4
            End Get
        End Property
        
    End Class
    
End Class
