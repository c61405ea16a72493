Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_SYAIN_STDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIEW_SYAIN_ST"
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
        Public ReadOnly Property SYAIN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_SERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_FLG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIEW_SYAIN_STRow
            Get
                Return CType(Me.Rows(index),VIEW_SYAIN_STRow)
            End Get
        End Property
        
        Public Event VIEW_SYAIN_STRowChanging As VIEW_SYAIN_STRowChangeEventHandler
        
        Public Event VIEW_SYAIN_STRowChanged As VIEW_SYAIN_STRowChangeEventHandler
        
        Public Event VIEW_SYAIN_STRowDeleting As VIEW_SYAIN_STRowChangeEventHandler
        
        Public Event VIEW_SYAIN_STRowDeleted As VIEW_SYAIN_STRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_SYAIN_STRow(ByVal row As VIEW_SYAIN_STRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_SYAIN_STRow(ByVal SYAIN_CODE As String, ByVal SYAIN_NAME As String, ByVal ST_SERIAL As String, ByVal S_FLG As Boolean) As VIEW_SYAIN_STRow
            Dim rowVIEW_SYAIN_STRow As VIEW_SYAIN_STRow = CType(Me.NewRow,VIEW_SYAIN_STRow)
            Dim columnValuesArray() As Object = New Object() {SYAIN_CODE, SYAIN_NAME, ST_SERIAL, S_FLG}
            rowVIEW_SYAIN_STRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_SYAIN_STRow)
            Return rowVIEW_SYAIN_STRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_SYAIN_STDataTable = CType(MyBase.Clone,VIEW_SYAIN_STDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_SYAIN_STDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSYAIN_CODE = MyBase.Columns("SYAIN_CODE")
            Me.columnSYAIN_NAME = MyBase.Columns("SYAIN_NAME")
            Me.columnST_SERIAL = MyBase.Columns("ST_SERIAL")
            Me.columnS_FLG = MyBase.Columns("S_FLG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSYAIN_CODE = New Global.System.Data.DataColumn("SYAIN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_CODE)
            Me.columnSYAIN_NAME = New Global.System.Data.DataColumn("SYAIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_NAME)
            Me.columnST_SERIAL = New Global.System.Data.DataColumn("ST_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_SERIAL)
            Me.columnS_FLG = New Global.System.Data.DataColumn("S_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_FLG)
            Me.columnSYAIN_CODE.MaxLength = 20
            Me.columnSYAIN_NAME.MaxLength = 20
            Me.columnST_SERIAL.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIEW_SYAIN_STRow() As VIEW_SYAIN_STRow
            Return CType(Me.NewRow,VIEW_SYAIN_STRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIEW_SYAIN_STRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIEW_SYAIN_STRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIEW_SYAIN_STRowChanged(Me, New VIEW_SYAIN_STRowChangeEvent(CType(e.Row,VIEW_SYAIN_STRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIEW_SYAIN_STRowChanging(Me, New VIEW_SYAIN_STRowChangeEvent(CType(e.Row,VIEW_SYAIN_STRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIEW_SYAIN_STRowDeleted(Me, New VIEW_SYAIN_STRowChangeEvent(CType(e.Row,VIEW_SYAIN_STRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIEW_SYAIN_STRowDeleting(Me, New VIEW_SYAIN_STRowChangeEvent(CType(e.Row,VIEW_SYAIN_STRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIEW_SYAIN_STRow(ByVal row As VIEW_SYAIN_STRow)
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
            attribute2.FixedValue = "VIEW_SYAIN_STDataTable"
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
    Partial Public Class VIEW_GENBA_YOTEIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVIEW_B As Global.System.Data.DataColumn
        
        Private columnVIEW_S As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnGENBA_CODE As Global.System.Data.DataColumn
        
        Private columnGY_YOTEI_FLG1 As Global.System.Data.DataColumn
        
        Private columnGY_NINZU As Global.System.Data.DataColumn
        
        Private columnG_YOTEI_CODE As Global.System.Data.DataColumn
        
        Private columnGY_YOTEI_FLG2 As Global.System.Data.DataColumn
        
        Private columnGY_DAY_BIKOU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIEW_GENBA_YOTEI"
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
        Public ReadOnly Property VIEW_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAY_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_YOTEI_FLG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_YOTEI_FLG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_NINZUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_NINZU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G_YOTEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG_YOTEI_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_YOTEI_FLG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_YOTEI_FLG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_DAY_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_DAY_BIKOU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIEW_GENBA_YOTEIRow
            Get
                Return CType(Me.Rows(index),VIEW_GENBA_YOTEIRow)
            End Get
        End Property
        
        Public Event VIEW_GENBA_YOTEIRowChanging As VIEW_GENBA_YOTEIRowChangeEventHandler
        
        Public Event VIEW_GENBA_YOTEIRowChanged As VIEW_GENBA_YOTEIRowChangeEventHandler
        
        Public Event VIEW_GENBA_YOTEIRowDeleting As VIEW_GENBA_YOTEIRowChangeEventHandler
        
        Public Event VIEW_GENBA_YOTEIRowDeleted As VIEW_GENBA_YOTEIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_GENBA_YOTEIRow(ByVal row As VIEW_GENBA_YOTEIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_GENBA_YOTEIRow(ByVal VIEW_B As String, ByVal VIEW_S As String, ByVal DAY_CLASS As String, ByVal GENBA_CODE As String, ByVal GY_YOTEI_FLG1 As Boolean, ByVal GY_NINZU As Short, ByVal G_YOTEI_CODE As String, ByVal GY_YOTEI_FLG2 As String, ByVal GY_DAY_BIKOU As String) As VIEW_GENBA_YOTEIRow
            Dim rowVIEW_GENBA_YOTEIRow As VIEW_GENBA_YOTEIRow = CType(Me.NewRow,VIEW_GENBA_YOTEIRow)
            Dim columnValuesArray() As Object = New Object() {VIEW_B, VIEW_S, DAY_CLASS, GENBA_CODE, GY_YOTEI_FLG1, GY_NINZU, G_YOTEI_CODE, GY_YOTEI_FLG2, GY_DAY_BIKOU}
            rowVIEW_GENBA_YOTEIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_GENBA_YOTEIRow)
            Return rowVIEW_GENBA_YOTEIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_GENBA_YOTEIDataTable = CType(MyBase.Clone,VIEW_GENBA_YOTEIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_GENBA_YOTEIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVIEW_B = MyBase.Columns("VIEW_B")
            Me.columnVIEW_S = MyBase.Columns("VIEW_S")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnGENBA_CODE = MyBase.Columns("GENBA_CODE")
            Me.columnGY_YOTEI_FLG1 = MyBase.Columns("GY_YOTEI_FLG1")
            Me.columnGY_NINZU = MyBase.Columns("GY_NINZU")
            Me.columnG_YOTEI_CODE = MyBase.Columns("G_YOTEI_CODE")
            Me.columnGY_YOTEI_FLG2 = MyBase.Columns("GY_YOTEI_FLG2")
            Me.columnGY_DAY_BIKOU = MyBase.Columns("GY_DAY_BIKOU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVIEW_B = New Global.System.Data.DataColumn("VIEW_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_B)
            Me.columnVIEW_S = New Global.System.Data.DataColumn("VIEW_S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_S)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CLASS)
            Me.columnGENBA_CODE = New Global.System.Data.DataColumn("GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_CODE)
            Me.columnGY_YOTEI_FLG1 = New Global.System.Data.DataColumn("GY_YOTEI_FLG1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_YOTEI_FLG1)
            Me.columnGY_NINZU = New Global.System.Data.DataColumn("GY_NINZU", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_NINZU)
            Me.columnG_YOTEI_CODE = New Global.System.Data.DataColumn("G_YOTEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_YOTEI_CODE)
            Me.columnGY_YOTEI_FLG2 = New Global.System.Data.DataColumn("GY_YOTEI_FLG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_YOTEI_FLG2)
            Me.columnGY_DAY_BIKOU = New Global.System.Data.DataColumn("GY_DAY_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_DAY_BIKOU)
            Me.columnVIEW_B.MaxLength = 100
            Me.columnVIEW_S.MaxLength = 100
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnGENBA_CODE.MaxLength = 20
            Me.columnG_YOTEI_CODE.MaxLength = 20
            Me.columnGY_YOTEI_FLG2.MaxLength = 20
            Me.columnGY_DAY_BIKOU.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIEW_GENBA_YOTEIRow() As VIEW_GENBA_YOTEIRow
            Return CType(Me.NewRow,VIEW_GENBA_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIEW_GENBA_YOTEIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIEW_GENBA_YOTEIRow)
        End Function
        
    End Class
    
End Class
