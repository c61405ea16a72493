Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZALREVAN_SYSTEMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveZALREVAN_SYSTEMRow(ByVal row As ZALREVAN_SYSTEMRow)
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
            attribute2.FixedValue = "ZALREVAN_SYSTEMDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VIEW_NITEI_CAR_LISTDataTable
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
        
        Private columnN_TIME_START As Global.System.Data.DataColumn
        
        Private columnN_TIME_END As Global.System.Data.DataColumn
        
        Private columnCAR_END_FLG As Global.System.Data.DataColumn
        
        Private columnCAR_SHIME_FLG As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_START As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_END As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_KYUKEI As Global.System.Data.DataColumn
        
        Private columnCHIKOKU_TIME As Global.System.Data.DataColumn
        
        Private columnZANGYO_TIME As Global.System.Data.DataColumn
        
        Private columnC_MONEY_KAI As Global.System.Data.DataColumn
        
        Private columnC_MONEY_URI As Global.System.Data.DataColumn
        
        Private columnC_MONEY_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnC_MONEY_URI_Zan As Global.System.Data.DataColumn
        
        Private columnC_MONEY_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnC_MONEY_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI_Zan As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnC_JITU__Add_NAME As Global.System.Data.DataColumn
        
        Private columnC_JITU_KAI_Add As Global.System.Data.DataColumn
        
        Private columnC_JITU_URI_Add As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_NAME As Global.System.Data.DataColumn
        
        Private columnGENBA_NAME As Global.System.Data.DataColumn
        
        Private columnSAGYO_NAME2 As Global.System.Data.DataColumn
        
        Private columnEND_STATE As Global.System.Data.DataColumn
        
        Private columnC_SeikyuV_FLG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIEW_NITEI_CAR_LIST"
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
        Public ReadOnly Property SAGYO_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAGYO_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property END_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SeikyuV_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SeikyuV_FLG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIEW_NITEI_CAR_LISTRow
            Get
                Return CType(Me.Rows(index),VIEW_NITEI_CAR_LISTRow)
            End Get
        End Property
        
        Public Event VIEW_NITEI_CAR_LISTRowChanging As VIEW_NITEI_CAR_LISTRowChangeEventHandler
        
        Public Event VIEW_NITEI_CAR_LISTRowChanged As VIEW_NITEI_CAR_LISTRowChangeEventHandler
        
        Public Event VIEW_NITEI_CAR_LISTRowDeleting As VIEW_NITEI_CAR_LISTRowChangeEventHandler
        
        Public Event VIEW_NITEI_CAR_LISTRowDeleted As VIEW_NITEI_CAR_LISTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_NITEI_CAR_LISTRow(ByVal row As VIEW_NITEI_CAR_LISTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_NITEI_CAR_LISTRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal CAR_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal CAR_TYPE As String,  _
                    ByVal CAR_NAME As String,  _
                    ByVal CAR_NO As String,  _
                    ByVal SET_DAY As String,  _
                    ByVal SY_YOUBI As String,  _
                    ByVal SY_DAY_CLASS As String,  _
                    ByVal SY_YOTEI_FLG1 As Boolean,  _
                    ByVal SY_DAY_BIKOU As String,  _
                    ByVal NITEI_CODE As String,  _
                    ByVal N_TORIHIKI_CODE As String,  _
                    ByVal N_GENBA_CODE As String,  _
                    ByVal N_TIME_START As String,  _
                    ByVal N_TIME_END As String,  _
                    ByVal CAR_END_FLG As Boolean,  _
                    ByVal CAR_SHIME_FLG As Boolean,  _
                    ByVal JITU_TIME_START As String,  _
                    ByVal JITU_TIME_END As String,  _
                    ByVal JITU_TIME_KYUKEI As String,  _
                    ByVal CHIKOKU_TIME As String,  _
                    ByVal ZANGYO_TIME As String,  _
                    ByVal C_MONEY_KAI As Integer,  _
                    ByVal C_MONEY_URI As Integer,  _
                    ByVal C_MONEY_KAI_Zan As Integer,  _
                    ByVal C_MONEY_URI_Zan As Integer,  _
                    ByVal C_MONEY_KAI_Cikoku As Integer,  _
                    ByVal C_MONEY_URI_Cikoku As Integer,  _
                    ByVal C_JITU_KAI As Integer,  _
                    ByVal C_JITU_URI As Integer,  _
                    ByVal C_JITU_KAI_Zan As Integer,  _
                    ByVal C_JITU_URI_Zan As Integer,  _
                    ByVal C_JITU_KAI_Cikoku As Integer,  _
                    ByVal C_JITU_URI_Cikoku As Integer,  _
                    ByVal C_JITU__Add_NAME As String,  _
                    ByVal C_JITU_KAI_Add As Integer,  _
                    ByVal C_JITU_URI_Add As Integer,  _
                    ByVal TORIHIKI_NAME As String,  _
                    ByVal GENBA_NAME As String,  _
                    ByVal SAGYO_NAME2 As String,  _
                    ByVal END_STATE As String,  _
                    ByVal C_SeikyuV_FLG As Boolean) As VIEW_NITEI_CAR_LISTRow
            Dim rowVIEW_NITEI_CAR_LISTRow As VIEW_NITEI_CAR_LISTRow = CType(Me.NewRow,VIEW_NITEI_CAR_LISTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, CAR_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, CAR_TYPE, CAR_NAME, CAR_NO, SET_DAY, SY_YOUBI, SY_DAY_CLASS, SY_YOTEI_FLG1, SY_DAY_BIKOU, NITEI_CODE, N_TORIHIKI_CODE, N_GENBA_CODE, N_TIME_START, N_TIME_END, CAR_END_FLG, CAR_SHIME_FLG, JITU_TIME_START, JITU_TIME_END, JITU_TIME_KYUKEI, CHIKOKU_TIME, ZANGYO_TIME, C_MONEY_KAI, C_MONEY_URI, C_MONEY_KAI_Zan, C_MONEY_URI_Zan, C_MONEY_KAI_Cikoku, C_MONEY_URI_Cikoku, C_JITU_KAI, C_JITU_URI, C_JITU_KAI_Zan, C_JITU_URI_Zan, C_JITU_KAI_Cikoku, C_JITU_URI_Cikoku, C_JITU__Add_NAME, C_JITU_KAI_Add, C_JITU_URI_Add, TORIHIKI_NAME, GENBA_NAME, SAGYO_NAME2, END_STATE, C_SeikyuV_FLG}
            rowVIEW_NITEI_CAR_LISTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_NITEI_CAR_LISTRow)
            Return rowVIEW_NITEI_CAR_LISTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_NITEI_CAR_LISTDataTable = CType(MyBase.Clone,VIEW_NITEI_CAR_LISTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_NITEI_CAR_LISTDataTable()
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
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnSY_YOUBI = MyBase.Columns("SY_YOUBI")
            Me.columnSY_DAY_CLASS = MyBase.Columns("SY_DAY_CLASS")
            Me.columnSY_YOTEI_FLG1 = MyBase.Columns("SY_YOTEI_FLG1")
            Me.columnSY_DAY_BIKOU = MyBase.Columns("SY_DAY_BIKOU")
            Me.columnNITEI_CODE = MyBase.Columns("NITEI_CODE")
            Me.columnN_TORIHIKI_CODE = MyBase.Columns("N_TORIHIKI_CODE")
            Me.columnN_GENBA_CODE = MyBase.Columns("N_GENBA_CODE")
            Me.columnN_TIME_START = MyBase.Columns("N_TIME_START")
            Me.columnN_TIME_END = MyBase.Columns("N_TIME_END")
            Me.columnCAR_END_FLG = MyBase.Columns("CAR_END_FLG")
            Me.columnCAR_SHIME_FLG = MyBase.Columns("CAR_SHIME_FLG")
            Me.columnJITU_TIME_START = MyBase.Columns("JITU_TIME_START")
            Me.columnJITU_TIME_END = MyBase.Columns("JITU_TIME_END")
            Me.columnJITU_TIME_KYUKEI = MyBase.Columns("JITU_TIME_KYUKEI")
            Me.columnCHIKOKU_TIME = MyBase.Columns("CHIKOKU_TIME")
            Me.columnZANGYO_TIME = MyBase.Columns("ZANGYO_TIME")
            Me.columnC_MONEY_KAI = MyBase.Columns("C_MONEY_KAI")
            Me.columnC_MONEY_URI = MyBase.Columns("C_MONEY_URI")
            Me.columnC_MONEY_KAI_Zan = MyBase.Columns("C_MONEY_KAI_Zan")
            Me.columnC_MONEY_URI_Zan = MyBase.Columns("C_MONEY_URI_Zan")
            Me.columnC_MONEY_KAI_Cikoku = MyBase.Columns("C_MONEY_KAI_Cikoku")
            Me.columnC_MONEY_URI_Cikoku = MyBase.Columns("C_MONEY_URI_Cikoku")
            Me.columnC_JITU_KAI = MyBase.Columns("C_JITU_KAI")
            Me.columnC_JITU_URI = MyBase.Columns("C_JITU_URI")
            Me.columnC_JITU_KAI_Zan = MyBase.Columns("C_JITU_KAI_Zan")
            Me.columnC_JITU_URI_Zan = MyBase.Columns("C_JITU_URI_Zan")
            Me.columnC_JITU_KAI_Cikoku = MyBase.Columns("C_JITU_KAI_Cikoku")
            Me.columnC_JITU_URI_Cikoku = MyBase.Columns("C_JITU_URI_Cikoku")
            Me.columnC_JITU__Add_NAME = MyBase.Columns("C_JITU__Add_NAME")
            Me.columnC_JITU_KAI_Add = MyBase.Columns("C_JITU_KAI_Add")
            Me.columnC_JITU_URI_Add = MyBase.Columns("C_JITU_URI_Add")
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnSAGYO_NAME2 = MyBase.Columns("SAGYO_NAME2")
            Me.columnEND_STATE = MyBase.Columns("END_STATE")
            Me.columnC_SeikyuV_FLG = MyBase.Columns("C_SeikyuV_FLG")
        End Sub
        
    End Class
    
End Class
