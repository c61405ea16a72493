Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_NITEI_ALL_LISTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event VIEW_NITEI_ALL_LISTRowChanged As VIEW_NITEI_ALL_LISTRowChangeEventHandler
        
        Public Event VIEW_NITEI_ALL_LISTRowDeleting As VIEW_NITEI_ALL_LISTRowChangeEventHandler
        
        Public Event VIEW_NITEI_ALL_LISTRowDeleted As VIEW_NITEI_ALL_LISTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_NITEI_ALL_LISTRow(ByVal row As VIEW_NITEI_ALL_LISTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_NITEI_ALL_LISTRow( _
                    ByVal NITEI_CODE As String,  _
                    ByVal N_SET_DAY As String,  _
                    ByVal N_DAY_CLASS As String,  _
                    ByVal N_TIME_START As String,  _
                    ByVal N_TIME_END As String,  _
                    ByVal N_TORIHIKI_CODE As String,  _
                    ByVal N_GENBA_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal N_GENBA_JYUSYO As String,  _
                    ByVal N_SYUGOU_JYUSYO As String,  _
                    ByVal NG_TANTOU_NAME1 As String,  _
                    ByVal NG_TANTOU_NAME2 As String,  _
                    ByVal NG_TANTOU_NAME3 As String,  _
                    ByVal N_YOTEI_NINZU_Cnt As Short,  _
                    ByVal N_YOTEI_CAR_Cnt As Short,  _
                    ByVal N_GENBA_BIKOU As String,  _
                    ByVal GENBA_END_FLG As Boolean,  _
                    ByVal TORIHIKI_END_FLG As Boolean,  _
                    ByVal SYAIN_END_FLG As Boolean,  _
                    ByVal SEIKYU_KOMENTO As String,  _
                    ByVal SEIKYU_KINGAKU As Integer,  _
                    ByVal GENBA_NAME As String,  _
                    ByVal TORIHIKI_SEIKYU_FLG As Boolean,  _
                    ByVal G_GENBA_NAME As String,  _
                    ByVal NITEI_MST_TORIHIKI_NAME As String,  _
                    ByVal END_STATE As String,  _
                    ByVal SIHARAI_KINGAKU As Integer) As VIEW_NITEI_ALL_LISTRow
            Dim rowVIEW_NITEI_ALL_LISTRow As VIEW_NITEI_ALL_LISTRow = CType(Me.NewRow,VIEW_NITEI_ALL_LISTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NITEI_CODE, N_SET_DAY, N_DAY_CLASS, N_TIME_START, N_TIME_END, N_TORIHIKI_CODE, N_GENBA_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, N_GENBA_JYUSYO, N_SYUGOU_JYUSYO, NG_TANTOU_NAME1, NG_TANTOU_NAME2, NG_TANTOU_NAME3, N_YOTEI_NINZU_Cnt, N_YOTEI_CAR_Cnt, N_GENBA_BIKOU, GENBA_END_FLG, TORIHIKI_END_FLG, SYAIN_END_FLG, SEIKYU_KOMENTO, SEIKYU_KINGAKU, GENBA_NAME, TORIHIKI_SEIKYU_FLG, G_GENBA_NAME, NITEI_MST_TORIHIKI_NAME, END_STATE, SIHARAI_KINGAKU}
            rowVIEW_NITEI_ALL_LISTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_NITEI_ALL_LISTRow)
            Return rowVIEW_NITEI_ALL_LISTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_NITEI_ALL_LISTDataTable = CType(MyBase.Clone,VIEW_NITEI_ALL_LISTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_NITEI_ALL_LISTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNITEI_CODE = MyBase.Columns("NITEI_CODE")
            Me.columnN_SET_DAY = MyBase.Columns("N_SET_DAY")
            Me.columnN_DAY_CLASS = MyBase.Columns("N_DAY_CLASS")
            Me.columnN_TIME_START = MyBase.Columns("N_TIME_START")
            Me.columnN_TIME_END = MyBase.Columns("N_TIME_END")
            Me.columnN_TORIHIKI_CODE = MyBase.Columns("N_TORIHIKI_CODE")
            Me.columnN_GENBA_CODE = MyBase.Columns("N_GENBA_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnN_GENBA_JYUSYO = MyBase.Columns("N_GENBA_JYUSYO")
            Me.columnN_SYUGOU_JYUSYO = MyBase.Columns("N_SYUGOU_JYUSYO")
            Me.columnNG_TANTOU_NAME1 = MyBase.Columns("NG_TANTOU_NAME1")
            Me.columnNG_TANTOU_NAME2 = MyBase.Columns("NG_TANTOU_NAME2")
            Me.columnNG_TANTOU_NAME3 = MyBase.Columns("NG_TANTOU_NAME3")
            Me.columnN_YOTEI_NINZU_Cnt = MyBase.Columns("N_YOTEI_NINZU_Cnt")
            Me.columnN_YOTEI_CAR_Cnt = MyBase.Columns("N_YOTEI_CAR_Cnt")
            Me.columnN_GENBA_BIKOU = MyBase.Columns("N_GENBA_BIKOU")
            Me.columnGENBA_END_FLG = MyBase.Columns("GENBA_END_FLG")
            Me.columnTORIHIKI_END_FLG = MyBase.Columns("TORIHIKI_END_FLG")
            Me.columnSYAIN_END_FLG = MyBase.Columns("SYAIN_END_FLG")
            Me.columnSEIKYU_KOMENTO = MyBase.Columns("SEIKYU_KOMENTO")
            Me.columnSEIKYU_KINGAKU = MyBase.Columns("SEIKYU_KINGAKU")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnTORIHIKI_SEIKYU_FLG = MyBase.Columns("TORIHIKI_SEIKYU_FLG")
            Me.columnG_GENBA_NAME = MyBase.Columns("G_GENBA_NAME")
            Me.columnNITEI_MST_TORIHIKI_NAME = MyBase.Columns("NITEI_MST_TORIHIKI_NAME")
            Me.columnEND_STATE = MyBase.Columns("END_STATE")
            Me.columnSIHARAI_KINGAKU = MyBase.Columns("SIHARAI_KINGAKU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNITEI_CODE = New Global.System.Data.DataColumn("NITEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNITEI_CODE)
            Me.columnN_SET_DAY = New Global.System.Data.DataColumn("N_SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_SET_DAY)
            Me.columnN_DAY_CLASS = New Global.System.Data.DataColumn("N_DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_DAY_CLASS)
            Me.columnN_TIME_START = New Global.System.Data.DataColumn("N_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_START)
            Me.columnN_TIME_END = New Global.System.Data.DataColumn("N_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_END)
            Me.columnN_TORIHIKI_CODE = New Global.System.Data.DataColumn("N_TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TORIHIKI_CODE)
            Me.columnN_GENBA_CODE = New Global.System.Data.DataColumn("N_GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_GENBA_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnN_GENBA_JYUSYO = New Global.System.Data.DataColumn("N_GENBA_JYUSYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_GENBA_JYUSYO)
            Me.columnN_SYUGOU_JYUSYO = New Global.System.Data.DataColumn("N_SYUGOU_JYUSYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_SYUGOU_JYUSYO)
            Me.columnNG_TANTOU_NAME1 = New Global.System.Data.DataColumn("NG_TANTOU_NAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNG_TANTOU_NAME1)
            Me.columnNG_TANTOU_NAME2 = New Global.System.Data.DataColumn("NG_TANTOU_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNG_TANTOU_NAME2)
            Me.columnNG_TANTOU_NAME3 = New Global.System.Data.DataColumn("NG_TANTOU_NAME3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNG_TANTOU_NAME3)
            Me.columnN_YOTEI_NINZU_Cnt = New Global.System.Data.DataColumn("N_YOTEI_NINZU_Cnt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_YOTEI_NINZU_Cnt)
            Me.columnN_YOTEI_CAR_Cnt = New Global.System.Data.DataColumn("N_YOTEI_CAR_Cnt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_YOTEI_CAR_Cnt)
            Me.columnN_GENBA_BIKOU = New Global.System.Data.DataColumn("N_GENBA_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_GENBA_BIKOU)
            Me.columnGENBA_END_FLG = New Global.System.Data.DataColumn("GENBA_END_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_END_FLG)
            Me.columnTORIHIKI_END_FLG = New Global.System.Data.DataColumn("TORIHIKI_END_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_END_FLG)
            Me.columnSYAIN_END_FLG = New Global.System.Data.DataColumn("SYAIN_END_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYAIN_END_FLG)
            Me.columnSEIKYU_KOMENTO = New Global.System.Data.DataColumn("SEIKYU_KOMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEIKYU_KOMENTO)
            Me.columnSEIKYU_KINGAKU = New Global.System.Data.DataColumn("SEIKYU_KINGAKU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEIKYU_KINGAKU)
            Me.columnGENBA_NAME = New Global.System.Data.DataColumn("GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_NAME)
            Me.columnTORIHIKI_SEIKYU_FLG = New Global.System.Data.DataColumn("TORIHIKI_SEIKYU_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_SEIKYU_FLG)
            Me.columnG_GENBA_NAME = New Global.System.Data.DataColumn("G_GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_GENBA_NAME)
            Me.columnNITEI_MST_TORIHIKI_NAME = New Global.System.Data.DataColumn("NITEI_MST_TORIHIKI_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNITEI_MST_TORIHIKI_NAME)
            Me.columnEND_STATE = New Global.System.Data.DataColumn("END_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_STATE)
            Me.columnSIHARAI_KINGAKU = New Global.System.Data.DataColumn("SIHARAI_KINGAKU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIHARAI_KINGAKU)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnNITEI_CODE.MaxLength = 20
            Me.columnN_SET_DAY.MaxLength = 10
            Me.columnN_DAY_CLASS.MaxLength = 20
            Me.columnN_TIME_START.MaxLength = 20
            Me.columnN_TIME_END.MaxLength = 20
            Me.columnN_TORIHIKI_CODE.MaxLength = 50
            Me.columnN_GENBA_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnN_GENBA_JYUSYO.MaxLength = 250
            Me.columnN_SYUGOU_JYUSYO.MaxLength = 250
            Me.columnNG_TANTOU_NAME1.MaxLength = 20
            Me.columnNG_TANTOU_NAME2.MaxLength = 20
            Me.columnNG_TANTOU_NAME3.MaxLength = 20
            Me.columnN_GENBA_BIKOU.MaxLength = 536870910
            Me.columnSEIKYU_KOMENTO.MaxLength = 536870910
            Me.columnGENBA_NAME.MaxLength = 50
            Me.columnG_GENBA_NAME.MaxLength = 50
            Me.columnNITEI_MST_TORIHIKI_NAME.Caption = "NITEI_MST.TORIHIKI_NAME"
            Me.columnNITEI_MST_TORIHIKI_NAME.MaxLength = 250
            Me.columnEND_STATE.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIEW_NITEI_ALL_LISTRow() As VIEW_NITEI_ALL_LISTRow
            Return CType(Me.NewRow,VIEW_NITEI_ALL_LISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIEW_NITEI_ALL_LISTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIEW_NITEI_ALL_LISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIEW_NITEI_ALL_LISTRowChanged(Me, New VIEW_NITEI_ALL_LISTRowChangeEvent(CType(e.Row,VIEW_NITEI_ALL_LISTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIEW_NITEI_ALL_LISTRowChanging(Me, New VIEW_NITEI_ALL_LISTRowChangeEvent(CType(e.Row,VIEW_NITEI_ALL_LISTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIEW_NITEI_ALL_LISTRowDeleted(Me, New VIEW_NITEI_ALL_LISTRowChangeEvent(CType(e.Row,VIEW_NITEI_ALL_LISTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIEW_NITEI_ALL_LISTRowDeleting(Me, New VIEW_NITEI_ALL_LISTRowChangeEvent(CType(e.Row,VIEW_NITEI_ALL_LISTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIEW_NITEI_ALL_LISTRow(ByVal row As VIEW_NITEI_ALL_LISTRow)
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
            attribute2.FixedValue = "VIEW_NITEI_ALL_LISTDataTable"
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
    Partial Public Class N_SEIKYUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMAIN_KEY As Global.System.Data.DataColumn
        
        Private columnRENBAN As Global.System.Data.DataColumn
        
        Private columnNITEI_CODE As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnGENBA_CODE As Global.System.Data.DataColumn
        
        Private columnMOTO_CODE As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnTIME_START As Global.System.Data.DataColumn
        
        Private columnTIME_END As Global.System.Data.DataColumn
        
        Private columnHIN_NAME As Global.System.Data.DataColumn
        
        Private columnSAGYO As Global.System.Data.DataColumn
        
        Private columnTANKA As Global.System.Data.DataColumn
        
        Private columnKOSU As Global.System.Data.DataColumn
        
        Private columnGOUKEI As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_NAME As Global.System.Data.DataColumn
        
        Private columnGENBA_NAME As Global.System.Data.DataColumn
        
        Private columnBUNRUI As Global.System.Data.DataColumn
        
        Private columnSAGYO2 As Global.System.Data.DataColumn
        
        Private columnSort1 As Global.System.Data.DataColumn
        
        Private columnSort2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "N_SEIKYU"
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
        
    End Class
    
End Class
