Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAIN_YOTEIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnSYAIN_CODE = New Global.System.Data.DataColumn("SYAIN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnSET_DAY = New Global.System.Data.DataColumn("SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET_DAY)
            Me.columnS_YOTEI_CODE = New Global.System.Data.DataColumn("S_YOTEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_YOTEI_CODE)
            Me.columnSY_YOUBI = New Global.System.Data.DataColumn("SY_YOUBI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_YOUBI)
            Me.columnSY_DAY_CLASS = New Global.System.Data.DataColumn("SY_DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_DAY_CLASS)
            Me.columnSY_YOTEI_FLG1 = New Global.System.Data.DataColumn("SY_YOTEI_FLG1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_YOTEI_FLG1)
            Me.columnSY_YOTEI_FLG2 = New Global.System.Data.DataColumn("SY_YOTEI_FLG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_YOTEI_FLG2)
            Me.columnSY_DAY_BIKOU = New Global.System.Data.DataColumn("SY_DAY_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_DAY_BIKOU)
            Me.columnNITEI_CODE = New Global.System.Data.DataColumn("NITEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNITEI_CODE)
            Me.columnN_TIME_START = New Global.System.Data.DataColumn("N_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_START)
            Me.columnN_TIME_END = New Global.System.Data.DataColumn("N_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_END)
            Me.columnN_TORIHIKI_CODE = New Global.System.Data.DataColumn("N_TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TORIHIKI_CODE)
            Me.columnN_GENBA_CODE = New Global.System.Data.DataColumn("N_GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_GENBA_CODE)
            Me.columnSYAIN_END_FLG = New Global.System.Data.DataColumn("SYAIN_END_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_END_FLG)
            Me.columnSYAIN_SHIME_FLG = New Global.System.Data.DataColumn("SYAIN_SHIME_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_SHIME_FLG)
            Me.columnJITU_TIME_START = New Global.System.Data.DataColumn("JITU_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_TIME_START)
            Me.columnJITU_TIME_END = New Global.System.Data.DataColumn("JITU_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_TIME_END)
            Me.columnCHIKOKU_TIME = New Global.System.Data.DataColumn("CHIKOKU_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHIKOKU_TIME)
            Me.columnZANGYO_TIME = New Global.System.Data.DataColumn("ZANGYO_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZANGYO_TIME)
            Me.columnSYAIN_NAME = New Global.System.Data.DataColumn("SYAIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_NAME)
            Me.columnSYAIN_FURI = New Global.System.Data.DataColumn("SYAIN_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_FURI)
            Me.columnSA_MONEY_KAI = New Global.System.Data.DataColumn("SA_MONEY_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_MONEY_KAI)
            Me.columnSA_MONEY_URI = New Global.System.Data.DataColumn("SA_MONEY_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_MONEY_URI)
            Me.columnSA_MONEY_KAI_Zan = New Global.System.Data.DataColumn("SA_MONEY_KAI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_MONEY_KAI_Zan)
            Me.columnSA_MONEY_URI_Zan = New Global.System.Data.DataColumn("SA_MONEY_URI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_MONEY_URI_Zan)
            Me.columnSA_MONEY_KAI_Cikoku = New Global.System.Data.DataColumn("SA_MONEY_KAI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_MONEY_KAI_Cikoku)
            Me.columnSA_MONEY_URI_Cikoku = New Global.System.Data.DataColumn("SA_MONEY_URI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_MONEY_URI_Cikoku)
            Me.columnSA_SYOHIN_NAME = New Global.System.Data.DataColumn("SA_SYOHIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_SYOHIN_NAME)
            Me.columnSA_SAGYO_NAME = New Global.System.Data.DataColumn("SA_SAGYO_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_SAGYO_NAME)
            Me.columnSA_JITU_KAI = New Global.System.Data.DataColumn("SA_JITU_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU_KAI)
            Me.columnSA_JITU_URI = New Global.System.Data.DataColumn("SA_JITU_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU_URI)
            Me.columnSA_JITU_KAI_Zan = New Global.System.Data.DataColumn("SA_JITU_KAI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU_KAI_Zan)
            Me.columnSA_JITU_URI_Zan = New Global.System.Data.DataColumn("SA_JITU_URI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU_URI_Zan)
            Me.columnSA_JITU_KAI_Cikoku = New Global.System.Data.DataColumn("SA_JITU_KAI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU_KAI_Cikoku)
            Me.columnSA_JITU_URI_Cikoku = New Global.System.Data.DataColumn("SA_JITU_URI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU_URI_Cikoku)
            Me.columnSA_JITU__Add_NAME = New Global.System.Data.DataColumn("SA_JITU__Add_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU__Add_NAME)
            Me.columnSA_JITU_KAI_Add = New Global.System.Data.DataColumn("SA_JITU_KAI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU_KAI_Add)
            Me.columnSA_JITU_URI_Add = New Global.System.Data.DataColumn("SA_JITU_URI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_JITU_URI_Add)
            Me.columnJITU_TIME_KYUKEI = New Global.System.Data.DataColumn("JITU_TIME_KYUKEI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_TIME_KYUKEI)
            Me.columnEND_STATE = New Global.System.Data.DataColumn("END_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_STATE)
            Me.columnSA_SAGYO_NAME2 = New Global.System.Data.DataColumn("SA_SAGYO_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_SAGYO_NAME2)
            Me.columnSA_SeikyuV_FLG = New Global.System.Data.DataColumn("SA_SeikyuV_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_SeikyuV_FLG)
            Me.columnOYA = New Global.System.Data.DataColumn("OYA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOYA)
            Me.columnSA_MEISAI_FLG = New Global.System.Data.DataColumn("SA_MEISAI_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA_MEISAI_FLG)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnSYAIN_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnSET_DAY.MaxLength = 10
            Me.columnS_YOTEI_CODE.MaxLength = 20
            Me.columnSY_YOUBI.MaxLength = 10
            Me.columnSY_DAY_CLASS.MaxLength = 20
            Me.columnSY_YOTEI_FLG2.MaxLength = 20
            Me.columnSY_DAY_BIKOU.MaxLength = 200
            Me.columnNITEI_CODE.MaxLength = 20
            Me.columnN_TIME_START.MaxLength = 20
            Me.columnN_TIME_END.MaxLength = 20
            Me.columnN_TORIHIKI_CODE.MaxLength = 50
            Me.columnN_GENBA_CODE.MaxLength = 20
            Me.columnJITU_TIME_START.MaxLength = 10
            Me.columnJITU_TIME_END.MaxLength = 10
            Me.columnCHIKOKU_TIME.MaxLength = 10
            Me.columnZANGYO_TIME.MaxLength = 10
            Me.columnSYAIN_NAME.MaxLength = 20
            Me.columnSYAIN_FURI.MaxLength = 20
            Me.columnSA_SYOHIN_NAME.MaxLength = 50
            Me.columnSA_SAGYO_NAME.MaxLength = 50
            Me.columnSA_JITU__Add_NAME.MaxLength = 50
            Me.columnJITU_TIME_KYUKEI.MaxLength = 10
            Me.columnEND_STATE.MaxLength = 20
            Me.columnSA_SAGYO_NAME2.MaxLength = 50
            Me.columnOYA.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_SYAIN_YOTEIRow() As J_SYAIN_YOTEIRow
            Return CType(Me.NewRow,J_SYAIN_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_SYAIN_YOTEIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_SYAIN_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent J_SYAIN_YOTEIRowChanged(Me, New J_SYAIN_YOTEIRowChangeEvent(CType(e.Row,J_SYAIN_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent J_SYAIN_YOTEIRowChanging(Me, New J_SYAIN_YOTEIRowChangeEvent(CType(e.Row,J_SYAIN_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent J_SYAIN_YOTEIRowDeleted(Me, New J_SYAIN_YOTEIRowChangeEvent(CType(e.Row,J_SYAIN_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent J_SYAIN_YOTEIRowDeleting(Me, New J_SYAIN_YOTEIRowChangeEvent(CType(e.Row,J_SYAIN_YOTEIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_SYAIN_YOTEIRow(ByVal row As J_SYAIN_YOTEIRow)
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
            attribute2.FixedValue = "J_SYAIN_YOTEIDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_GENBADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnGENBA_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnGENBA_STATUS As Global.System.Data.DataColumn
        
        Private columnGENBA_NAME As Global.System.Data.DataColumn
        
        Private columnGENBA_JYUSYO As Global.System.Data.DataColumn
        
        Private columnGENBA_BIKOU As Global.System.Data.DataColumn
        
        Private columnSYUGOU_JYUSYO As Global.System.Data.DataColumn
        
        Private columnJIMUSYO_JYUSYO As Global.System.Data.DataColumn
        
        Private columnGENBA_KADO_KUBUN As Global.System.Data.DataColumn
        
        Private columnJIMUSYO_TEL As Global.System.Data.DataColumn
        
        Private columnJIMUSYO_FAX As Global.System.Data.DataColumn
        
        Private columnGENBA_SHIME_FLG As Global.System.Data.DataColumn
        
        Private columnSHIME_Gyoumu_1 As Global.System.Data.DataColumn
        
        Private columnSHIME_Seikyu_1 As Global.System.Data.DataColumn
        
        Private columnSHIME_Nyukin_1 As Global.System.Data.DataColumn
        
        Private columnSHIME_Gyoumu_2 As Global.System.Data.DataColumn
        
        Private columnSHIME_Seikyu_2 As Global.System.Data.DataColumn
        
        Private columnSHIME_Nyukin_2 As Global.System.Data.DataColumn
        
        Private columnSHIME_Gyoumu_3 As Global.System.Data.DataColumn
        
        Private columnSHIME_Seikyu_3 As Global.System.Data.DataColumn
        
        Private columnSHIME_Nyukin_3 As Global.System.Data.DataColumn
        
        Private columnGENBA_TANKA_FLG As Global.System.Data.DataColumn
        
        Private columnGENBA_FURI As Global.System.Data.DataColumn
        
        Private columnKADOU_BI_SITEI1 As Global.System.Data.DataColumn
        
        Private columnKADOU_BI_SITEI2 As Global.System.Data.DataColumn
        
        Private columnKADOU_BI_SITEI3 As Global.System.Data.DataColumn
        
        Private columnKADOU_BI_SITEI4 As Global.System.Data.DataColumn
        
        Private columnKADOU_BI_SITEI5 As Global.System.Data.DataColumn
        
        Private columnKADOU_BI_FLG As Global.System.Data.DataColumn
        
        Private columnKADOU_SYUU_FLG As Global.System.Data.DataColumn
        
        Private columnTANTOU_NAME1 As Global.System.Data.DataColumn
        
        Private columnTANTOU_NAME2 As Global.System.Data.DataColumn
        
        Private columnTANTOU_NAME3 As Global.System.Data.DataColumn
        
        Private columnG_TIME_START As Global.System.Data.DataColumn
        
        Private columnG_TIME_END As Global.System.Data.DataColumn
        
        Private columnG_YOTEI_NINZU_Cnt As Global.System.Data.DataColumn
        
        Private columnG_YOTEI_CAR_Cnt As Global.System.Data.DataColumn
        
        Private columnGENBA_ZAHYOU As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_NAME As Global.System.Data.DataColumn
        
        Private columnTYPE_S As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_GENBA"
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
        Public ReadOnly Property GENBA_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_JYUSYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_JYUSYO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_BIKOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYUGOU_JYUSYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYUGOU_JYUSYO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JIMUSYO_JYUSYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJIMUSYO_JYUSYO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_KADO_KUBUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_KADO_KUBUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JIMUSYO_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJIMUSYO_TEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JIMUSYO_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJIMUSYO_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_SHIME_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_SHIME_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Gyoumu_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Gyoumu_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Seikyu_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Seikyu_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Nyukin_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Nyukin_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Gyoumu_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Gyoumu_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Seikyu_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Seikyu_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Nyukin_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Nyukin_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Gyoumu_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Gyoumu_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Seikyu_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Seikyu_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Nyukin_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Nyukin_3
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event T_GENBARowChanging As T_GENBARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event T_GENBARowChanged As T_GENBARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event T_GENBARowDeleting As T_GENBARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event T_GENBARowDeleted As T_GENBARowChangeEventHandler
        
    End Class
    
End Class
