Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BPS_PURUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "BPS_PURUDataTable"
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
    Partial Public Class BPS_USERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnUSER_SERIAL As Global.System.Data.DataColumn
        
        Private columnREV As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRYDAY As Global.System.Data.DataColumn
        
        Private columnWRITE_SERIAL As Global.System.Data.DataColumn
        
        Private columnKAISYA_SERIAL As Global.System.Data.DataColumn
        
        Private columnSYS_NAME As Global.System.Data.DataColumn
        
        Private columnUSER_RANK As Global.System.Data.DataColumn
        
        Private columnCUNTRY As Global.System.Data.DataColumn
        
        Private columnUSER_ID As Global.System.Data.DataColumn
        
        Private columnPASS As Global.System.Data.DataColumn
        
        Private columnUSR_NAME As Global.System.Data.DataColumn
        
        Private columnMIYOJI As Global.System.Data.DataColumn
        
        Private columnMIYOJI_FURI As Global.System.Data.DataColumn
        
        Private columnNAMAE As Global.System.Data.DataColumn
        
        Private columnNAMAE_FURI As Global.System.Data.DataColumn
        
        Private columnFIRST_NAME As Global.System.Data.DataColumn
        
        Private columnSECAND_NAME As Global.System.Data.DataColumn
        
        Private columnKOMENTO As Global.System.Data.DataColumn
        
        Private columnMAIL1 As Global.System.Data.DataColumn
        
        Private columnMAIL2 As Global.System.Data.DataColumn
        
        Private columnURL1 As Global.System.Data.DataColumn
        
        Private columnURL2 As Global.System.Data.DataColumn
        
        Private columnTEL1 As Global.System.Data.DataColumn
        
        Private columnTEL1_NAISEN As Global.System.Data.DataColumn
        
        Private columnTEL2 As Global.System.Data.DataColumn
        
        Private columnTEL2_NAISEN As Global.System.Data.DataColumn
        
        Private columnTEL_KEITAI As Global.System.Data.DataColumn
        
        Private columnTEL_KEITAI_MAIL As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnYUBIN1 As Global.System.Data.DataColumn
        
        Private columnJYUSYO1_1 As Global.System.Data.DataColumn
        
        Private columnJYUSYO1_2 As Global.System.Data.DataColumn
        
        Private columnJYUSYO1_3 As Global.System.Data.DataColumn
        
        Private columnYUBIN2 As Global.System.Data.DataColumn
        
        Private columnJYUSYO2_1 As Global.System.Data.DataColumn
        
        Private columnJYUSYO2_2 As Global.System.Data.DataColumn
        
        Private columnJYUSYO2_3 As Global.System.Data.DataColumn
        
        Private columnKANRI_FLG1 As Global.System.Data.DataColumn
        
        Private columnKANRI_FLG2 As Global.System.Data.DataColumn
        
        Private columnKANRI_FLG3 As Global.System.Data.DataColumn
        
        Private columnKANRI_FLG4 As Global.System.Data.DataColumn
        
        Private columnKANRI_FLG5 As Global.System.Data.DataColumn
        
        Private columnUSER_KYOTEN As Global.System.Data.DataColumn
        
        Private columnUSER_BU As Global.System.Data.DataColumn
        
        Private columnUSER_KA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BPS_USER"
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
        Public ReadOnly Property USER_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_SERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV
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
        Public ReadOnly Property WRITE_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWRITE_SERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_SERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYS_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYS_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USER_RANKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_RANK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUNTRYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUNTRY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MIYOJIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIYOJI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MIYOJI_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIYOJI_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMAE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMAE_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMAE_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SECAND_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSECAND_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAIL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAIL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAIL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAIL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property URL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property URL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL1_NAISENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL1_NAISEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL2_NAISENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL2_NAISEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_KEITAI_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_KEITAI_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YUBIN1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYUBIN1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JYUSYO1_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJYUSYO1_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JYUSYO1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJYUSYO1_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JYUSYO1_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJYUSYO1_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YUBIN2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYUBIN2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JYUSYO2_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJYUSYO2_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JYUSYO2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJYUSYO2_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JYUSYO2_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJYUSYO2_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KANRI_FLG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKANRI_FLG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KANRI_FLG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKANRI_FLG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KANRI_FLG3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKANRI_FLG3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KANRI_FLG4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKANRI_FLG4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KANRI_FLG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKANRI_FLG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USER_KYOTENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_KYOTEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USER_BUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_BU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USER_KAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_KA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BPS_USERRow
            Get
                Return CType(Me.Rows(index),BPS_USERRow)
            End Get
        End Property
        
        Public Event BPS_USERRowChanging As BPS_USERRowChangeEventHandler
        
        Public Event BPS_USERRowChanged As BPS_USERRowChangeEventHandler
        
        Public Event BPS_USERRowDeleting As BPS_USERRowChangeEventHandler
        
        Public Event BPS_USERRowDeleted As BPS_USERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBPS_USERRow(ByVal row As BPS_USERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBPS_USERRow(ByVal USER_SERIAL As String, ByVal REV As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRYDAY As Date, ByVal WRITE_SERIAL As String, ByVal KAISYA_SERIAL As String, ByVal SYS_NAME As String, ByVal USER_RANK As String, ByVal CUNTRY As String, ByVal USER_ID As String, ByVal PASS As String, ByVal USR_NAME As String, ByVal MIYOJI As String, ByVal MIYOJI_FURI As String, ByVal NAMAE As String, ByVal NAMAE_FURI As String, ByVal FIRST_NAME As String, ByVal SECAND_NAME As String, ByVal KOMENTO As String, ByVal MAIL1 As String, ByVal MAIL2 As String, ByVal URL1 As String, ByVal URL2 As String, ByVal TEL1 As String, ByVal TEL1_NAISEN As String, ByVal TEL2 As String, ByVal TEL2_NAISEN As String, ByVal TEL_KEITAI As String, ByVal TEL_KEITAI_MAIL As String, ByVal FAX As String, ByVal YUBIN1 As String, ByVal JYUSYO1_1 As String, ByVal JYUSYO1_2 As String, ByVal JYUSYO1_3 As String, ByVal YUBIN2 As String, ByVal JYUSYO2_1 As String, ByVal JYUSYO2_2 As String, ByVal JYUSYO2_3 As String, ByVal KANRI_FLG1 As String, ByVal KANRI_FLG2 As String, ByVal KANRI_FLG3 As String, ByVal KANRI_FLG4 As String, ByVal KANRI_FLG5 As String, ByVal USER_KYOTEN As String, ByVal USER_BU As String, ByVal USER_KA As String) As BPS_USERRow
            Dim rowBPS_USERRow As BPS_USERRow = CType(Me.NewRow,BPS_USERRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, USER_SERIAL, REV, HISTORY_FLG, DIVISION_FLG, ENTRYDAY, WRITE_SERIAL, KAISYA_SERIAL, SYS_NAME, USER_RANK, CUNTRY, USER_ID, PASS, USR_NAME, MIYOJI, MIYOJI_FURI, NAMAE, NAMAE_FURI, FIRST_NAME, SECAND_NAME, KOMENTO, MAIL1, MAIL2, URL1, URL2, TEL1, TEL1_NAISEN, TEL2, TEL2_NAISEN, TEL_KEITAI, TEL_KEITAI_MAIL, FAX, YUBIN1, JYUSYO1_1, JYUSYO1_2, JYUSYO1_3, YUBIN2, JYUSYO2_1, JYUSYO2_2, JYUSYO2_3, KANRI_FLG1, KANRI_FLG2, KANRI_FLG3, KANRI_FLG4, KANRI_FLG5, USER_KYOTEN, USER_BU, USER_KA}
            rowBPS_USERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBPS_USERRow)
            Return rowBPS_USERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As BPS_USERRow
            Return CType(Me.Rows.Find(New Object() {ID}),BPS_USERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BPS_USERDataTable = CType(MyBase.Clone,BPS_USERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BPS_USERDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnUSER_SERIAL = MyBase.Columns("USER_SERIAL")
            Me.columnREV = MyBase.Columns("REV")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRYDAY = MyBase.Columns("ENTRYDAY")
            Me.columnWRITE_SERIAL = MyBase.Columns("WRITE_SERIAL")
            Me.columnKAISYA_SERIAL = MyBase.Columns("KAISYA_SERIAL")
            Me.columnSYS_NAME = MyBase.Columns("SYS_NAME")
            Me.columnUSER_RANK = MyBase.Columns("USER_RANK")
            Me.columnCUNTRY = MyBase.Columns("CUNTRY")
            Me.columnUSER_ID = MyBase.Columns("USER_ID")
            Me.columnPASS = MyBase.Columns("PASS")
            Me.columnUSR_NAME = MyBase.Columns("USR_NAME")
            Me.columnMIYOJI = MyBase.Columns("MIYOJI")
            Me.columnMIYOJI_FURI = MyBase.Columns("MIYOJI_FURI")
            Me.columnNAMAE = MyBase.Columns("NAMAE")
            Me.columnNAMAE_FURI = MyBase.Columns("NAMAE_FURI")
            Me.columnFIRST_NAME = MyBase.Columns("FIRST_NAME")
            Me.columnSECAND_NAME = MyBase.Columns("SECAND_NAME")
            Me.columnKOMENTO = MyBase.Columns("KOMENTO")
            Me.columnMAIL1 = MyBase.Columns("MAIL1")
            Me.columnMAIL2 = MyBase.Columns("MAIL2")
            Me.columnURL1 = MyBase.Columns("URL1")
            Me.columnURL2 = MyBase.Columns("URL2")
            Me.columnTEL1 = MyBase.Columns("TEL1")
            Me.columnTEL1_NAISEN = MyBase.Columns("TEL1_NAISEN")
            Me.columnTEL2 = MyBase.Columns("TEL2")
            Me.columnTEL2_NAISEN = MyBase.Columns("TEL2_NAISEN")
            Me.columnTEL_KEITAI = MyBase.Columns("TEL_KEITAI")
            Me.columnTEL_KEITAI_MAIL = MyBase.Columns("TEL_KEITAI_MAIL")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnYUBIN1 = MyBase.Columns("YUBIN1")
            Me.columnJYUSYO1_1 = MyBase.Columns("JYUSYO1_1")
            Me.columnJYUSYO1_2 = MyBase.Columns("JYUSYO1_2")
            Me.columnJYUSYO1_3 = MyBase.Columns("JYUSYO1_3")
            Me.columnYUBIN2 = MyBase.Columns("YUBIN2")
            Me.columnJYUSYO2_1 = MyBase.Columns("JYUSYO2_1")
            Me.columnJYUSYO2_2 = MyBase.Columns("JYUSYO2_2")
            Me.columnJYUSYO2_3 = MyBase.Columns("JYUSYO2_3")
            Me.columnKANRI_FLG1 = MyBase.Columns("KANRI_FLG1")
            Me.columnKANRI_FLG2 = MyBase.Columns("KANRI_FLG2")
            Me.columnKANRI_FLG3 = MyBase.Columns("KANRI_FLG3")
            Me.columnKANRI_FLG4 = MyBase.Columns("KANRI_FLG4")
            Me.columnKANRI_FLG5 = MyBase.Columns("KANRI_FLG5")
            Me.columnUSER_KYOTEN = MyBase.Columns("USER_KYOTEN")
            Me.columnUSER_BU = MyBase.Columns("USER_BU")
            Me.columnUSER_KA = MyBase.Columns("USER_KA")
        End Sub
        
    End Class
    
End Class
