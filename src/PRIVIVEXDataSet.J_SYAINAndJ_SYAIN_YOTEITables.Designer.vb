Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAINDataTable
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
            Me.columnSYAIN_NAME = New Global.System.Data.DataColumn("SYAIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_NAME)
            Me.columnSYAIN_FURI = New Global.System.Data.DataColumn("SYAIN_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_FURI)
            Me.columnKEISYOU = New Global.System.Data.DataColumn("KEISYOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEISYOU)
            Me.columnSYAIN_YUBIN = New Global.System.Data.DataColumn("SYAIN_YUBIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_YUBIN)
            Me.columnSYAIN_JYUSYO1 = New Global.System.Data.DataColumn("SYAIN_JYUSYO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_JYUSYO1)
            Me.columnSYAIN_JYUSYO2 = New Global.System.Data.DataColumn("SYAIN_JYUSYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_JYUSYO2)
            Me.columnSYAIN_JYUSYO_FURI = New Global.System.Data.DataColumn("SYAIN_JYUSYO_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_JYUSYO_FURI)
            Me.columnSYAIN_KEITAI = New Global.System.Data.DataColumn("SYAIN_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KEITAI)
            Me.columnSYAIN_TEL = New Global.System.Data.DataColumn("SYAIN_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_TEL)
            Me.columnSYAIN_FAX = New Global.System.Data.DataColumn("SYAIN_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_FAX)
            Me.columnSYAIN_BIRTH_DAY = New Global.System.Data.DataColumn("SYAIN_BIRTH_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_BIRTH_DAY)
            Me.columnSYAIN_NYUSYA_KUBUN = New Global.System.Data.DataColumn("SYAIN_NYUSYA_KUBUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_NYUSYA_KUBUN)
            Me.columnSYAIN_KIKAN_START = New Global.System.Data.DataColumn("SYAIN_KIKAN_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KIKAN_START)
            Me.columnSYAIN_KIKAN_END = New Global.System.Data.DataColumn("SYAIN_KIKAN_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KIKAN_END)
            Me.columnSYU_KANOU_DAY = New Global.System.Data.DataColumn("SYU_KANOU_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYU_KANOU_DAY)
            Me.columnSYAIN_STATUS = New Global.System.Data.DataColumn("SYAIN_STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_STATUS)
            Me.columnSYAIN_HONSEKI = New Global.System.Data.DataColumn("SYAIN_HONSEKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_HONSEKI)
            Me.columnSYAIN_GAKUREKI = New Global.System.Data.DataColumn("SYAIN_GAKUREKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_GAKUREKI)
            Me.columnSYAIN_SYOKUREKI = New Global.System.Data.DataColumn("SYAIN_SYOKUREKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_SYOKUREKI)
            Me.columnSYAIN_BIKOU = New Global.System.Data.DataColumn("SYAIN_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_BIKOU)
            Me.columnSINCYOU = New Global.System.Data.DataColumn("SINCYOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSINCYOU)
            Me.columnTAIJYU = New Global.System.Data.DataColumn("TAIJYU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAIJYU)
            Me.columnATU_LOW = New Global.System.Data.DataColumn("ATU_LOW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATU_LOW)
            Me.columnATU_TOP = New Global.System.Data.DataColumn("ATU_TOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATU_TOP)
            Me.columnPH = New Global.System.Data.DataColumn("PH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPH)
            Me.columnAB = New Global.System.Data.DataColumn("AB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAB)
            Me.columnEYE_R = New Global.System.Data.DataColumn("EYE_R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEYE_R)
            Me.columnEYE_L = New Global.System.Data.DataColumn("EYE_L", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEYE_L)
            Me.columnSYAIN_OYA_NAME = New Global.System.Data.DataColumn("SYAIN_OYA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_OYA_NAME)
            Me.columnSYAIN_OYA_FURI = New Global.System.Data.DataColumn("SYAIN_OYA_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_OYA_FURI)
            Me.columnSYAIN_OYA_KEITAI = New Global.System.Data.DataColumn("SYAIN_OYA_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_OYA_KEITAI)
            Me.columnSYAIN_OYA_TEL = New Global.System.Data.DataColumn("SYAIN_OYA_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_OYA_TEL)
            Me.columnSYAIN_OYA_YUBIN = New Global.System.Data.DataColumn("SYAIN_OYA_YUBIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_OYA_YUBIN)
            Me.columnSYAIN_OYA_JYUSYO1 = New Global.System.Data.DataColumn("SYAIN_OYA_JYUSYO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_OYA_JYUSYO1)
            Me.columnSYAIN_OYA_JYUSYO2 = New Global.System.Data.DataColumn("SYAIN_OYA_JYUSYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_OYA_JYUSYO2)
            Me.columnSYAIN_OYA_JYUSYO_FURI = New Global.System.Data.DataColumn("SYAIN_OYA_JYUSYO_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_OYA_JYUSYO_FURI)
            Me.columnSYAIN_KINKYU_NAME = New Global.System.Data.DataColumn("SYAIN_KINKYU_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KINKYU_NAME)
            Me.columnSYAIN_KINKYU_FURI = New Global.System.Data.DataColumn("SYAIN_KINKYU_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KINKYU_FURI)
            Me.columnSYAIN_KINKYU_KEITAI = New Global.System.Data.DataColumn("SYAIN_KINKYU_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KINKYU_KEITAI)
            Me.columnSYAIN_KINKYU_TEL = New Global.System.Data.DataColumn("SYAIN_KINKYU_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KINKYU_TEL)
            Me.columnSYAIN_KINKYU_KANKEI = New Global.System.Data.DataColumn("SYAIN_KINKYU_KANKEI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KINKYU_KANKEI)
            Me.columnSYAIN_KEITAI_MAIL = New Global.System.Data.DataColumn("SYAIN_KEITAI_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_KEITAI_MAIL)
            Me.columnSYAIN_MAIL = New Global.System.Data.DataColumn("SYAIN_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_MAIL)
            Me.columnSYAIN_GAKUREKI_KUBUN = New Global.System.Data.DataColumn("SYAIN_GAKUREKI_KUBUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_GAKUREKI_KUBUN)
            Me.columnSYAIN_TUKIN_TIME = New Global.System.Data.DataColumn("SYAIN_TUKIN_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_TUKIN_TIME)
            Me.columnSYAIN_TUKIN_MIN = New Global.System.Data.DataColumn("SYAIN_TUKIN_MIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_TUKIN_MIN)
            Me.columnSYAIN_MOYORI_LINE = New Global.System.Data.DataColumn("SYAIN_MOYORI_LINE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_MOYORI_LINE)
            Me.columnSYAIN_MOYORI_TIME = New Global.System.Data.DataColumn("SYAIN_MOYORI_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_MOYORI_TIME)
            Me.columnSYAIN_MOYORI_EKI = New Global.System.Data.DataColumn("SYAIN_MOYORI_EKI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_MOYORI_EKI)
            Me.columnSYAIN_ZAHYOU = New Global.System.Data.DataColumn("SYAIN_ZAHYOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_ZAHYOU)
            Me.columnSYAIN_PHOTO = New Global.System.Data.DataColumn("SYAIN_PHOTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_PHOTO)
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
            Me.columnSYAIN_NAME.MaxLength = 20
            Me.columnSYAIN_FURI.MaxLength = 20
            Me.columnKEISYOU.MaxLength = 20
            Me.columnSYAIN_YUBIN.MaxLength = 8
            Me.columnSYAIN_JYUSYO1.MaxLength = 50
            Me.columnSYAIN_JYUSYO2.MaxLength = 50
            Me.columnSYAIN_JYUSYO_FURI.MaxLength = 50
            Me.columnSYAIN_KEITAI.MaxLength = 20
            Me.columnSYAIN_TEL.MaxLength = 30
            Me.columnSYAIN_FAX.MaxLength = 30
            Me.columnSYAIN_NYUSYA_KUBUN.MaxLength = 30
            Me.columnSYAIN_KIKAN_START.MaxLength = 20
            Me.columnSYAIN_KIKAN_END.MaxLength = 20
            Me.columnSYU_KANOU_DAY.MaxLength = 20
            Me.columnSYAIN_STATUS.MaxLength = 20
            Me.columnSYAIN_HONSEKI.MaxLength = 50
            Me.columnSYAIN_GAKUREKI.MaxLength = 50
            Me.columnSYAIN_SYOKUREKI.MaxLength = 50
            Me.columnSYAIN_BIKOU.MaxLength = 536870910
            Me.columnSINCYOU.MaxLength = 10
            Me.columnTAIJYU.MaxLength = 10
            Me.columnATU_LOW.MaxLength = 10
            Me.columnATU_TOP.MaxLength = 10
            Me.columnPH.MaxLength = 10
            Me.columnAB.MaxLength = 10
            Me.columnEYE_R.MaxLength = 10
            Me.columnEYE_L.MaxLength = 10
            Me.columnSYAIN_OYA_NAME.MaxLength = 20
            Me.columnSYAIN_OYA_FURI.MaxLength = 20
            Me.columnSYAIN_OYA_KEITAI.MaxLength = 20
            Me.columnSYAIN_OYA_TEL.MaxLength = 30
            Me.columnSYAIN_OYA_YUBIN.MaxLength = 8
            Me.columnSYAIN_OYA_JYUSYO1.MaxLength = 50
            Me.columnSYAIN_OYA_JYUSYO2.MaxLength = 50
            Me.columnSYAIN_OYA_JYUSYO_FURI.MaxLength = 50
            Me.columnSYAIN_KINKYU_NAME.MaxLength = 20
            Me.columnSYAIN_KINKYU_FURI.MaxLength = 20
            Me.columnSYAIN_KINKYU_KEITAI.MaxLength = 20
            Me.columnSYAIN_KINKYU_TEL.MaxLength = 30
            Me.columnSYAIN_KINKYU_KANKEI.MaxLength = 50
            Me.columnSYAIN_KEITAI_MAIL.MaxLength = 50
            Me.columnSYAIN_MAIL.MaxLength = 50
            Me.columnSYAIN_GAKUREKI_KUBUN.MaxLength = 20
            Me.columnSYAIN_TUKIN_TIME.MaxLength = 10
            Me.columnSYAIN_TUKIN_MIN.MaxLength = 10
            Me.columnSYAIN_MOYORI_LINE.MaxLength = 30
            Me.columnSYAIN_MOYORI_TIME.MaxLength = 10
            Me.columnSYAIN_MOYORI_EKI.MaxLength = 30
            Me.columnSYAIN_ZAHYOU.MaxLength = 100
            Me.columnSYAIN_PHOTO.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_SYAINRow() As PRIVIVEXDataSet.J_SYAINRow
            Return CType(Me.NewRow,PRIVIVEXDataSet.J_SYAINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_SYAINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_SYAINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent J_SYAINRowChanged(Me, New J_SYAINRowChangeEvent(CType(e.Row,J_SYAINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent J_SYAINRowChanging(Me, New J_SYAINRowChangeEvent(CType(e.Row,J_SYAINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent J_SYAINRowDeleted(Me, New J_SYAINRowChangeEvent(CType(e.Row,J_SYAINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent J_SYAINRowDeleting(Me, New J_SYAINRowChangeEvent(CType(e.Row,J_SYAINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_SYAINRow(ByVal row As J_SYAINRow)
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
            attribute2.FixedValue = "J_SYAINDataTable"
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
    Partial Public Class J_SYAIN_YOTEIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
        Private columnS_YOTEI_CODE As Global.System.Data.DataColumn
        
        Private columnSY_YOUBI As Global.System.Data.DataColumn
        
        Private columnSY_DAY_CLASS As Global.System.Data.DataColumn
        
        Private columnSY_YOTEI_FLG1 As Global.System.Data.DataColumn
        
        Private columnSY_YOTEI_FLG2 As Global.System.Data.DataColumn
        
        Private columnSY_DAY_BIKOU As Global.System.Data.DataColumn
        
        Private columnNITEI_CODE As Global.System.Data.DataColumn
        
        Private columnN_TIME_START As Global.System.Data.DataColumn
        
        Private columnN_TIME_END As Global.System.Data.DataColumn
        
        Private columnN_TORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnN_GENBA_CODE As Global.System.Data.DataColumn
        
        Private columnSYAIN_END_FLG As Global.System.Data.DataColumn
        
        Private columnSYAIN_SHIME_FLG As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_START As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_END As Global.System.Data.DataColumn
        
        Private columnCHIKOKU_TIME As Global.System.Data.DataColumn
        
        Private columnZANGYO_TIME As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME As Global.System.Data.DataColumn
        
        Private columnSYAIN_FURI As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_KAI As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_URI As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_URI_Zan As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnSA_SYOHIN_NAME As Global.System.Data.DataColumn
        
        Private columnSA_SAGYO_NAME As Global.System.Data.DataColumn
        
        Private columnSA_JITU_KAI As Global.System.Data.DataColumn
        
        Private columnSA_JITU_URI As Global.System.Data.DataColumn
        
        Private columnSA_JITU_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnSA_JITU_URI_Zan As Global.System.Data.DataColumn
        
        Private columnSA_JITU_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnSA_JITU_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnSA_JITU__Add_NAME As Global.System.Data.DataColumn
        
        Private columnSA_JITU_KAI_Add As Global.System.Data.DataColumn
        
        Private columnSA_JITU_URI_Add As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_KYUKEI As Global.System.Data.DataColumn
        
        Private columnEND_STATE As Global.System.Data.DataColumn
        
        Private columnSA_SAGYO_NAME2 As Global.System.Data.DataColumn
        
        Private columnSA_SeikyuV_FLG As Global.System.Data.DataColumn
        
        Private columnOYA As Global.System.Data.DataColumn
        
        Private columnSA_MEISAI_FLG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "J_SYAIN_YOTEI"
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
        Public ReadOnly Property SET_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSET_DAY
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event J_SYAIN_YOTEIRowChanging As J_SYAIN_YOTEIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event J_SYAIN_YOTEIRowChanged As J_SYAIN_YOTEIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event J_SYAIN_YOTEIRowDeleting As J_SYAIN_YOTEIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event J_SYAIN_YOTEIRowDeleted As J_SYAIN_YOTEIRowChangeEventHandler
        
    End Class
    
End Class
