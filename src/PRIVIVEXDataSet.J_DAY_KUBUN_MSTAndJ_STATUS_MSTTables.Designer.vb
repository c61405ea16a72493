Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_DAY_KUBUN_MSTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_ORDER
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As J_DAY_KUBUN_MSTRow
            Get
                Return CType(Me.Rows(index),J_DAY_KUBUN_MSTRow)
            End Get
        End Property
        
        Public Event J_DAY_KUBUN_MSTRowChanging As J_DAY_KUBUN_MSTRowChangeEventHandler
        
        Public Event J_DAY_KUBUN_MSTRowChanged As J_DAY_KUBUN_MSTRowChangeEventHandler
        
        Public Event J_DAY_KUBUN_MSTRowDeleting As J_DAY_KUBUN_MSTRowChangeEventHandler
        
        Public Event J_DAY_KUBUN_MSTRowDeleted As J_DAY_KUBUN_MSTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_DAY_KUBUN_MSTRow(ByVal row As J_DAY_KUBUN_MSTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_DAY_KUBUN_MSTRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal DAY_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal DAY_CLASS As String,  _
                    ByVal DAY_BIKOU As String,  _
                    ByVal VIEW_ORDER As String) As J_DAY_KUBUN_MSTRow
            Dim rowJ_DAY_KUBUN_MSTRow As J_DAY_KUBUN_MSTRow = CType(Me.NewRow,J_DAY_KUBUN_MSTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, DAY_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, DAY_CLASS, DAY_BIKOU, VIEW_ORDER}
            rowJ_DAY_KUBUN_MSTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_DAY_KUBUN_MSTRow)
            Return rowJ_DAY_KUBUN_MSTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_DAY_KUBUN_MSTRow
            Return CType(Me.Rows.Find(New Object() {ID}),J_DAY_KUBUN_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_DAY_KUBUN_MSTDataTable = CType(MyBase.Clone,J_DAY_KUBUN_MSTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_DAY_KUBUN_MSTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnDAY_CODE = MyBase.Columns("DAY_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnDAY_BIKOU = MyBase.Columns("DAY_BIKOU")
            Me.columnVIEW_ORDER = MyBase.Columns("VIEW_ORDER")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnDAY_CODE = New Global.System.Data.DataColumn("DAY_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CLASS)
            Me.columnDAY_BIKOU = New Global.System.Data.DataColumn("DAY_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_BIKOU)
            Me.columnVIEW_ORDER = New Global.System.Data.DataColumn("VIEW_ORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_ORDER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnDAY_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnDAY_BIKOU.MaxLength = 200
            Me.columnVIEW_ORDER.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_DAY_KUBUN_MSTRow() As J_DAY_KUBUN_MSTRow
            Return CType(Me.NewRow,J_DAY_KUBUN_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_DAY_KUBUN_MSTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_DAY_KUBUN_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.J_DAY_KUBUN_MSTRowChangedEvent) Is Nothing) Then
                RaiseEvent J_DAY_KUBUN_MSTRowChanged(Me, New J_DAY_KUBUN_MSTRowChangeEvent(CType(e.Row,J_DAY_KUBUN_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.J_DAY_KUBUN_MSTRowChangingEvent) Is Nothing) Then
                RaiseEvent J_DAY_KUBUN_MSTRowChanging(Me, New J_DAY_KUBUN_MSTRowChangeEvent(CType(e.Row,J_DAY_KUBUN_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.J_DAY_KUBUN_MSTRowDeletedEvent) Is Nothing) Then
                RaiseEvent J_DAY_KUBUN_MSTRowDeleted(Me, New J_DAY_KUBUN_MSTRowChangeEvent(CType(e.Row,J_DAY_KUBUN_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.J_DAY_KUBUN_MSTRowDeletingEvent) Is Nothing) Then
                RaiseEvent J_DAY_KUBUN_MSTRowDeleting(Me, New J_DAY_KUBUN_MSTRowChangeEvent(CType(e.Row,J_DAY_KUBUN_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_DAY_KUBUN_MSTRow(ByVal row As J_DAY_KUBUN_MSTRow)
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
            attribute2.FixedValue = "J_DAY_KUBUN_MSTDataTable"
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
    Partial Public Class J_STATUS_MSTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnST_SERIAL As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRYDAY As Global.System.Data.DataColumn
        
        Private columnWrite_Serial As Global.System.Data.DataColumn
        
        Private columnCLASS_B As Global.System.Data.DataColumn
        
        Private columnCLASS_S As Global.System.Data.DataColumn
        
        Private columnVIEW_ORDER As Global.System.Data.DataColumn
        
        Private columnVIEW_B As Global.System.Data.DataColumn
        
        Private columnVIEW_S As Global.System.Data.DataColumn
        
        Private columnTIME_START As Global.System.Data.DataColumn
        
        Private columnTIME_END As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "J_STATUS_MST"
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
        Public ReadOnly Property ST_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_SERIAL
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
        Public ReadOnly Property ENTRYDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRYDAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Write_SerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrite_Serial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASS_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASS_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS_S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_ORDER
            End Get
        End Property
        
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
        Public ReadOnly Property TIME_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIME_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_END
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As J_STATUS_MSTRow
            Get
                Return CType(Me.Rows(index),J_STATUS_MSTRow)
            End Get
        End Property
        
        Public Event J_STATUS_MSTRowChanging As J_STATUS_MSTRowChangeEventHandler
        
        Public Event J_STATUS_MSTRowChanged As J_STATUS_MSTRowChangeEventHandler
        
        Public Event J_STATUS_MSTRowDeleting As J_STATUS_MSTRowChangeEventHandler
        
        Public Event J_STATUS_MSTRowDeleted As J_STATUS_MSTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_STATUS_MSTRow(ByVal row As J_STATUS_MSTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_STATUS_MSTRow( _
                    ByVal ST_SERIAL As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRYDAY As Date,  _
                    ByVal Write_Serial As String,  _
                    ByVal CLASS_B As String,  _
                    ByVal CLASS_S As String,  _
                    ByVal VIEW_ORDER As String,  _
                    ByVal VIEW_B As String,  _
                    ByVal VIEW_S As String,  _
                    ByVal TIME_START As String,  _
                    ByVal TIME_END As String) As J_STATUS_MSTRow
            Dim rowJ_STATUS_MSTRow As J_STATUS_MSTRow = CType(Me.NewRow,J_STATUS_MSTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ST_SERIAL, HISTORY_FLG, DIVISION_FLG, ENTRYDAY, Write_Serial, CLASS_B, CLASS_S, VIEW_ORDER, VIEW_B, VIEW_S, TIME_START, TIME_END}
            rowJ_STATUS_MSTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_STATUS_MSTRow)
            Return rowJ_STATUS_MSTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_STATUS_MSTRow
            Return CType(Me.Rows.Find(New Object() {ID}),J_STATUS_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_STATUS_MSTDataTable = CType(MyBase.Clone,J_STATUS_MSTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_STATUS_MSTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnST_SERIAL = MyBase.Columns("ST_SERIAL")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRYDAY = MyBase.Columns("ENTRYDAY")
            Me.columnWrite_Serial = MyBase.Columns("Write_Serial")
            Me.columnCLASS_B = MyBase.Columns("CLASS_B")
            Me.columnCLASS_S = MyBase.Columns("CLASS_S")
            Me.columnVIEW_ORDER = MyBase.Columns("VIEW_ORDER")
            Me.columnVIEW_B = MyBase.Columns("VIEW_B")
            Me.columnVIEW_S = MyBase.Columns("VIEW_S")
            Me.columnTIME_START = MyBase.Columns("TIME_START")
            Me.columnTIME_END = MyBase.Columns("TIME_END")
        End Sub
        
    End Class
    
End Class
