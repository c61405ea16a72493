Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NITEI_MSTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "NITEI_MSTDataTable"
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
    Partial Public Class VIEW_GENBA_TANTOUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnGENBA_CODE As Global.System.Data.DataColumn
        
        Private columnGENBA_NAME As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_TANTOU_NAME As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_TANTOU_FURI As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_TANTOU_KEITAI As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_TANTOU_KEITAI_MAIL As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_1_TANTOU_NAME As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_1_TANTOU_FURI As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_1_TANTOU_KEITAI As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_1_TANTOU_KEITAI_MAIL As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_2_TANTOU_NAME As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_2_TANTOU_FURI As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_2_TANTOU_KEITAI As Global.System.Data.DataColumn
        
        Private columnT_TANTOU_2_TANTOU_KEITAI_MAIL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIEW_GENBA_TANTOU"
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
        Public ReadOnly Property TORIHIKI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_TANTOU_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_TANTOU_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_TANTOU_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_TANTOU_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_TANTOU_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_TANTOU_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_TANTOU_KEITAI_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_TANTOU_KEITAI_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_1_TANTOU_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_1_TANTOU_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_1_TANTOU_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_1_TANTOU_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_1_TANTOU_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_1_TANTOU_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_1_TANTOU_KEITAI_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_1_TANTOU_KEITAI_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_2_TANTOU_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_2_TANTOU_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_2_TANTOU_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_2_TANTOU_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_2_TANTOU_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_2_TANTOU_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_TANTOU_2_TANTOU_KEITAI_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_TANTOU_2_TANTOU_KEITAI_MAIL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIEW_GENBA_TANTOURow
            Get
                Return CType(Me.Rows(index),VIEW_GENBA_TANTOURow)
            End Get
        End Property
        
        Public Event VIEW_GENBA_TANTOURowChanging As VIEW_GENBA_TANTOURowChangeEventHandler
        
        Public Event VIEW_GENBA_TANTOURowChanged As VIEW_GENBA_TANTOURowChangeEventHandler
        
        Public Event VIEW_GENBA_TANTOURowDeleting As VIEW_GENBA_TANTOURowChangeEventHandler
        
        Public Event VIEW_GENBA_TANTOURowDeleted As VIEW_GENBA_TANTOURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_GENBA_TANTOURow(ByVal row As VIEW_GENBA_TANTOURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_GENBA_TANTOURow( _
                    ByVal TORIHIKI_CODE As String,  _
                    ByVal GENBA_CODE As String,  _
                    ByVal GENBA_NAME As String,  _
                    ByVal T_TANTOU_TANTOU_NAME As String,  _
                    ByVal T_TANTOU_TANTOU_FURI As String,  _
                    ByVal T_TANTOU_TANTOU_KEITAI As String,  _
                    ByVal T_TANTOU_TANTOU_KEITAI_MAIL As String,  _
                    ByVal T_TANTOU_1_TANTOU_NAME As String,  _
                    ByVal T_TANTOU_1_TANTOU_FURI As String,  _
                    ByVal T_TANTOU_1_TANTOU_KEITAI As String,  _
                    ByVal T_TANTOU_1_TANTOU_KEITAI_MAIL As String,  _
                    ByVal T_TANTOU_2_TANTOU_NAME As String,  _
                    ByVal T_TANTOU_2_TANTOU_FURI As String,  _
                    ByVal T_TANTOU_2_TANTOU_KEITAI As String,  _
                    ByVal T_TANTOU_2_TANTOU_KEITAI_MAIL As String) As VIEW_GENBA_TANTOURow
            Dim rowVIEW_GENBA_TANTOURow As VIEW_GENBA_TANTOURow = CType(Me.NewRow,VIEW_GENBA_TANTOURow)
            Dim columnValuesArray() As Object = New Object() {TORIHIKI_CODE, GENBA_CODE, GENBA_NAME, T_TANTOU_TANTOU_NAME, T_TANTOU_TANTOU_FURI, T_TANTOU_TANTOU_KEITAI, T_TANTOU_TANTOU_KEITAI_MAIL, T_TANTOU_1_TANTOU_NAME, T_TANTOU_1_TANTOU_FURI, T_TANTOU_1_TANTOU_KEITAI, T_TANTOU_1_TANTOU_KEITAI_MAIL, T_TANTOU_2_TANTOU_NAME, T_TANTOU_2_TANTOU_FURI, T_TANTOU_2_TANTOU_KEITAI, T_TANTOU_2_TANTOU_KEITAI_MAIL}
            rowVIEW_GENBA_TANTOURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_GENBA_TANTOURow)
            Return rowVIEW_GENBA_TANTOURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_GENBA_TANTOUDataTable = CType(MyBase.Clone,VIEW_GENBA_TANTOUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_GENBA_TANTOUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTORIHIKI_CODE = MyBase.Columns("TORIHIKI_CODE")
            Me.columnGENBA_CODE = MyBase.Columns("GENBA_CODE")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnT_TANTOU_TANTOU_NAME = MyBase.Columns("T_TANTOU_TANTOU_NAME")
            Me.columnT_TANTOU_TANTOU_FURI = MyBase.Columns("T_TANTOU_TANTOU_FURI")
            Me.columnT_TANTOU_TANTOU_KEITAI = MyBase.Columns("T_TANTOU_TANTOU_KEITAI")
            Me.columnT_TANTOU_TANTOU_KEITAI_MAIL = MyBase.Columns("T_TANTOU_TANTOU_KEITAI_MAIL")
            Me.columnT_TANTOU_1_TANTOU_NAME = MyBase.Columns("T_TANTOU_1_TANTOU_NAME")
            Me.columnT_TANTOU_1_TANTOU_FURI = MyBase.Columns("T_TANTOU_1_TANTOU_FURI")
            Me.columnT_TANTOU_1_TANTOU_KEITAI = MyBase.Columns("T_TANTOU_1_TANTOU_KEITAI")
            Me.columnT_TANTOU_1_TANTOU_KEITAI_MAIL = MyBase.Columns("T_TANTOU_1_TANTOU_KEITAI_MAIL")
            Me.columnT_TANTOU_2_TANTOU_NAME = MyBase.Columns("T_TANTOU_2_TANTOU_NAME")
            Me.columnT_TANTOU_2_TANTOU_FURI = MyBase.Columns("T_TANTOU_2_TANTOU_FURI")
            Me.columnT_TANTOU_2_TANTOU_KEITAI = MyBase.Columns("T_TANTOU_2_TANTOU_KEITAI")
            Me.columnT_TANTOU_2_TANTOU_KEITAI_MAIL = MyBase.Columns("T_TANTOU_2_TANTOU_KEITAI_MAIL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTORIHIKI_CODE = New Global.System.Data.DataColumn("TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_CODE)
            Me.columnGENBA_CODE = New Global.System.Data.DataColumn("GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_CODE)
            Me.columnGENBA_NAME = New Global.System.Data.DataColumn("GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_NAME)
            Me.columnT_TANTOU_TANTOU_NAME = New Global.System.Data.DataColumn("T_TANTOU_TANTOU_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_TANTOU_NAME)
            Me.columnT_TANTOU_TANTOU_FURI = New Global.System.Data.DataColumn("T_TANTOU_TANTOU_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_TANTOU_FURI)
            Me.columnT_TANTOU_TANTOU_KEITAI = New Global.System.Data.DataColumn("T_TANTOU_TANTOU_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_TANTOU_KEITAI)
            Me.columnT_TANTOU_TANTOU_KEITAI_MAIL = New Global.System.Data.DataColumn("T_TANTOU_TANTOU_KEITAI_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_TANTOU_KEITAI_MAIL)
            Me.columnT_TANTOU_1_TANTOU_NAME = New Global.System.Data.DataColumn("T_TANTOU_1_TANTOU_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_1_TANTOU_NAME)
            Me.columnT_TANTOU_1_TANTOU_FURI = New Global.System.Data.DataColumn("T_TANTOU_1_TANTOU_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_1_TANTOU_FURI)
            Me.columnT_TANTOU_1_TANTOU_KEITAI = New Global.System.Data.DataColumn("T_TANTOU_1_TANTOU_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_1_TANTOU_KEITAI)
            Me.columnT_TANTOU_1_TANTOU_KEITAI_MAIL = New Global.System.Data.DataColumn("T_TANTOU_1_TANTOU_KEITAI_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_1_TANTOU_KEITAI_MAIL)
            Me.columnT_TANTOU_2_TANTOU_NAME = New Global.System.Data.DataColumn("T_TANTOU_2_TANTOU_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_2_TANTOU_NAME)
            Me.columnT_TANTOU_2_TANTOU_FURI = New Global.System.Data.DataColumn("T_TANTOU_2_TANTOU_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_2_TANTOU_FURI)
            Me.columnT_TANTOU_2_TANTOU_KEITAI = New Global.System.Data.DataColumn("T_TANTOU_2_TANTOU_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_2_TANTOU_KEITAI)
            Me.columnT_TANTOU_2_TANTOU_KEITAI_MAIL = New Global.System.Data.DataColumn("T_TANTOU_2_TANTOU_KEITAI_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_TANTOU_2_TANTOU_KEITAI_MAIL)
            Me.columnTORIHIKI_CODE.MaxLength = 50
            Me.columnGENBA_CODE.MaxLength = 20
            Me.columnGENBA_NAME.MaxLength = 50
            Me.columnT_TANTOU_TANTOU_NAME.MaxLength = 20
            Me.columnT_TANTOU_TANTOU_FURI.MaxLength = 20
            Me.columnT_TANTOU_TANTOU_KEITAI.MaxLength = 20
            Me.columnT_TANTOU_TANTOU_KEITAI_MAIL.MaxLength = 50
            Me.columnT_TANTOU_1_TANTOU_NAME.MaxLength = 20
            Me.columnT_TANTOU_1_TANTOU_FURI.MaxLength = 20
            Me.columnT_TANTOU_1_TANTOU_KEITAI.MaxLength = 20
            Me.columnT_TANTOU_1_TANTOU_KEITAI_MAIL.MaxLength = 50
            Me.columnT_TANTOU_2_TANTOU_NAME.MaxLength = 20
            Me.columnT_TANTOU_2_TANTOU_FURI.MaxLength = 20
            Me.columnT_TANTOU_2_TANTOU_KEITAI.MaxLength = 20
            Me.columnT_TANTOU_2_TANTOU_KEITAI_MAIL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIEW_GENBA_TANTOURow() As VIEW_GENBA_TANTOURow
            Return CType(Me.NewRow,VIEW_GENBA_TANTOURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIEW_GENBA_TANTOURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIEW_GENBA_TANTOURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VIEW_GENBA_TANTOURowChangedEvent) Is Nothing) Then
                RaiseEvent VIEW_GENBA_TANTOURowChanged(Me, New VIEW_GENBA_TANTOURowChangeEvent(CType(e.Row,VIEW_GENBA_TANTOURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VIEW_GENBA_TANTOURowChangingEvent) Is Nothing) Then
                RaiseEvent VIEW_GENBA_TANTOURowChanging(Me, New VIEW_GENBA_TANTOURowChangeEvent(CType(e.Row,VIEW_GENBA_TANTOURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VIEW_GENBA_TANTOURowDeletedEvent) Is Nothing) Then
                RaiseEvent VIEW_GENBA_TANTOURowDeleted(Me, New VIEW_GENBA_TANTOURowChangeEvent(CType(e.Row,VIEW_GENBA_TANTOURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VIEW_GENBA_TANTOURowDeletingEvent) Is Nothing) Then
                RaiseEvent VIEW_GENBA_TANTOURowDeleting(Me, New VIEW_GENBA_TANTOURowChangeEvent(CType(e.Row,VIEW_GENBA_TANTOURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIEW_GENBA_TANTOURow(ByVal row As VIEW_GENBA_TANTOURow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
