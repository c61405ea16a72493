Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_GENBA_YOTEIDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIEW_GENBA_YOTEIRowChanged(Me, New VIEW_GENBA_YOTEIRowChangeEvent(CType(e.Row,VIEW_GENBA_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIEW_GENBA_YOTEIRowChanging(Me, New VIEW_GENBA_YOTEIRowChangeEvent(CType(e.Row,VIEW_GENBA_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIEW_GENBA_YOTEIRowDeleted(Me, New VIEW_GENBA_YOTEIRowChangeEvent(CType(e.Row,VIEW_GENBA_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIEW_GENBA_YOTEIRowDeleting(Me, New VIEW_GENBA_YOTEIRowChangeEvent(CType(e.Row,VIEW_GENBA_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIEW_GENBA_YOTEIRow(ByVal row As VIEW_GENBA_YOTEIRow)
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
            attribute2.FixedValue = "VIEW_GENBA_YOTEIDataTable"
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
    Partial Public Class VIEW_SYAIN_YOTEIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
        Private columnVIEW_B As Global.System.Data.DataColumn
        
        Private columnVIEW_S As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE As Global.System.Data.DataColumn
        
        Private columnS_YOTEI_CODE As Global.System.Data.DataColumn
        
        Private columnSY_YOTEI_FLG1 As Global.System.Data.DataColumn
        
        Private columnSY_YOTEI_FLG2 As Global.System.Data.DataColumn
        
        Private columnSY_DAY_BIKOU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIEW_SYAIN_YOTEI"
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
        Public ReadOnly Property SET_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSET_DAY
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
        Public ReadOnly Property DAY_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_YOTEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_YOTEI_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SY_YOTEI_FLG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_YOTEI_FLG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SY_YOTEI_FLG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_YOTEI_FLG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SY_DAY_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_DAY_BIKOU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIEW_SYAIN_YOTEIRow
            Get
                Return CType(Me.Rows(index),VIEW_SYAIN_YOTEIRow)
            End Get
        End Property
        
        Public Event VIEW_SYAIN_YOTEIRowChanging As VIEW_SYAIN_YOTEIRowChangeEventHandler
        
        Public Event VIEW_SYAIN_YOTEIRowChanged As VIEW_SYAIN_YOTEIRowChangeEventHandler
        
        Public Event VIEW_SYAIN_YOTEIRowDeleting As VIEW_SYAIN_YOTEIRowChangeEventHandler
        
        Public Event VIEW_SYAIN_YOTEIRowDeleted As VIEW_SYAIN_YOTEIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_SYAIN_YOTEIRow(ByVal row As VIEW_SYAIN_YOTEIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_SYAIN_YOTEIRow(ByVal SET_DAY As String, ByVal VIEW_B As String, ByVal VIEW_S As String, ByVal DAY_CLASS As String, ByVal SYAIN_CODE As String, ByVal S_YOTEI_CODE As String, ByVal SY_YOTEI_FLG1 As Boolean, ByVal SY_YOTEI_FLG2 As String, ByVal SY_DAY_BIKOU As String) As VIEW_SYAIN_YOTEIRow
            Dim rowVIEW_SYAIN_YOTEIRow As VIEW_SYAIN_YOTEIRow = CType(Me.NewRow,VIEW_SYAIN_YOTEIRow)
            Dim columnValuesArray() As Object = New Object() {SET_DAY, VIEW_B, VIEW_S, DAY_CLASS, SYAIN_CODE, S_YOTEI_CODE, SY_YOTEI_FLG1, SY_YOTEI_FLG2, SY_DAY_BIKOU}
            rowVIEW_SYAIN_YOTEIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_SYAIN_YOTEIRow)
            Return rowVIEW_SYAIN_YOTEIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_SYAIN_YOTEIDataTable = CType(MyBase.Clone,VIEW_SYAIN_YOTEIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_SYAIN_YOTEIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnVIEW_B = MyBase.Columns("VIEW_B")
            Me.columnVIEW_S = MyBase.Columns("VIEW_S")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnSYAIN_CODE = MyBase.Columns("SYAIN_CODE")
            Me.columnS_YOTEI_CODE = MyBase.Columns("S_YOTEI_CODE")
            Me.columnSY_YOTEI_FLG1 = MyBase.Columns("SY_YOTEI_FLG1")
            Me.columnSY_YOTEI_FLG2 = MyBase.Columns("SY_YOTEI_FLG2")
            Me.columnSY_DAY_BIKOU = MyBase.Columns("SY_DAY_BIKOU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSET_DAY = New Global.System.Data.DataColumn("SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET_DAY)
            Me.columnVIEW_B = New Global.System.Data.DataColumn("VIEW_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_B)
            Me.columnVIEW_S = New Global.System.Data.DataColumn("VIEW_S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_S)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CLASS)
            Me.columnSYAIN_CODE = New Global.System.Data.DataColumn("SYAIN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_CODE)
            Me.columnS_YOTEI_CODE = New Global.System.Data.DataColumn("S_YOTEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_YOTEI_CODE)
            Me.columnSY_YOTEI_FLG1 = New Global.System.Data.DataColumn("SY_YOTEI_FLG1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_YOTEI_FLG1)
            Me.columnSY_YOTEI_FLG2 = New Global.System.Data.DataColumn("SY_YOTEI_FLG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_YOTEI_FLG2)
            Me.columnSY_DAY_BIKOU = New Global.System.Data.DataColumn("SY_DAY_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_DAY_BIKOU)
            Me.columnSET_DAY.MaxLength = 10
            Me.columnVIEW_B.MaxLength = 100
            Me.columnVIEW_S.MaxLength = 100
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnSYAIN_CODE.MaxLength = 20
            Me.columnS_YOTEI_CODE.MaxLength = 20
            Me.columnSY_YOTEI_FLG2.MaxLength = 20
            Me.columnSY_DAY_BIKOU.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIEW_SYAIN_YOTEIRow() As VIEW_SYAIN_YOTEIRow
            Return CType(Me.NewRow,VIEW_SYAIN_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIEW_SYAIN_YOTEIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIEW_SYAIN_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIEW_SYAIN_YOTEIRowChanged(Me, New VIEW_SYAIN_YOTEIRowChangeEvent(CType(e.Row,VIEW_SYAIN_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIEW_SYAIN_YOTEIRowChanging(Me, New VIEW_SYAIN_YOTEIRowChangeEvent(CType(e.Row,VIEW_SYAIN_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIEW_SYAIN_YOTEIRowDeleted(Me, New VIEW_SYAIN_YOTEIRowChangeEvent(CType(e.Row,VIEW_SYAIN_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIEW_SYAIN_YOTEIRowDeleting(Me, New VIEW_SYAIN_YOTEIRowChangeEvent(CType(e.Row,VIEW_SYAIN_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIEW_SYAIN_YOTEIRow(ByVal row As VIEW_SYAIN_YOTEIRow)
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
            attribute2.FixedValue = "VIEW_SYAIN_YOTEIDataTable"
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
    Partial Public Class NITEI_MSTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNITEI_CODE As Global.System.Data.DataColumn
        
        Private columnN_SET_DAY As Global.System.Data.DataColumn
        
        Private columnN_DAY_CLASS As Global.System.Data.DataColumn
        
        Private columnN_TORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnN_GENBA_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnN_GENBA_JYUSYO As Global.System.Data.DataColumn
        
        Private columnN_SYUGOU_JYUSYO As Global.System.Data.DataColumn
        
        Private columnN_YOTEI_NINZU_Cnt As Global.System.Data.DataColumn
        
        Private columnN_YOTEI_CAR_Cnt As Global.System.Data.DataColumn
        
        Private columnN_GENBA_BIKOU As Global.System.Data.DataColumn
        
        Private columnGENBA_END_FLG As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_END_FLG As Global.System.Data.DataColumn
        
        Private columnSYAIN_END_FLG As Global.System.Data.DataColumn
        
        Private columnNG_TANTOU_NAME1 As Global.System.Data.DataColumn
        
        Private columnNG_TANTOU_NAME2 As Global.System.Data.DataColumn
        
        Private columnNG_TANTOU_NAME3 As Global.System.Data.DataColumn
        
        Private columnN_TIME_START As Global.System.Data.DataColumn
        
        Private columnN_TIME_END As Global.System.Data.DataColumn
        
        Private columnSEIKYU_KOMENTO As Global.System.Data.DataColumn
        
        Private columnSEIKYU_KINGAKU As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_SEIKYU_FLG As Global.System.Data.DataColumn
        
        Private columnGENBA_NAME As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_NAME As Global.System.Data.DataColumn
        
        Private columnEND_STATE As Global.System.Data.DataColumn
        
        Private columnSIHARAI_KINGAKU As Global.System.Data.DataColumn
        
        Public Event NITEI_MSTRowChanging As NITEI_MSTRowChangeEventHandler
        
        Public Event NITEI_MSTRowChanged As NITEI_MSTRowChangeEventHandler
        
        Public Event NITEI_MSTRowDeleting As NITEI_MSTRowChangeEventHandler
        
        Public Event NITEI_MSTRowDeleted As NITEI_MSTRowChangeEventHandler
        
    End Class
    
End Class
