Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_GENBADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveT_GENBARow(ByVal row As T_GENBARow)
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
            attribute2.FixedValue = "T_GENBADataTable"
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
    Partial Public Class T_GENBA_YOTEI_SDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnGENBA_CODE As Global.System.Data.DataColumn
        
        Private columnG_YOTEI_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnGY_YOUBI As Global.System.Data.DataColumn
        
        Private columnGY_DAY_CLASS As Global.System.Data.DataColumn
        
        Private columnGY_YOTEI_FLG1 As Global.System.Data.DataColumn
        
        Private columnGY_YOTEI_FLG2 As Global.System.Data.DataColumn
        
        Private columnGY_DAY_BIKOU As Global.System.Data.DataColumn
        
        Private columnGY_NINZU As Global.System.Data.DataColumn
        
        Private columnVIEW_ORDER1 As Global.System.Data.DataColumn
        
        Private columnVIEW_ORDER2 As Global.System.Data.DataColumn
        
        Private columnGY_TIME_START As Global.System.Data.DataColumn
        
        Private columnGY_TIME_END As Global.System.Data.DataColumn
        
        Private columnGY_YOTEI_NINZU_Cnt As Global.System.Data.DataColumn
        
        Private columnGY_YOTEI_CAR_Cnt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_GENBA_YOTEI_S"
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
        Public ReadOnly Property GENBA_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G_YOTEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG_YOTEI_CODE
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
        Public ReadOnly Property GY_YOUBIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_YOUBI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_DAY_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_DAY_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_YOTEI_FLG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_YOTEI_FLG1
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_NINZUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_NINZU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_ORDER1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_ORDER1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_ORDER2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_ORDER2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_TIME_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_TIME_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_TIME_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_TIME_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_YOTEI_NINZU_CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_YOTEI_NINZU_Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GY_YOTEI_CAR_CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGY_YOTEI_CAR_Cnt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_GENBA_YOTEI_SRow
            Get
                Return CType(Me.Rows(index),T_GENBA_YOTEI_SRow)
            End Get
        End Property
        
        Public Event T_GENBA_YOTEI_SRowChanging As T_GENBA_YOTEI_SRowChangeEventHandler
        
        Public Event T_GENBA_YOTEI_SRowChanged As T_GENBA_YOTEI_SRowChangeEventHandler
        
        Public Event T_GENBA_YOTEI_SRowDeleting As T_GENBA_YOTEI_SRowChangeEventHandler
        
        Public Event T_GENBA_YOTEI_SRowDeleted As T_GENBA_YOTEI_SRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT_GENBA_YOTEI_SRow(ByVal row As T_GENBA_YOTEI_SRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT_GENBA_YOTEI_SRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal GENBA_CODE As String,  _
                    ByVal G_YOTEI_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal GY_YOUBI As String,  _
                    ByVal GY_DAY_CLASS As String,  _
                    ByVal GY_YOTEI_FLG1 As String,  _
                    ByVal GY_YOTEI_FLG2 As String,  _
                    ByVal GY_DAY_BIKOU As String,  _
                    ByVal GY_NINZU As Short,  _
                    ByVal VIEW_ORDER1 As Integer,  _
                    ByVal VIEW_ORDER2 As Integer,  _
                    ByVal GY_TIME_START As String,  _
                    ByVal GY_TIME_END As String,  _
                    ByVal GY_YOTEI_NINZU_Cnt As Short,  _
                    ByVal GY_YOTEI_CAR_Cnt As Short) As T_GENBA_YOTEI_SRow
            Dim rowT_GENBA_YOTEI_SRow As T_GENBA_YOTEI_SRow = CType(Me.NewRow,T_GENBA_YOTEI_SRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, GENBA_CODE, G_YOTEI_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, GY_YOUBI, GY_DAY_CLASS, GY_YOTEI_FLG1, GY_YOTEI_FLG2, GY_DAY_BIKOU, GY_NINZU, VIEW_ORDER1, VIEW_ORDER2, GY_TIME_START, GY_TIME_END, GY_YOTEI_NINZU_Cnt, GY_YOTEI_CAR_Cnt}
            rowT_GENBA_YOTEI_SRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_GENBA_YOTEI_SRow)
            Return rowT_GENBA_YOTEI_SRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As T_GENBA_YOTEI_SRow
            Return CType(Me.Rows.Find(New Object() {ID}),T_GENBA_YOTEI_SRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_GENBA_YOTEI_SDataTable = CType(MyBase.Clone,T_GENBA_YOTEI_SDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_GENBA_YOTEI_SDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnGENBA_CODE = MyBase.Columns("GENBA_CODE")
            Me.columnG_YOTEI_CODE = MyBase.Columns("G_YOTEI_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnGY_YOUBI = MyBase.Columns("GY_YOUBI")
            Me.columnGY_DAY_CLASS = MyBase.Columns("GY_DAY_CLASS")
            Me.columnGY_YOTEI_FLG1 = MyBase.Columns("GY_YOTEI_FLG1")
            Me.columnGY_YOTEI_FLG2 = MyBase.Columns("GY_YOTEI_FLG2")
            Me.columnGY_DAY_BIKOU = MyBase.Columns("GY_DAY_BIKOU")
            Me.columnGY_NINZU = MyBase.Columns("GY_NINZU")
            Me.columnVIEW_ORDER1 = MyBase.Columns("VIEW_ORDER1")
            Me.columnVIEW_ORDER2 = MyBase.Columns("VIEW_ORDER2")
            Me.columnGY_TIME_START = MyBase.Columns("GY_TIME_START")
            Me.columnGY_TIME_END = MyBase.Columns("GY_TIME_END")
            Me.columnGY_YOTEI_NINZU_Cnt = MyBase.Columns("GY_YOTEI_NINZU_Cnt")
            Me.columnGY_YOTEI_CAR_Cnt = MyBase.Columns("GY_YOTEI_CAR_Cnt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnGENBA_CODE = New Global.System.Data.DataColumn("GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_CODE)
            Me.columnG_YOTEI_CODE = New Global.System.Data.DataColumn("G_YOTEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_YOTEI_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnGY_YOUBI = New Global.System.Data.DataColumn("GY_YOUBI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_YOUBI)
            Me.columnGY_DAY_CLASS = New Global.System.Data.DataColumn("GY_DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_DAY_CLASS)
            Me.columnGY_YOTEI_FLG1 = New Global.System.Data.DataColumn("GY_YOTEI_FLG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_YOTEI_FLG1)
            Me.columnGY_YOTEI_FLG2 = New Global.System.Data.DataColumn("GY_YOTEI_FLG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_YOTEI_FLG2)
            Me.columnGY_DAY_BIKOU = New Global.System.Data.DataColumn("GY_DAY_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_DAY_BIKOU)
            Me.columnGY_NINZU = New Global.System.Data.DataColumn("GY_NINZU", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_NINZU)
            Me.columnVIEW_ORDER1 = New Global.System.Data.DataColumn("VIEW_ORDER1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_ORDER1)
            Me.columnVIEW_ORDER2 = New Global.System.Data.DataColumn("VIEW_ORDER2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_ORDER2)
            Me.columnGY_TIME_START = New Global.System.Data.DataColumn("GY_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_TIME_START)
            Me.columnGY_TIME_END = New Global.System.Data.DataColumn("GY_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_TIME_END)
            Me.columnGY_YOTEI_NINZU_Cnt = New Global.System.Data.DataColumn("GY_YOTEI_NINZU_Cnt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_YOTEI_NINZU_Cnt)
            Me.columnGY_YOTEI_CAR_Cnt = New Global.System.Data.DataColumn("GY_YOTEI_CAR_Cnt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGY_YOTEI_CAR_Cnt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnGENBA_CODE.MaxLength = 20
            Me.columnG_YOTEI_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnGY_YOUBI.MaxLength = 10
            Me.columnGY_DAY_CLASS.MaxLength = 20
            Me.columnGY_YOTEI_FLG1.MaxLength = 20
            Me.columnGY_YOTEI_FLG2.MaxLength = 20
            Me.columnGY_DAY_BIKOU.MaxLength = 200
            Me.columnGY_TIME_START.MaxLength = 10
            Me.columnGY_TIME_END.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewT_GENBA_YOTEI_SRow() As T_GENBA_YOTEI_SRow
            Return CType(Me.NewRow,T_GENBA_YOTEI_SRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_GENBA_YOTEI_SRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_GENBA_YOTEI_SRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_GENBA_YOTEI_SRowChanged(Me, New T_GENBA_YOTEI_SRowChangeEvent(CType(e.Row,T_GENBA_YOTEI_SRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_GENBA_YOTEI_SRowChanging(Me, New T_GENBA_YOTEI_SRowChangeEvent(CType(e.Row,T_GENBA_YOTEI_SRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_GENBA_YOTEI_SRowDeleted(Me, New T_GENBA_YOTEI_SRowChangeEvent(CType(e.Row,T_GENBA_YOTEI_SRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_GENBA_YOTEI_SRowDeleting(Me, New T_GENBA_YOTEI_SRowChangeEvent(CType(e.Row,T_GENBA_YOTEI_SRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveT_GENBA_YOTEI_SRow(ByVal row As T_GENBA_YOTEI_SRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
