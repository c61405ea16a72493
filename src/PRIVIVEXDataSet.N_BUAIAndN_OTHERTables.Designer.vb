Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_BUAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As N_BUAIRow
            Get
                Return CType(Me.Rows(index),N_BUAIRow)
            End Get
        End Property
        
        Public Event N_BUAIRowChanging As N_BUAIRowChangeEventHandler
        
        Public Event N_BUAIRowChanged As N_BUAIRowChangeEventHandler
        
        Public Event N_BUAIRowDeleting As N_BUAIRowChangeEventHandler
        
        Public Event N_BUAIRowDeleted As N_BUAIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddN_BUAIRow(ByVal row As N_BUAIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddN_BUAIRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal BUAI_SERIAL As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal BUAI_NAME1 As String,  _
                    ByVal BUAI_NAME2 As String,  _
                    ByVal BUAI_TANKA As Decimal,  _
                    ByVal BUAI_KOSU As Decimal,  _
                    ByVal BUAI_GOUKEI As Integer,  _
                    ByVal N_TORIHIKI_CODE As String,  _
                    ByVal N_GENBA_CODE As String,  _
                    ByVal SET_DAY As String,  _
                    ByVal DAY_CLASS As String,  _
                    ByVal SHIME_FLG As Boolean,  _
                    ByVal GENBA_END_FLG As Boolean,  _
                    ByVal BU_SeikyuV_FLG As Boolean,  _
                    ByVal END_STATE As String,  _
                    ByVal BUAI_TANKA_KAI As Double,  _
                    ByVal BUAI_GOUKEI_KAI As Integer) As N_BUAIRow
            Dim rowN_BUAIRow As N_BUAIRow = CType(Me.NewRow,N_BUAIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, BUAI_SERIAL, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, BUAI_NAME1, BUAI_NAME2, BUAI_TANKA, BUAI_KOSU, BUAI_GOUKEI, N_TORIHIKI_CODE, N_GENBA_CODE, SET_DAY, DAY_CLASS, SHIME_FLG, GENBA_END_FLG, BU_SeikyuV_FLG, END_STATE, BUAI_TANKA_KAI, BUAI_GOUKEI_KAI}
            rowN_BUAIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowN_BUAIRow)
            Return rowN_BUAIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As N_BUAIRow
            Return CType(Me.Rows.Find(New Object() {ID}),N_BUAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As N_BUAIDataTable = CType(MyBase.Clone,N_BUAIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New N_BUAIDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnBUAI_SERIAL = MyBase.Columns("BUAI_SERIAL")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnBUAI_NAME1 = MyBase.Columns("BUAI_NAME1")
            Me.columnBUAI_NAME2 = MyBase.Columns("BUAI_NAME2")
            Me.columnBUAI_TANKA = MyBase.Columns("BUAI_TANKA")
            Me.columnBUAI_KOSU = MyBase.Columns("BUAI_KOSU")
            Me.columnBUAI_GOUKEI = MyBase.Columns("BUAI_GOUKEI")
            Me.columnN_TORIHIKI_CODE = MyBase.Columns("N_TORIHIKI_CODE")
            Me.columnN_GENBA_CODE = MyBase.Columns("N_GENBA_CODE")
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnSHIME_FLG = MyBase.Columns("SHIME_FLG")
            Me.columnGENBA_END_FLG = MyBase.Columns("GENBA_END_FLG")
            Me.columnBU_SeikyuV_FLG = MyBase.Columns("BU_SeikyuV_FLG")
            Me.columnEND_STATE = MyBase.Columns("END_STATE")
            Me.columnBUAI_TANKA_KAI = MyBase.Columns("BUAI_TANKA_KAI")
            Me.columnBUAI_GOUKEI_KAI = MyBase.Columns("BUAI_GOUKEI_KAI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnBUAI_SERIAL = New Global.System.Data.DataColumn("BUAI_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_SERIAL)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnBUAI_NAME1 = New Global.System.Data.DataColumn("BUAI_NAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_NAME1)
            Me.columnBUAI_NAME2 = New Global.System.Data.DataColumn("BUAI_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_NAME2)
            Me.columnBUAI_TANKA = New Global.System.Data.DataColumn("BUAI_TANKA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_TANKA)
            Me.columnBUAI_KOSU = New Global.System.Data.DataColumn("BUAI_KOSU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_KOSU)
            Me.columnBUAI_GOUKEI = New Global.System.Data.DataColumn("BUAI_GOUKEI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_GOUKEI)
            Me.columnN_TORIHIKI_CODE = New Global.System.Data.DataColumn("N_TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TORIHIKI_CODE)
            Me.columnN_GENBA_CODE = New Global.System.Data.DataColumn("N_GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_GENBA_CODE)
            Me.columnSET_DAY = New Global.System.Data.DataColumn("SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET_DAY)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CLASS)
            Me.columnSHIME_FLG = New Global.System.Data.DataColumn("SHIME_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_FLG)
            Me.columnGENBA_END_FLG = New Global.System.Data.DataColumn("GENBA_END_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_END_FLG)
            Me.columnBU_SeikyuV_FLG = New Global.System.Data.DataColumn("BU_SeikyuV_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBU_SeikyuV_FLG)
            Me.columnEND_STATE = New Global.System.Data.DataColumn("END_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_STATE)
            Me.columnBUAI_TANKA_KAI = New Global.System.Data.DataColumn("BUAI_TANKA_KAI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_TANKA_KAI)
            Me.columnBUAI_GOUKEI_KAI = New Global.System.Data.DataColumn("BUAI_GOUKEI_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUAI_GOUKEI_KAI)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnBUAI_SERIAL.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnBUAI_NAME1.MaxLength = 30
            Me.columnBUAI_NAME2.MaxLength = 30
            Me.columnN_TORIHIKI_CODE.MaxLength = 50
            Me.columnN_GENBA_CODE.MaxLength = 20
            Me.columnSET_DAY.MaxLength = 10
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnEND_STATE.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewN_BUAIRow() As N_BUAIRow
            Return CType(Me.NewRow,N_BUAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New N_BUAIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(N_BUAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.N_BUAIRowChangedEvent) Is Nothing) Then
                RaiseEvent N_BUAIRowChanged(Me, New N_BUAIRowChangeEvent(CType(e.Row,N_BUAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.N_BUAIRowChangingEvent) Is Nothing) Then
                RaiseEvent N_BUAIRowChanging(Me, New N_BUAIRowChangeEvent(CType(e.Row,N_BUAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.N_BUAIRowDeletedEvent) Is Nothing) Then
                RaiseEvent N_BUAIRowDeleted(Me, New N_BUAIRowChangeEvent(CType(e.Row,N_BUAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.N_BUAIRowDeletingEvent) Is Nothing) Then
                RaiseEvent N_BUAIRowDeleting(Me, New N_BUAIRowChangeEvent(CType(e.Row,N_BUAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveN_BUAIRow(ByVal row As N_BUAIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PRIVIVEXDataSet = New PRIVIVEXDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "N_BUAIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class N_OTHERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "N_OTHER"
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
        Public ReadOnly Property NOTHER_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_SERIAL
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
        Public ReadOnly Property NOTHER_NAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_NAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTHER_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTHER_TANKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_TANKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTHER_KOSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_KOSU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTHER_GOUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_GOUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTHER_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_BIKOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_TORIHIKI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_TORIHIKI_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_GENBA_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_GENBA_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SET_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSET_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAY_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_END_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_END_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NO_SeikyuV_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_SeikyuV_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property END_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTHER_TANKA_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_TANKA_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTHER_GOUKEI_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTHER_GOUKEI_KAI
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As N_OTHERRow
            Get
                Return CType(Me.Rows(index),N_OTHERRow)
            End Get
        End Property
        
        Public Event N_OTHERRowChanging As N_OTHERRowChangeEventHandler
        
        Public Event N_OTHERRowChanged As N_OTHERRowChangeEventHandler
        
        Public Event N_OTHERRowDeleting As N_OTHERRowChangeEventHandler
        
    End Class
    
End Class
