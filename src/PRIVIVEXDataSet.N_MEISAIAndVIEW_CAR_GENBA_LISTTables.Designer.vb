Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_MEISAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As N_MEISAIDataTable = CType(MyBase.Clone,N_MEISAIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New N_MEISAIDataTable()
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
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnTIME_START = MyBase.Columns("TIME_START")
            Me.columnTIME_END = MyBase.Columns("TIME_END")
            Me.columnBUNRUI = MyBase.Columns("BUNRUI")
            Me.columnHIN_NAME = MyBase.Columns("HIN_NAME")
            Me.columnSAGYO = MyBase.Columns("SAGYO")
            Me.columnSAGYO2 = MyBase.Columns("SAGYO2")
            Me.columnMONEY_KAI = MyBase.Columns("MONEY_KAI")
            Me.columnZANGYO_TIME = MyBase.Columns("ZANGYO_TIME")
            Me.columnJITU_KAI_Zan = MyBase.Columns("JITU_KAI_Zan")
            Me.columnCHIKOKU_TIME = MyBase.Columns("CHIKOKU_TIME")
            Me.columnJITU_KAI_Cikoku = MyBase.Columns("JITU_KAI_Cikoku")
            Me.columnJITU__Add_NAME = MyBase.Columns("JITU__Add_NAME")
            Me.columnJITU_KAI_Add = MyBase.Columns("JITU_KAI_Add")
            Me.columnGOUKEI = MyBase.Columns("GOUKEI")
            Me.columnSYAIN_NAME = MyBase.Columns("SYAIN_NAME")
            Me.columnSort1 = MyBase.Columns("Sort1")
            Me.columnSort2 = MyBase.Columns("Sort2")
            Me.columnKOSU = MyBase.Columns("KOSU")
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
            Me.columnTORIHIKI_NAME = New Global.System.Data.DataColumn("TORIHIKI_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_NAME)
            Me.columnGENBA_NAME = New Global.System.Data.DataColumn("GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_NAME)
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
            Me.columnBUNRUI = New Global.System.Data.DataColumn("BUNRUI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUNRUI)
            Me.columnHIN_NAME = New Global.System.Data.DataColumn("HIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHIN_NAME)
            Me.columnSAGYO = New Global.System.Data.DataColumn("SAGYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO)
            Me.columnSAGYO2 = New Global.System.Data.DataColumn("SAGYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO2)
            Me.columnMONEY_KAI = New Global.System.Data.DataColumn("MONEY_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_KAI)
            Me.columnZANGYO_TIME = New Global.System.Data.DataColumn("ZANGYO_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZANGYO_TIME)
            Me.columnJITU_KAI_Zan = New Global.System.Data.DataColumn("JITU_KAI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_KAI_Zan)
            Me.columnCHIKOKU_TIME = New Global.System.Data.DataColumn("CHIKOKU_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHIKOKU_TIME)
            Me.columnJITU_KAI_Cikoku = New Global.System.Data.DataColumn("JITU_KAI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_KAI_Cikoku)
            Me.columnJITU__Add_NAME = New Global.System.Data.DataColumn("JITU__Add_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU__Add_NAME)
            Me.columnJITU_KAI_Add = New Global.System.Data.DataColumn("JITU_KAI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_KAI_Add)
            Me.columnGOUKEI = New Global.System.Data.DataColumn("GOUKEI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOUKEI)
            Me.columnSYAIN_NAME = New Global.System.Data.DataColumn("SYAIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_NAME)
            Me.columnSort1 = New Global.System.Data.DataColumn("Sort1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSort1)
            Me.columnSort2 = New Global.System.Data.DataColumn("Sort2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSort2)
            Me.columnKOSU = New Global.System.Data.DataColumn("KOSU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOSU)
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
            Me.columnTORIHIKI_NAME.MaxLength = 100
            Me.columnGENBA_NAME.MaxLength = 50
            Me.columnSET_DAY.MaxLength = 10
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnTIME_START.MaxLength = 10
            Me.columnTIME_END.MaxLength = 10
            Me.columnBUNRUI.MaxLength = 50
            Me.columnHIN_NAME.MaxLength = 50
            Me.columnSAGYO.MaxLength = 50
            Me.columnSAGYO2.MaxLength = 50
            Me.columnZANGYO_TIME.MaxLength = 10
            Me.columnCHIKOKU_TIME.MaxLength = 10
            Me.columnJITU__Add_NAME.MaxLength = 50
            Me.columnSYAIN_NAME.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewN_MEISAIRow() As N_MEISAIRow
            Return CType(Me.NewRow,N_MEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New N_MEISAIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(N_MEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent N_MEISAIRowChanged(Me, New N_MEISAIRowChangeEvent(CType(e.Row,N_MEISAIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent N_MEISAIRowChanging(Me, New N_MEISAIRowChangeEvent(CType(e.Row,N_MEISAIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent N_MEISAIRowDeleted(Me, New N_MEISAIRowChangeEvent(CType(e.Row,N_MEISAIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent N_MEISAIRowDeleting(Me, New N_MEISAIRowChangeEvent(CType(e.Row,N_MEISAIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveN_MEISAIRow(ByVal row As N_MEISAIRow)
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
            attribute2.FixedValue = "N_MEISAIDataTable"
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
    Partial Public Class VIEW_CAR_GENBA_LISTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCAR_CODE As Global.System.Data.DataColumn
        
        Private columnCAR_TYPE As Global.System.Data.DataColumn
        
        Private columnCAR_NO As Global.System.Data.DataColumn
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
        Private columnSY_DAY_CLASS As Global.System.Data.DataColumn
        
        Private columnN_TIME_START As Global.System.Data.DataColumn
        
        Private columnN_TIME_END As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_NAME As Global.System.Data.DataColumn
        
        Private columnGENBA_NAME As Global.System.Data.DataColumn
        
        Private columnSY_YOTEI_FLG1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIEW_CAR_GENBA_LIST"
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
        Public ReadOnly Property CAR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAR_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAR_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SET_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSET_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SY_DAY_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_DAY_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_TIME_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_TIME_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_TIME_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_TIME_END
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
        Public ReadOnly Property SY_YOTEI_FLG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_YOTEI_FLG1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIEW_CAR_GENBA_LISTRow
            Get
                Return CType(Me.Rows(index),VIEW_CAR_GENBA_LISTRow)
            End Get
        End Property
        
        Public Event VIEW_CAR_GENBA_LISTRowChanging As VIEW_CAR_GENBA_LISTRowChangeEventHandler
        
        Public Event VIEW_CAR_GENBA_LISTRowChanged As VIEW_CAR_GENBA_LISTRowChangeEventHandler
        
        Public Event VIEW_CAR_GENBA_LISTRowDeleting As VIEW_CAR_GENBA_LISTRowChangeEventHandler
        
        Public Event VIEW_CAR_GENBA_LISTRowDeleted As VIEW_CAR_GENBA_LISTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_CAR_GENBA_LISTRow(ByVal row As VIEW_CAR_GENBA_LISTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_CAR_GENBA_LISTRow(ByVal CAR_CODE As String, ByVal CAR_TYPE As String, ByVal CAR_NO As String, ByVal SET_DAY As String, ByVal SY_DAY_CLASS As String, ByVal N_TIME_START As String, ByVal N_TIME_END As String, ByVal TORIHIKI_NAME As String, ByVal GENBA_NAME As String, ByVal SY_YOTEI_FLG1 As Boolean) As VIEW_CAR_GENBA_LISTRow
            Dim rowVIEW_CAR_GENBA_LISTRow As VIEW_CAR_GENBA_LISTRow = CType(Me.NewRow,VIEW_CAR_GENBA_LISTRow)
            Dim columnValuesArray() As Object = New Object() {CAR_CODE, CAR_TYPE, CAR_NO, SET_DAY, SY_DAY_CLASS, N_TIME_START, N_TIME_END, TORIHIKI_NAME, GENBA_NAME, SY_YOTEI_FLG1}
            rowVIEW_CAR_GENBA_LISTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_CAR_GENBA_LISTRow)
            Return rowVIEW_CAR_GENBA_LISTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_CAR_GENBA_LISTDataTable = CType(MyBase.Clone,VIEW_CAR_GENBA_LISTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_CAR_GENBA_LISTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCAR_CODE = MyBase.Columns("CAR_CODE")
            Me.columnCAR_TYPE = MyBase.Columns("CAR_TYPE")
            Me.columnCAR_NO = MyBase.Columns("CAR_NO")
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnSY_DAY_CLASS = MyBase.Columns("SY_DAY_CLASS")
            Me.columnN_TIME_START = MyBase.Columns("N_TIME_START")
            Me.columnN_TIME_END = MyBase.Columns("N_TIME_END")
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnSY_YOTEI_FLG1 = MyBase.Columns("SY_YOTEI_FLG1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCAR_CODE = New Global.System.Data.DataColumn("CAR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_CODE)
            Me.columnCAR_TYPE = New Global.System.Data.DataColumn("CAR_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_TYPE)
            Me.columnCAR_NO = New Global.System.Data.DataColumn("CAR_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_NO)
            Me.columnSET_DAY = New Global.System.Data.DataColumn("SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET_DAY)
            Me.columnSY_DAY_CLASS = New Global.System.Data.DataColumn("SY_DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_DAY_CLASS)
            Me.columnN_TIME_START = New Global.System.Data.DataColumn("N_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_START)
            Me.columnN_TIME_END = New Global.System.Data.DataColumn("N_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_END)
            Me.columnTORIHIKI_NAME = New Global.System.Data.DataColumn("TORIHIKI_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_NAME)
            Me.columnGENBA_NAME = New Global.System.Data.DataColumn("GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_NAME)
            Me.columnSY_YOTEI_FLG1 = New Global.System.Data.DataColumn("SY_YOTEI_FLG1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_YOTEI_FLG1)
            Me.columnCAR_CODE.MaxLength = 20
            Me.columnCAR_TYPE.MaxLength = 30
            Me.columnCAR_NO.MaxLength = 30
            Me.columnSET_DAY.MaxLength = 10
            Me.columnSY_DAY_CLASS.MaxLength = 20
            Me.columnN_TIME_START.MaxLength = 20
            Me.columnN_TIME_END.MaxLength = 20
            Me.columnTORIHIKI_NAME.MaxLength = 250
            Me.columnGENBA_NAME.MaxLength = 50
        End Sub
        
    End Class
    
End Class
