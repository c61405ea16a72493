Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_KAISYADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_KAISYARow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal JISYA_NAME As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal JISYA_ZIP As String,  _
                    ByVal JISYA_JYUSYO1 As String,  _
                    ByVal JISYA_JYUSYO2 As String,  _
                    ByVal JISYA_JYUSYO3 As String,  _
                    ByVal JISTA_ATESAKI As String,  _
                    ByVal BIKOU As String,  _
                    ByVal TEL As String,  _
                    ByVal FAX As String,  _
                    ByVal SYOHI_ZEI As Integer,  _
                    ByVal FURIKOMI_1 As String,  _
                    ByVal FURIKOMI_2 As String,  _
                    ByVal FURIKOMI_3 As String,  _
                    ByVal FURIKOMI_4 As String,  _
                    ByVal FURIKOMI_5 As String,  _
                    ByVal FURIKOMI_6 As String,  _
                    ByVal KAISYA_MAIL As String,  _
                    ByVal KAISYA_URL As String,  _
                    ByVal SYAIN_SIME_1 As String,  _
                    ByVal SYAIN_SIME_2 As String,  _
                    ByVal SYAIN_SIME_3 As String) As J_KAISYARow
            Dim rowJ_KAISYARow As J_KAISYARow = CType(Me.NewRow,J_KAISYARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, JISYA_NAME, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, JISYA_ZIP, JISYA_JYUSYO1, JISYA_JYUSYO2, JISYA_JYUSYO3, JISTA_ATESAKI, BIKOU, TEL, FAX, SYOHI_ZEI, FURIKOMI_1, FURIKOMI_2, FURIKOMI_3, FURIKOMI_4, FURIKOMI_5, FURIKOMI_6, KAISYA_MAIL, KAISYA_URL, SYAIN_SIME_1, SYAIN_SIME_2, SYAIN_SIME_3}
            rowJ_KAISYARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_KAISYARow)
            Return rowJ_KAISYARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_KAISYARow
            Return CType(Me.Rows.Find(New Object() {ID}),J_KAISYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_KAISYADataTable = CType(MyBase.Clone,J_KAISYADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_KAISYADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnJISYA_CODE = Me.Columns("JISYA_CODE")
            Me.columnJISYA_NAME = Me.Columns("JISYA_NAME")
            Me.columnHISTORY_FLG = Me.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = Me.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = Me.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = Me.Columns("CHANGE_DAY")
            Me.columnJISYA_ZIP = Me.Columns("JISYA_ZIP")
            Me.columnJISYA_JYUSYO1 = Me.Columns("JISYA_JYUSYO1")
            Me.columnJISYA_JYUSYO2 = Me.Columns("JISYA_JYUSYO2")
            Me.columnJISYA_JYUSYO3 = Me.Columns("JISYA_JYUSYO3")
            Me.columnJISTA_ATESAKI = Me.Columns("JISTA_ATESAKI")
            Me.columnBIKOU = Me.Columns("BIKOU")
            Me.columnTEL = Me.Columns("TEL")
            Me.columnFAX = Me.Columns("FAX")
            Me.columnSYOHI_ZEI = Me.Columns("SYOHI_ZEI")
            Me.columnFURIKOMI_1 = Me.Columns("FURIKOMI_1")
            Me.columnFURIKOMI_2 = Me.Columns("FURIKOMI_2")
            Me.columnFURIKOMI_3 = Me.Columns("FURIKOMI_3")
            Me.columnFURIKOMI_4 = Me.Columns("FURIKOMI_4")
            Me.columnFURIKOMI_5 = Me.Columns("FURIKOMI_5")
            Me.columnFURIKOMI_6 = Me.Columns("FURIKOMI_6")
            Me.columnKAISYA_MAIL = Me.Columns("KAISYA_MAIL")
            Me.columnKAISYA_URL = Me.Columns("KAISYA_URL")
            Me.columnSYAIN_SIME_1 = Me.Columns("SYAIN_SIME_1")
            Me.columnSYAIN_SIME_2 = Me.Columns("SYAIN_SIME_2")
            Me.columnSYAIN_SIME_3 = Me.Columns("SYAIN_SIME_3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJISYA_CODE)
            Me.columnJISYA_NAME = New Global.System.Data.DataColumn("JISYA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJISYA_NAME)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnJISYA_ZIP = New Global.System.Data.DataColumn("JISYA_ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJISYA_ZIP)
            Me.columnJISYA_JYUSYO1 = New Global.System.Data.DataColumn("JISYA_JYUSYO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJISYA_JYUSYO1)
            Me.columnJISYA_JYUSYO2 = New Global.System.Data.DataColumn("JISYA_JYUSYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJISYA_JYUSYO2)
            Me.columnJISYA_JYUSYO3 = New Global.System.Data.DataColumn("JISYA_JYUSYO3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJISYA_JYUSYO3)
            Me.columnJISTA_ATESAKI = New Global.System.Data.DataColumn("JISTA_ATESAKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJISTA_ATESAKI)
            Me.columnBIKOU = New Global.System.Data.DataColumn("BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBIKOU)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTEL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFAX)
            Me.columnSYOHI_ZEI = New Global.System.Data.DataColumn("SYOHI_ZEI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYOHI_ZEI)
            Me.columnFURIKOMI_1 = New Global.System.Data.DataColumn("FURIKOMI_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFURIKOMI_1)
            Me.columnFURIKOMI_2 = New Global.System.Data.DataColumn("FURIKOMI_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFURIKOMI_2)
            Me.columnFURIKOMI_3 = New Global.System.Data.DataColumn("FURIKOMI_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFURIKOMI_3)
            Me.columnFURIKOMI_4 = New Global.System.Data.DataColumn("FURIKOMI_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFURIKOMI_4)
            Me.columnFURIKOMI_5 = New Global.System.Data.DataColumn("FURIKOMI_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFURIKOMI_5)
            Me.columnFURIKOMI_6 = New Global.System.Data.DataColumn("FURIKOMI_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFURIKOMI_6)
            Me.columnKAISYA_MAIL = New Global.System.Data.DataColumn("KAISYA_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKAISYA_MAIL)
            Me.columnKAISYA_URL = New Global.System.Data.DataColumn("KAISYA_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKAISYA_URL)
            Me.columnSYAIN_SIME_1 = New Global.System.Data.DataColumn("SYAIN_SIME_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_SIME_1)
            Me.columnSYAIN_SIME_2 = New Global.System.Data.DataColumn("SYAIN_SIME_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_SIME_2)
            Me.columnSYAIN_SIME_3 = New Global.System.Data.DataColumn("SYAIN_SIME_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_SIME_3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnJISYA_NAME.MaxLength = 250
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnJISYA_ZIP.MaxLength = 10
            Me.columnJISYA_JYUSYO1.MaxLength = 50
            Me.columnJISYA_JYUSYO2.MaxLength = 50
            Me.columnJISYA_JYUSYO3.MaxLength = 50
            Me.columnJISTA_ATESAKI.MaxLength = 50
            Me.columnBIKOU.MaxLength = 536870910
            Me.columnTEL.MaxLength = 20
            Me.columnFAX.MaxLength = 20
            Me.columnFURIKOMI_1.MaxLength = 200
            Me.columnFURIKOMI_2.MaxLength = 200
            Me.columnFURIKOMI_3.MaxLength = 200
            Me.columnFURIKOMI_4.MaxLength = 200
            Me.columnFURIKOMI_5.MaxLength = 200
            Me.columnFURIKOMI_6.MaxLength = 200
            Me.columnKAISYA_MAIL.MaxLength = 100
            Me.columnKAISYA_URL.MaxLength = 100
            Me.columnSYAIN_SIME_1.MaxLength = 10
            Me.columnSYAIN_SIME_2.MaxLength = 10
            Me.columnSYAIN_SIME_3.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_KAISYARow() As J_KAISYARow
            Return CType(Me.NewRow,J_KAISYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_KAISYARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_KAISYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent J_KAISYARowChanged(Me, New J_KAISYARowChangeEvent(CType(e.Row,J_KAISYARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent J_KAISYARowChanging(Me, New J_KAISYARowChangeEvent(CType(e.Row,J_KAISYARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent J_KAISYARowDeleted(Me, New J_KAISYARowChangeEvent(CType(e.Row,J_KAISYARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent J_KAISYARowDeleting(Me, New J_KAISYARowChangeEvent(CType(e.Row,J_KAISYARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_KAISYARow(ByVal row As J_KAISYARow)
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
            attribute2.FixedValue = "J_KAISYADataTable"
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
    Partial Public Class J_SYAINDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME As Global.System.Data.DataColumn
        
        Private columnSYAIN_FURI As Global.System.Data.DataColumn
        
        Private columnKEISYOU As Global.System.Data.DataColumn
        
        Private columnSYAIN_YUBIN As Global.System.Data.DataColumn
        
        Private columnSYAIN_JYUSYO1 As Global.System.Data.DataColumn
        
        Private columnSYAIN_JYUSYO2 As Global.System.Data.DataColumn
        
        Private columnSYAIN_JYUSYO_FURI As Global.System.Data.DataColumn
        
        Private columnSYAIN_KEITAI As Global.System.Data.DataColumn
        
        Private columnSYAIN_TEL As Global.System.Data.DataColumn
        
        Private columnSYAIN_FAX As Global.System.Data.DataColumn
        
        Private columnSYAIN_BIRTH_DAY As Global.System.Data.DataColumn
        
        Private columnSYAIN_NYUSYA_KUBUN As Global.System.Data.DataColumn
        
        Private columnSYAIN_KIKAN_START As Global.System.Data.DataColumn
        
        Private columnSYAIN_KIKAN_END As Global.System.Data.DataColumn
        
        Private columnSYU_KANOU_DAY As Global.System.Data.DataColumn
        
        Private columnSYAIN_STATUS As Global.System.Data.DataColumn
        
        Private columnSYAIN_HONSEKI As Global.System.Data.DataColumn
        
        Private columnSYAIN_GAKUREKI As Global.System.Data.DataColumn
        
        Private columnSYAIN_SYOKUREKI As Global.System.Data.DataColumn
        
        Private columnSYAIN_BIKOU As Global.System.Data.DataColumn
        
        Private columnSINCYOU As Global.System.Data.DataColumn
        
        Private columnTAIJYU As Global.System.Data.DataColumn
        
        Private columnATU_LOW As Global.System.Data.DataColumn
        
        Private columnATU_TOP As Global.System.Data.DataColumn
        
        Private columnPH As Global.System.Data.DataColumn
        
        Private columnAB As Global.System.Data.DataColumn
        
        Private columnEYE_R As Global.System.Data.DataColumn
        
        Private columnEYE_L As Global.System.Data.DataColumn
        
        Private columnSYAIN_OYA_NAME As Global.System.Data.DataColumn
        
        Private columnSYAIN_OYA_FURI As Global.System.Data.DataColumn
        
        Private columnSYAIN_OYA_KEITAI As Global.System.Data.DataColumn
        
        Private columnSYAIN_OYA_TEL As Global.System.Data.DataColumn
        
        Private columnSYAIN_OYA_YUBIN As Global.System.Data.DataColumn
        
        Private columnSYAIN_OYA_JYUSYO1 As Global.System.Data.DataColumn
        
        Private columnSYAIN_OYA_JYUSYO2 As Global.System.Data.DataColumn
        
        Private columnSYAIN_OYA_JYUSYO_FURI As Global.System.Data.DataColumn
        
        Private columnSYAIN_KINKYU_NAME As Global.System.Data.DataColumn
        
        Private columnSYAIN_KINKYU_FURI As Global.System.Data.DataColumn
        
        Private columnSYAIN_KINKYU_KEITAI As Global.System.Data.DataColumn
        
        Private columnSYAIN_KINKYU_TEL As Global.System.Data.DataColumn
        
        Private columnSYAIN_KINKYU_KANKEI As Global.System.Data.DataColumn
        
        Private columnSYAIN_KEITAI_MAIL As Global.System.Data.DataColumn
        
        Private columnSYAIN_MAIL As Global.System.Data.DataColumn
        
        Private columnSYAIN_GAKUREKI_KUBUN As Global.System.Data.DataColumn
        
        Private columnSYAIN_TUKIN_TIME As Global.System.Data.DataColumn
        
        Private columnSYAIN_TUKIN_MIN As Global.System.Data.DataColumn
        
        Private columnSYAIN_MOYORI_LINE As Global.System.Data.DataColumn
        
        Private columnSYAIN_MOYORI_TIME As Global.System.Data.DataColumn
        
        Private columnSYAIN_MOYORI_EKI As Global.System.Data.DataColumn
        
        Private columnSYAIN_ZAHYOU As Global.System.Data.DataColumn
        
        Private columnSYAIN_PHOTO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "J_SYAIN"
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
        Public ReadOnly Property SYAIN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE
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
        Public ReadOnly Property SYAIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KEISYOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEISYOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_YUBINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_YUBIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_JYUSYO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_JYUSYO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_JYUSYO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_JYUSYO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_JYUSYO_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_JYUSYO_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_TEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_BIRTH_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_BIRTH_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_NYUSYA_KUBUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NYUSYA_KUBUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KIKAN_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KIKAN_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KIKAN_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KIKAN_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYU_KANOU_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYU_KANOU_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_HONSEKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_HONSEKI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_GAKUREKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_GAKUREKI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_SYOKUREKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_SYOKUREKI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_BIKOU
            End Get
        End Property
        
        Public Event J_SYAINRowChanging As J_SYAINRowChangeEventHandler
        
        Public Event J_SYAINRowChanged As J_SYAINRowChangeEventHandler
        
        Public Event J_SYAINRowDeleting As J_SYAINRowChangeEventHandler
        
        Public Event J_SYAINRowDeleted As J_SYAINRowChangeEventHandler
        
    End Class
    
End Class
