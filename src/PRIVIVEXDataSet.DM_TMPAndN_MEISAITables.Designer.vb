Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DM_TMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event DM_TMPRowChanged As DM_TMPRowChangeEventHandler
        
        Public Event DM_TMPRowDeleting As DM_TMPRowChangeEventHandler
        
        Public Event DM_TMPRowDeleted As DM_TMPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDM_TMPRow(ByVal row As DM_TMPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDM_TMPRow( _
                    ByVal YUBIN As String,  _
                    ByVal JYUSYO1 As String,  _
                    ByVal JYUSYO2 As String,  _
                    ByVal HONTEN_NAME As String,  _
                    ByVal SHITEN_NAME As String,  _
                    ByVal BUSYO1 As String,  _
                    ByVal BUSYO2 As String,  _
                    ByVal TK_DAIHYO_NAME As String,  _
                    ByVal TK_TANTOU_NAME As String,  _
                    ByVal ALL_STR As String,  _
                    ByVal KEISYOU As String) As DM_TMPRow
            Dim rowDM_TMPRow As DM_TMPRow = CType(Me.NewRow,DM_TMPRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, YUBIN, JYUSYO1, JYUSYO2, HONTEN_NAME, SHITEN_NAME, BUSYO1, BUSYO2, TK_DAIHYO_NAME, TK_TANTOU_NAME, ALL_STR, KEISYOU}
            rowDM_TMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDM_TMPRow)
            Return rowDM_TMPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As DM_TMPRow
            Return CType(Me.Rows.Find(New Object() {ID}),DM_TMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DM_TMPDataTable = CType(MyBase.Clone,DM_TMPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DM_TMPDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnYUBIN = MyBase.Columns("YUBIN")
            Me.columnJYUSYO1 = MyBase.Columns("JYUSYO1")
            Me.columnJYUSYO2 = MyBase.Columns("JYUSYO2")
            Me.columnHONTEN_NAME = MyBase.Columns("HONTEN_NAME")
            Me.columnSHITEN_NAME = MyBase.Columns("SHITEN_NAME")
            Me.columnBUSYO1 = MyBase.Columns("BUSYO1")
            Me.columnBUSYO2 = MyBase.Columns("BUSYO2")
            Me.columnTK_DAIHYO_NAME = MyBase.Columns("TK_DAIHYO_NAME")
            Me.columnTK_TANTOU_NAME = MyBase.Columns("TK_TANTOU_NAME")
            Me.columnALL_STR = MyBase.Columns("ALL_STR")
            Me.columnKEISYOU = MyBase.Columns("KEISYOU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnYUBIN = New Global.System.Data.DataColumn("YUBIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYUBIN)
            Me.columnJYUSYO1 = New Global.System.Data.DataColumn("JYUSYO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJYUSYO1)
            Me.columnJYUSYO2 = New Global.System.Data.DataColumn("JYUSYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJYUSYO2)
            Me.columnHONTEN_NAME = New Global.System.Data.DataColumn("HONTEN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHONTEN_NAME)
            Me.columnSHITEN_NAME = New Global.System.Data.DataColumn("SHITEN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHITEN_NAME)
            Me.columnBUSYO1 = New Global.System.Data.DataColumn("BUSYO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUSYO1)
            Me.columnBUSYO2 = New Global.System.Data.DataColumn("BUSYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUSYO2)
            Me.columnTK_DAIHYO_NAME = New Global.System.Data.DataColumn("TK_DAIHYO_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_DAIHYO_NAME)
            Me.columnTK_TANTOU_NAME = New Global.System.Data.DataColumn("TK_TANTOU_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_TANTOU_NAME)
            Me.columnALL_STR = New Global.System.Data.DataColumn("ALL_STR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALL_STR)
            Me.columnKEISYOU = New Global.System.Data.DataColumn("KEISYOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEISYOU)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnYUBIN.MaxLength = 8
            Me.columnJYUSYO1.MaxLength = 50
            Me.columnJYUSYO2.MaxLength = 50
            Me.columnHONTEN_NAME.MaxLength = 50
            Me.columnSHITEN_NAME.MaxLength = 50
            Me.columnBUSYO1.MaxLength = 50
            Me.columnBUSYO2.MaxLength = 50
            Me.columnTK_DAIHYO_NAME.MaxLength = 20
            Me.columnTK_TANTOU_NAME.MaxLength = 20
            Me.columnALL_STR.MaxLength = 255
            Me.columnKEISYOU.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDM_TMPRow() As DM_TMPRow
            Return CType(Me.NewRow,DM_TMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DM_TMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DM_TMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DM_TMPRowChangedEvent) Is Nothing) Then
                RaiseEvent DM_TMPRowChanged(Me, New DM_TMPRowChangeEvent(CType(e.Row,DM_TMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DM_TMPRowChangingEvent) Is Nothing) Then
                RaiseEvent DM_TMPRowChanging(Me, New DM_TMPRowChangeEvent(CType(e.Row,DM_TMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DM_TMPRowDeletedEvent) Is Nothing) Then
                RaiseEvent DM_TMPRowDeleted(Me, New DM_TMPRowChangeEvent(CType(e.Row,DM_TMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DM_TMPRowDeletingEvent) Is Nothing) Then
                RaiseEvent DM_TMPRowDeleting(Me, New DM_TMPRowChangeEvent(CType(e.Row,DM_TMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDM_TMPRow(ByVal row As DM_TMPRow)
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
            attribute2.FixedValue = "DM_TMPDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class N_MEISAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMAIN_KEY As Global.System.Data.DataColumn
        
        Private columnRENBAN As Global.System.Data.DataColumn
        
        Private columnNITEI_CODE As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnGENBA_CODE As Global.System.Data.DataColumn
        
        Private columnMOTO_CODE As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_NAME As Global.System.Data.DataColumn
        
        Private columnGENBA_NAME As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnTIME_START As Global.System.Data.DataColumn
        
        Private columnTIME_END As Global.System.Data.DataColumn
        
        Private columnBUNRUI As Global.System.Data.DataColumn
        
        Private columnHIN_NAME As Global.System.Data.DataColumn
        
        Private columnSAGYO As Global.System.Data.DataColumn
        
        Private columnSAGYO2 As Global.System.Data.DataColumn
        
        Private columnMONEY_KAI As Global.System.Data.DataColumn
        
        Private columnZANGYO_TIME As Global.System.Data.DataColumn
        
        Private columnJITU_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnCHIKOKU_TIME As Global.System.Data.DataColumn
        
        Private columnJITU_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnJITU__Add_NAME As Global.System.Data.DataColumn
        
        Private columnJITU_KAI_Add As Global.System.Data.DataColumn
        
        Private columnGOUKEI As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME As Global.System.Data.DataColumn
        
        Private columnSort1 As Global.System.Data.DataColumn
        
        Private columnSort2 As Global.System.Data.DataColumn
        
        Private columnKOSU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "N_MEISAI"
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
        Public ReadOnly Property MAIN_KEYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAIN_KEY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RENBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRENBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NITEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNITEI_CODE
            End Get
        End Property
        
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
        Public ReadOnly Property MOTO_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOTO_CODE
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
        Public ReadOnly Property ENTRY_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRY_DAY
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUNRUIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUNRUI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHIN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAGYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAGYO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAGYO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAGYO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONEY_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZANGYO_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZANGYO_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_KAI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_KAI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHIKOKU_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHIKOKU_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_KAI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_KAI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU__Add_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU__Add_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_KAI_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_KAI_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GOUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOSU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As N_MEISAIRow
            Get
                Return CType(Me.Rows(index),N_MEISAIRow)
            End Get
        End Property
        
        Public Event N_MEISAIRowChanging As N_MEISAIRowChangeEventHandler
        
        Public Event N_MEISAIRowChanged As N_MEISAIRowChangeEventHandler
        
        Public Event N_MEISAIRowDeleting As N_MEISAIRowChangeEventHandler
        
        Public Event N_MEISAIRowDeleted As N_MEISAIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddN_MEISAIRow(ByVal row As N_MEISAIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddN_MEISAIRow( _
                    ByVal MAIN_KEY As String,  _
                    ByVal RENBAN As Short,  _
                    ByVal NITEI_CODE As String,  _
                    ByVal TORIHIKI_CODE As String,  _
                    ByVal GENBA_CODE As String,  _
                    ByVal MOTO_CODE As String,  _
                    ByVal TORIHIKI_NAME As String,  _
                    ByVal GENBA_NAME As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal SET_DAY As String,  _
                    ByVal DAY_CLASS As String,  _
                    ByVal TIME_START As String,  _
                    ByVal TIME_END As String,  _
                    ByVal BUNRUI As String,  _
                    ByVal HIN_NAME As String,  _
                    ByVal SAGYO As String,  _
                    ByVal SAGYO2 As String,  _
                    ByVal MONEY_KAI As Integer,  _
                    ByVal ZANGYO_TIME As String,  _
                    ByVal JITU_KAI_Zan As Integer,  _
                    ByVal CHIKOKU_TIME As String,  _
                    ByVal JITU_KAI_Cikoku As Integer,  _
                    ByVal JITU__Add_NAME As String,  _
                    ByVal JITU_KAI_Add As Integer,  _
                    ByVal GOUKEI As Integer,  _
                    ByVal SYAIN_NAME As String,  _
                    ByVal Sort1 As Short,  _
                    ByVal Sort2 As Short,  _
                    ByVal KOSU As Integer) As N_MEISAIRow
            Dim rowN_MEISAIRow As N_MEISAIRow = CType(Me.NewRow,N_MEISAIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MAIN_KEY, RENBAN, NITEI_CODE, TORIHIKI_CODE, GENBA_CODE, MOTO_CODE, TORIHIKI_NAME, GENBA_NAME, ENTRY_DAY, SET_DAY, DAY_CLASS, TIME_START, TIME_END, BUNRUI, HIN_NAME, SAGYO, SAGYO2, MONEY_KAI, ZANGYO_TIME, JITU_KAI_Zan, CHIKOKU_TIME, JITU_KAI_Cikoku, JITU__Add_NAME, JITU_KAI_Add, GOUKEI, SYAIN_NAME, Sort1, Sort2, KOSU}
            rowN_MEISAIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowN_MEISAIRow)
            Return rowN_MEISAIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As N_MEISAIRow
            Return CType(Me.Rows.Find(New Object() {ID}),N_MEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
