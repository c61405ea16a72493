Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_CARDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_CARRow(ByVal row As J_CARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_CARRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal CAR_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal CAR_TYPE As String,  _
                    ByVal CAR_NAME As String,  _
                    ByVal CAR_NO As String,  _
                    ByVal CAR_BIKOU As String,  _
                    ByVal CAR_TANKA1 As String,  _
                    ByVal CAR_TANKA2 As String,  _
                    ByVal CAR_TANKA3 As String,  _
                    ByVal CAR_PHOTO As String) As J_CARRow
            Dim rowJ_CARRow As J_CARRow = CType(Me.NewRow,J_CARRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, CAR_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, CAR_TYPE, CAR_NAME, CAR_NO, CAR_BIKOU, CAR_TANKA1, CAR_TANKA2, CAR_TANKA3, CAR_PHOTO}
            rowJ_CARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_CARRow)
            Return rowJ_CARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_CARRow
            Return CType(Me.Rows.Find(New Object() {ID}),J_CARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_CARDataTable = CType(MyBase.Clone,J_CARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_CARDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnCAR_CODE = MyBase.Columns("CAR_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnCAR_TYPE = MyBase.Columns("CAR_TYPE")
            Me.columnCAR_NAME = MyBase.Columns("CAR_NAME")
            Me.columnCAR_NO = MyBase.Columns("CAR_NO")
            Me.columnCAR_BIKOU = MyBase.Columns("CAR_BIKOU")
            Me.columnCAR_TANKA1 = MyBase.Columns("CAR_TANKA1")
            Me.columnCAR_TANKA2 = MyBase.Columns("CAR_TANKA2")
            Me.columnCAR_TANKA3 = MyBase.Columns("CAR_TANKA3")
            Me.columnCAR_PHOTO = MyBase.Columns("CAR_PHOTO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnCAR_CODE = New Global.System.Data.DataColumn("CAR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnCAR_TYPE = New Global.System.Data.DataColumn("CAR_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_TYPE)
            Me.columnCAR_NAME = New Global.System.Data.DataColumn("CAR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_NAME)
            Me.columnCAR_NO = New Global.System.Data.DataColumn("CAR_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_NO)
            Me.columnCAR_BIKOU = New Global.System.Data.DataColumn("CAR_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_BIKOU)
            Me.columnCAR_TANKA1 = New Global.System.Data.DataColumn("CAR_TANKA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_TANKA1)
            Me.columnCAR_TANKA2 = New Global.System.Data.DataColumn("CAR_TANKA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_TANKA2)
            Me.columnCAR_TANKA3 = New Global.System.Data.DataColumn("CAR_TANKA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_TANKA3)
            Me.columnCAR_PHOTO = New Global.System.Data.DataColumn("CAR_PHOTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_PHOTO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnCAR_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnCAR_TYPE.MaxLength = 30
            Me.columnCAR_NAME.MaxLength = 30
            Me.columnCAR_NO.MaxLength = 30
            Me.columnCAR_BIKOU.MaxLength = 536870910
            Me.columnCAR_TANKA1.MaxLength = 20
            Me.columnCAR_TANKA2.MaxLength = 20
            Me.columnCAR_TANKA3.MaxLength = 20
            Me.columnCAR_PHOTO.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_CARRow() As J_CARRow
            Return CType(Me.NewRow,J_CARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_CARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_CARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.J_CARRowChangedEvent) Is Nothing) Then
                RaiseEvent J_CARRowChanged(Me, New J_CARRowChangeEvent(CType(e.Row,J_CARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.J_CARRowChangingEvent) Is Nothing) Then
                RaiseEvent J_CARRowChanging(Me, New J_CARRowChangeEvent(CType(e.Row,J_CARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.J_CARRowDeletedEvent) Is Nothing) Then
                RaiseEvent J_CARRowDeleted(Me, New J_CARRowChangeEvent(CType(e.Row,J_CARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.J_CARRowDeletingEvent) Is Nothing) Then
                RaiseEvent J_CARRowDeleting(Me, New J_CARRowChangeEvent(CType(e.Row,J_CARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_CARRow(ByVal row As J_CARRow)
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
            attribute2.FixedValue = "J_CARDataTable"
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
    Partial Public Class J_CAR_YOTEIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnCAR_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnCAR_TYPE As Global.System.Data.DataColumn
        
        Private columnCAR_NAME As Global.System.Data.DataColumn
        
        Private columnCAR_NO As Global.System.Data.DataColumn
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
        Private columnSY_YOUBI As Global.System.Data.DataColumn
        
        Private columnSY_DAY_CLASS As Global.System.Data.DataColumn
        
        Private columnSY_YOTEI_FLG1 As Global.System.Data.DataColumn
        
        Private columnSY_DAY_BIKOU As Global.System.Data.DataColumn
        
        Private columnNITEI_CODE As Global.System.Data.DataColumn
        
        Private columnN_TORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnN_GENBA_CODE As Global.System.Data.DataColumn
        
        Private columnC_MONEY_KAI As Global.System.Data.DataColumn
        
        Private columnC_MONEY_URI As Global.System.Data.DataColumn
        
        Private columnC_MONEY_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnC_MONEY_URI_Zan As Global.System.Data.DataColumn
        
        Private columnC_MONEY_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnC_MONEY_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnCAR_END_FLG As Global.System.Data.DataColumn
        
        Private columnCAR_SHIME_FLG As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI_Zan As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnC_JITU__Add_NAME As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI_Add As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI_Add As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_START As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_END As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_KYUKEI As Global.System.Data.DataColumn
        
        Private columnCHIKOKU_TIME As Global.System.Data.DataColumn
        
        Private columnZANGYO_TIME As Global.System.Data.DataColumn
        
        Private columnN_TIME_START As Global.System.Data.DataColumn
        
        Private columnN_TIME_END As Global.System.Data.DataColumn
        
        Private columnEND_STATE As Global.System.Data.DataColumn
        
        Private columnSAGYO_NAME2 As Global.System.Data.DataColumn
        
        Private columnC_SeikyuV_FLG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "J_CAR_YOTEI"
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
        Public ReadOnly Property CAR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_CODE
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
        Public ReadOnly Property CAR_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_NAME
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
        Public ReadOnly Property SY_YOUBIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_YOUBI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SY_DAY_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_DAY_CLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SY_YOTEI_FLG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_YOTEI_FLG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SY_DAY_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_DAY_BIKOU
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
        Public ReadOnly Property C_MONEY_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_MONEY_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_MONEY_URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_MONEY_URI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_MONEY_KAI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_MONEY_KAI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_MONEY_URI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_MONEY_URI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_MONEY_KAI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_MONEY_KAI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_MONEY_URI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_MONEY_URI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAR_END_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_END_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAR_SHIME_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_SHIME_FLG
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
        Public ReadOnly Property C_JITU_KAI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU_KAI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_JITU_URI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU_URI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_JITU_KAI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU_KAI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_JITU_URI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_JITU_URI_Cikoku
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
        Public ReadOnly Property JITU_TIME_KYUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_TIME_KYUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHIKOKU_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHIKOKU_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZANGYO_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZANGYO_TIME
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
        Public ReadOnly Property END_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAGYO_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAGYO_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SeikyuV_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SeikyuV_FLG
            End Get
        End Property
        
    End Class
    
End Class
