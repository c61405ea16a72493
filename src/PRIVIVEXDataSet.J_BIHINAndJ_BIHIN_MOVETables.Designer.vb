Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_BIHINDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIHIN_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIHIN_BIKOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAR_PHOTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_PHOTO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As J_BIHINRow
            Get
                Return CType(Me.Rows(index),J_BIHINRow)
            End Get
        End Property
        
        Public Event J_BIHINRowChanging As J_BIHINRowChangeEventHandler
        
        Public Event J_BIHINRowChanged As J_BIHINRowChangeEventHandler
        
        Public Event J_BIHINRowDeleting As J_BIHINRowChangeEventHandler
        
        Public Event J_BIHINRowDeleted As J_BIHINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_BIHINRow(ByVal row As J_BIHINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_BIHINRow(ByVal JISYA_CODE As String, ByVal BIHIN_CODE As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRY_DAY As Date, ByVal CHANGE_DAY As Date, ByVal BIHIN_TYPE As String, ByVal BIHIN_NAME As String, ByVal BIHIN_NO As String, ByVal BIHIN_BIKOU As String, ByVal CAR_PHOTO As String) As J_BIHINRow
            Dim rowJ_BIHINRow As J_BIHINRow = CType(Me.NewRow,J_BIHINRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, BIHIN_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, BIHIN_TYPE, BIHIN_NAME, BIHIN_NO, BIHIN_BIKOU, CAR_PHOTO}
            rowJ_BIHINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_BIHINRow)
            Return rowJ_BIHINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_BIHINRow
            Return CType(Me.Rows.Find(New Object() {ID}),J_BIHINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_BIHINDataTable = CType(MyBase.Clone,J_BIHINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_BIHINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnBIHIN_CODE = MyBase.Columns("BIHIN_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnBIHIN_TYPE = MyBase.Columns("BIHIN_TYPE")
            Me.columnBIHIN_NAME = MyBase.Columns("BIHIN_NAME")
            Me.columnBIHIN_NO = MyBase.Columns("BIHIN_NO")
            Me.columnBIHIN_BIKOU = MyBase.Columns("BIHIN_BIKOU")
            Me.columnCAR_PHOTO = MyBase.Columns("CAR_PHOTO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnBIHIN_CODE = New Global.System.Data.DataColumn("BIHIN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIHIN_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnBIHIN_TYPE = New Global.System.Data.DataColumn("BIHIN_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIHIN_TYPE)
            Me.columnBIHIN_NAME = New Global.System.Data.DataColumn("BIHIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIHIN_NAME)
            Me.columnBIHIN_NO = New Global.System.Data.DataColumn("BIHIN_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIHIN_NO)
            Me.columnBIHIN_BIKOU = New Global.System.Data.DataColumn("BIHIN_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIHIN_BIKOU)
            Me.columnCAR_PHOTO = New Global.System.Data.DataColumn("CAR_PHOTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_PHOTO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnBIHIN_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnBIHIN_TYPE.MaxLength = 30
            Me.columnBIHIN_NAME.MaxLength = 30
            Me.columnBIHIN_NO.MaxLength = 30
            Me.columnBIHIN_BIKOU.MaxLength = 536870910
            Me.columnCAR_PHOTO.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_BIHINRow() As J_BIHINRow
            Return CType(Me.NewRow,J_BIHINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_BIHINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_BIHINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.J_BIHINRowChangedEvent) Is Nothing) Then
                RaiseEvent J_BIHINRowChanged(Me, New J_BIHINRowChangeEvent(CType(e.Row,J_BIHINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.J_BIHINRowChangingEvent) Is Nothing) Then
                RaiseEvent J_BIHINRowChanging(Me, New J_BIHINRowChangeEvent(CType(e.Row,J_BIHINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.J_BIHINRowDeletedEvent) Is Nothing) Then
                RaiseEvent J_BIHINRowDeleted(Me, New J_BIHINRowChangeEvent(CType(e.Row,J_BIHINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.J_BIHINRowDeletingEvent) Is Nothing) Then
                RaiseEvent J_BIHINRowDeleting(Me, New J_BIHINRowChangeEvent(CType(e.Row,J_BIHINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_BIHINRow(ByVal row As J_BIHINRow)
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
            attribute2.FixedValue = "J_BIHINDataTable"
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
    Partial Public Class J_BIHIN_MOVEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnBIHIN_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnBIHIN_TYPE As Global.System.Data.DataColumn
        
        Private columnBIHIN_NAME As Global.System.Data.DataColumn
        
        Private columnBIHIN_NO As Global.System.Data.DataColumn
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnBIKOU As Global.System.Data.DataColumn
        
        Private columnUSER_CODE As Global.System.Data.DataColumn
        
        Private columnN_TIME_START As Global.System.Data.DataColumn
        
        Private columnN_TIME_END As Global.System.Data.DataColumn
        
        Private columnBIHIN_END_FLG As Global.System.Data.DataColumn
        
        Private columnBIHIN_SHIME_FLG As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_START As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_END As Global.System.Data.DataColumn
        
        Private columnB_MONEY_KAI As Global.System.Data.DataColumn
        
        Private columnB_MONEY_URI As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI As Global.System.Data.DataColumn
        
        Private columnC_JITU__Add_NAME As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI_Add As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI_Add As Global.System.Data.DataColumn
        
        Private columnRETURN_FLG As Global.System.Data.DataColumn
        
        Private columnRET_PLACE As Global.System.Data.DataColumn
        
        Private columnNITEI_CODE As Global.System.Data.DataColumn
        
        Private columnN_TORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnN_GENBA_CODE As Global.System.Data.DataColumn
        
        Private columnEND_STATE As Global.System.Data.DataColumn
        
        Private columnB_SeikyuV_FLG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "J_BIHIN_MOVE"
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
        Public ReadOnly Property BIHIN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIHIN_CODE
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
        Public ReadOnly Property BIHIN_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIHIN_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIHIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIHIN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIHIN_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIHIN_NO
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
        Public ReadOnly Property BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIKOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_CODE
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
        Public ReadOnly Property BIHIN_END_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIHIN_END_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIHIN_SHIME_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIHIN_SHIME_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_TIME_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_TIME_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_TIME_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_TIME_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B_MONEY_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB_MONEY_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B_MONEY_URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB_MONEY_URI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_JITU_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_JITU_URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU_URI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_JITU__Add_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU__Add_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_JITU_KAI_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU_KAI_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_JITU_URI_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU_URI_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RETURN_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETURN_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RET_PLACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRET_PLACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NITEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNITEI_CODE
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
        Public ReadOnly Property END_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B_SeikyuV_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB_SeikyuV_FLG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As J_BIHIN_MOVERow
            Get
                Return CType(Me.Rows(index),J_BIHIN_MOVERow)
            End Get
        End Property
        
        Public Event J_BIHIN_MOVERowChanging As J_BIHIN_MOVERowChangeEventHandler
        
        Public Event J_BIHIN_MOVERowChanged As J_BIHIN_MOVERowChangeEventHandler
        
        Public Event J_BIHIN_MOVERowDeleting As J_BIHIN_MOVERowChangeEventHandler
        
    End Class
    
End Class
