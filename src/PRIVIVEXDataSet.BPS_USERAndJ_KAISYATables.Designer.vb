Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BPS_USERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnUSER_SERIAL = New Global.System.Data.DataColumn("USER_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_SERIAL)
            Me.columnREV = New Global.System.Data.DataColumn("REV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRYDAY = New Global.System.Data.DataColumn("ENTRYDAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRYDAY)
            Me.columnWRITE_SERIAL = New Global.System.Data.DataColumn("WRITE_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRITE_SERIAL)
            Me.columnKAISYA_SERIAL = New Global.System.Data.DataColumn("KAISYA_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_SERIAL)
            Me.columnSYS_NAME = New Global.System.Data.DataColumn("SYS_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYS_NAME)
            Me.columnUSER_RANK = New Global.System.Data.DataColumn("USER_RANK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_RANK)
            Me.columnCUNTRY = New Global.System.Data.DataColumn("CUNTRY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUNTRY)
            Me.columnUSER_ID = New Global.System.Data.DataColumn("USER_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_ID)
            Me.columnPASS = New Global.System.Data.DataColumn("PASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASS)
            Me.columnUSR_NAME = New Global.System.Data.DataColumn("USR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_NAME)
            Me.columnMIYOJI = New Global.System.Data.DataColumn("MIYOJI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIYOJI)
            Me.columnMIYOJI_FURI = New Global.System.Data.DataColumn("MIYOJI_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIYOJI_FURI)
            Me.columnNAMAE = New Global.System.Data.DataColumn("NAMAE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAMAE)
            Me.columnNAMAE_FURI = New Global.System.Data.DataColumn("NAMAE_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAMAE_FURI)
            Me.columnFIRST_NAME = New Global.System.Data.DataColumn("FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_NAME)
            Me.columnSECAND_NAME = New Global.System.Data.DataColumn("SECAND_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSECAND_NAME)
            Me.columnKOMENTO = New Global.System.Data.DataColumn("KOMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOMENTO)
            Me.columnMAIL1 = New Global.System.Data.DataColumn("MAIL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAIL1)
            Me.columnMAIL2 = New Global.System.Data.DataColumn("MAIL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAIL2)
            Me.columnURL1 = New Global.System.Data.DataColumn("URL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL1)
            Me.columnURL2 = New Global.System.Data.DataColumn("URL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL2)
            Me.columnTEL1 = New Global.System.Data.DataColumn("TEL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL1)
            Me.columnTEL1_NAISEN = New Global.System.Data.DataColumn("TEL1_NAISEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL1_NAISEN)
            Me.columnTEL2 = New Global.System.Data.DataColumn("TEL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL2)
            Me.columnTEL2_NAISEN = New Global.System.Data.DataColumn("TEL2_NAISEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL2_NAISEN)
            Me.columnTEL_KEITAI = New Global.System.Data.DataColumn("TEL_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_KEITAI)
            Me.columnTEL_KEITAI_MAIL = New Global.System.Data.DataColumn("TEL_KEITAI_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_KEITAI_MAIL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnYUBIN1 = New Global.System.Data.DataColumn("YUBIN1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYUBIN1)
            Me.columnJYUSYO1_1 = New Global.System.Data.DataColumn("JYUSYO1_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJYUSYO1_1)
            Me.columnJYUSYO1_2 = New Global.System.Data.DataColumn("JYUSYO1_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJYUSYO1_2)
            Me.columnJYUSYO1_3 = New Global.System.Data.DataColumn("JYUSYO1_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJYUSYO1_3)
            Me.columnYUBIN2 = New Global.System.Data.DataColumn("YUBIN2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYUBIN2)
            Me.columnJYUSYO2_1 = New Global.System.Data.DataColumn("JYUSYO2_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJYUSYO2_1)
            Me.columnJYUSYO2_2 = New Global.System.Data.DataColumn("JYUSYO2_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJYUSYO2_2)
            Me.columnJYUSYO2_3 = New Global.System.Data.DataColumn("JYUSYO2_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJYUSYO2_3)
            Me.columnKANRI_FLG1 = New Global.System.Data.DataColumn("KANRI_FLG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKANRI_FLG1)
            Me.columnKANRI_FLG2 = New Global.System.Data.DataColumn("KANRI_FLG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKANRI_FLG2)
            Me.columnKANRI_FLG3 = New Global.System.Data.DataColumn("KANRI_FLG3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKANRI_FLG3)
            Me.columnKANRI_FLG4 = New Global.System.Data.DataColumn("KANRI_FLG4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKANRI_FLG4)
            Me.columnKANRI_FLG5 = New Global.System.Data.DataColumn("KANRI_FLG5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKANRI_FLG5)
            Me.columnUSER_KYOTEN = New Global.System.Data.DataColumn("USER_KYOTEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_KYOTEN)
            Me.columnUSER_BU = New Global.System.Data.DataColumn("USER_BU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_BU)
            Me.columnUSER_KA = New Global.System.Data.DataColumn("USER_KA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_KA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnUSER_SERIAL.MaxLength = 7
            Me.columnREV.MaxLength = 3
            Me.columnHISTORY_FLG.MaxLength = 1
            Me.columnDIVISION_FLG.MaxLength = 1
            Me.columnWRITE_SERIAL.MaxLength = 7
            Me.columnKAISYA_SERIAL.MaxLength = 11
            Me.columnSYS_NAME.MaxLength = 100
            Me.columnUSER_RANK.MaxLength = 40
            Me.columnCUNTRY.MaxLength = 30
            Me.columnUSER_ID.MaxLength = 20
            Me.columnPASS.MaxLength = 20
            Me.columnUSR_NAME.MaxLength = 20
            Me.columnMIYOJI.MaxLength = 20
            Me.columnMIYOJI_FURI.MaxLength = 20
            Me.columnNAMAE.MaxLength = 20
            Me.columnNAMAE_FURI.MaxLength = 20
            Me.columnFIRST_NAME.MaxLength = 20
            Me.columnSECAND_NAME.MaxLength = 20
            Me.columnKOMENTO.MaxLength = 536870910
            Me.columnMAIL1.MaxLength = 70
            Me.columnMAIL2.MaxLength = 70
            Me.columnURL1.MaxLength = 100
            Me.columnURL2.MaxLength = 100
            Me.columnTEL1.MaxLength = 40
            Me.columnTEL1_NAISEN.MaxLength = 20
            Me.columnTEL2.MaxLength = 40
            Me.columnTEL2_NAISEN.MaxLength = 20
            Me.columnTEL_KEITAI.MaxLength = 20
            Me.columnTEL_KEITAI_MAIL.MaxLength = 50
            Me.columnFAX.MaxLength = 20
            Me.columnYUBIN1.MaxLength = 20
            Me.columnJYUSYO1_1.MaxLength = 100
            Me.columnJYUSYO1_2.MaxLength = 100
            Me.columnJYUSYO1_3.MaxLength = 100
            Me.columnYUBIN2.MaxLength = 20
            Me.columnJYUSYO2_1.MaxLength = 100
            Me.columnJYUSYO2_2.MaxLength = 100
            Me.columnJYUSYO2_3.MaxLength = 100
            Me.columnKANRI_FLG1.MaxLength = 100
            Me.columnKANRI_FLG2.MaxLength = 100
            Me.columnKANRI_FLG3.MaxLength = 100
            Me.columnKANRI_FLG4.MaxLength = 100
            Me.columnKANRI_FLG5.MaxLength = 100
            Me.columnUSER_KYOTEN.MaxLength = 50
            Me.columnUSER_BU.MaxLength = 50
            Me.columnUSER_KA.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBPS_USERRow() As BPS_USERRow
            Return CType(Me.NewRow,BPS_USERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BPS_USERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BPS_USERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BPS_USERRowChangedEvent) Is Nothing) Then
                RaiseEvent BPS_USERRowChanged(Me, New BPS_USERRowChangeEvent(CType(e.Row,BPS_USERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BPS_USERRowChangingEvent) Is Nothing) Then
                RaiseEvent BPS_USERRowChanging(Me, New BPS_USERRowChangeEvent(CType(e.Row,BPS_USERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BPS_USERRowDeletedEvent) Is Nothing) Then
                RaiseEvent BPS_USERRowDeleted(Me, New BPS_USERRowChangeEvent(CType(e.Row,BPS_USERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BPS_USERRowDeletingEvent) Is Nothing) Then
                RaiseEvent BPS_USERRowDeleting(Me, New BPS_USERRowChangeEvent(CType(e.Row,BPS_USERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBPS_USERRow(ByVal row As BPS_USERRow)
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
            attribute2.FixedValue = "BPS_USERDataTable"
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
    Partial Public Class J_KAISYADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnJISYA_NAME As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnJISYA_ZIP As Global.System.Data.DataColumn
        
        Private columnJISYA_JYUSYO1 As Global.System.Data.DataColumn
        
        Private columnJISYA_JYUSYO2 As Global.System.Data.DataColumn
        
        Private columnJISYA_JYUSYO3 As Global.System.Data.DataColumn
        
        Private columnJISTA_ATESAKI As Global.System.Data.DataColumn
        
        Private columnBIKOU As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnSYOHI_ZEI As Global.System.Data.DataColumn
        
        Private columnFURIKOMI_1 As Global.System.Data.DataColumn
        
        Private columnFURIKOMI_2 As Global.System.Data.DataColumn
        
        Private columnFURIKOMI_3 As Global.System.Data.DataColumn
        
        Private columnFURIKOMI_4 As Global.System.Data.DataColumn
        
        Private columnFURIKOMI_5 As Global.System.Data.DataColumn
        
        Private columnFURIKOMI_6 As Global.System.Data.DataColumn
        
        Private columnKAISYA_MAIL As Global.System.Data.DataColumn
        
        Private columnKAISYA_URL As Global.System.Data.DataColumn
        
        Private columnSYAIN_SIME_1 As Global.System.Data.DataColumn
        
        Private columnSYAIN_SIME_2 As Global.System.Data.DataColumn
        
        Private columnSYAIN_SIME_3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "J_KAISYA"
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
        Public ReadOnly Property JISYA_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISYA_NAME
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
        Public ReadOnly Property JISYA_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISYA_ZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JISYA_JYUSYO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISYA_JYUSYO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JISYA_JYUSYO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISYA_JYUSYO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JISYA_JYUSYO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISYA_JYUSYO3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JISTA_ATESAKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISTA_ATESAKI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIKOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYOHI_ZEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYOHI_ZEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FURIKOMI_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFURIKOMI_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FURIKOMI_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFURIKOMI_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FURIKOMI_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFURIKOMI_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FURIKOMI_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFURIKOMI_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FURIKOMI_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFURIKOMI_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FURIKOMI_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFURIKOMI_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_SIME_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_SIME_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_SIME_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_SIME_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_SIME_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_SIME_3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As J_KAISYARow
            Get
                Return CType(Me.Rows(index),J_KAISYARow)
            End Get
        End Property
        
        Public Event J_KAISYARowChanging As J_KAISYARowChangeEventHandler
        
        Public Event J_KAISYARowChanged As J_KAISYARowChangeEventHandler
        
        Public Event J_KAISYARowDeleting As J_KAISYARowChangeEventHandler
        
        Public Event J_KAISYARowDeleted As J_KAISYARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_KAISYARow(ByVal row As J_KAISYARow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
