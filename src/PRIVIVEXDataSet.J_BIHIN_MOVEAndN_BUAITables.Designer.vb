Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_BIHIN_MOVEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event J_BIHIN_MOVERowDeleted As J_BIHIN_MOVERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_BIHIN_MOVERow(ByVal row As J_BIHIN_MOVERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_BIHIN_MOVERow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal BIHIN_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal BIHIN_TYPE As String,  _
                    ByVal BIHIN_NAME As String,  _
                    ByVal BIHIN_NO As String,  _
                    ByVal SET_DAY As String,  _
                    ByVal DAY_CLASS As String,  _
                    ByVal BIKOU As String,  _
                    ByVal USER_CODE As String,  _
                    ByVal N_TIME_START As String,  _
                    ByVal N_TIME_END As String,  _
                    ByVal BIHIN_END_FLG As Boolean,  _
                    ByVal BIHIN_SHIME_FLG As Boolean,  _
                    ByVal JITU_TIME_START As String,  _
                    ByVal JITU_TIME_END As String,  _
                    ByVal B_MONEY_KAI As Integer,  _
                    ByVal B_MONEY_URI As Integer,  _
                    ByVal C_JITU_KAI As Integer,  _
                    ByVal C_JITU_URI As Integer,  _
                    ByVal C_JITU__Add_NAME As String,  _
                    ByVal C_JITU_KAI_Add As Integer,  _
                    ByVal C_JITU_URI_Add As Integer,  _
                    ByVal RETURN_FLG As Boolean,  _
                    ByVal RET_PLACE As String,  _
                    ByVal NITEI_CODE As String,  _
                    ByVal N_TORIHIKI_CODE As String,  _
                    ByVal N_GENBA_CODE As String,  _
                    ByVal END_STATE As String,  _
                    ByVal B_SeikyuV_FLG As Boolean) As J_BIHIN_MOVERow
            Dim rowJ_BIHIN_MOVERow As J_BIHIN_MOVERow = CType(Me.NewRow,J_BIHIN_MOVERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, BIHIN_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, BIHIN_TYPE, BIHIN_NAME, BIHIN_NO, SET_DAY, DAY_CLASS, BIKOU, USER_CODE, N_TIME_START, N_TIME_END, BIHIN_END_FLG, BIHIN_SHIME_FLG, JITU_TIME_START, JITU_TIME_END, B_MONEY_KAI, B_MONEY_URI, C_JITU_KAI, C_JITU_URI, C_JITU__Add_NAME, C_JITU_KAI_Add, C_JITU_URI_Add, RETURN_FLG, RET_PLACE, NITEI_CODE, N_TORIHIKI_CODE, N_GENBA_CODE, END_STATE, B_SeikyuV_FLG}
            rowJ_BIHIN_MOVERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_BIHIN_MOVERow)
            Return rowJ_BIHIN_MOVERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_BIHIN_MOVERow
            Return CType(Me.Rows.Find(New Object() {ID}),J_BIHIN_MOVERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_BIHIN_MOVEDataTable = CType(MyBase.Clone,J_BIHIN_MOVEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_BIHIN_MOVEDataTable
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
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnBIKOU = MyBase.Columns("BIKOU")
            Me.columnUSER_CODE = MyBase.Columns("USER_CODE")
            Me.columnN_TIME_START = MyBase.Columns("N_TIME_START")
            Me.columnN_TIME_END = MyBase.Columns("N_TIME_END")
            Me.columnBIHIN_END_FLG = MyBase.Columns("BIHIN_END_FLG")
            Me.columnBIHIN_SHIME_FLG = MyBase.Columns("BIHIN_SHIME_FLG")
            Me.columnJITU_TIME_START = MyBase.Columns("JITU_TIME_START")
            Me.columnJITU_TIME_END = MyBase.Columns("JITU_TIME_END")
            Me.columnB_MONEY_KAI = MyBase.Columns("B_MONEY_KAI")
            Me.columnB_MONEY_URI = MyBase.Columns("B_MONEY_URI")
            Me.columnC_JITU_KAI = MyBase.Columns("C_JITU_KAI")
            Me.columnC_JITU_URI = MyBase.Columns("C_JITU_URI")
            Me.columnC_JITU__Add_NAME = MyBase.Columns("C_JITU__Add_NAME")
            Me.columnC_JITU_KAI_Add = MyBase.Columns("C_JITU_KAI_Add")
            Me.columnC_JITU_URI_Add = MyBase.Columns("C_JITU_URI_Add")
            Me.columnRETURN_FLG = MyBase.Columns("RETURN_FLG")
            Me.columnRET_PLACE = MyBase.Columns("RET_PLACE")
            Me.columnNITEI_CODE = MyBase.Columns("NITEI_CODE")
            Me.columnN_TORIHIKI_CODE = MyBase.Columns("N_TORIHIKI_CODE")
            Me.columnN_GENBA_CODE = MyBase.Columns("N_GENBA_CODE")
            Me.columnEND_STATE = MyBase.Columns("END_STATE")
            Me.columnB_SeikyuV_FLG = MyBase.Columns("B_SeikyuV_FLG")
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
            Me.columnSET_DAY = New Global.System.Data.DataColumn("SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET_DAY)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CLASS)
            Me.columnBIKOU = New Global.System.Data.DataColumn("BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIKOU)
            Me.columnUSER_CODE = New Global.System.Data.DataColumn("USER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_CODE)
            Me.columnN_TIME_START = New Global.System.Data.DataColumn("N_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_START)
            Me.columnN_TIME_END = New Global.System.Data.DataColumn("N_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_END)
            Me.columnBIHIN_END_FLG = New Global.System.Data.DataColumn("BIHIN_END_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIHIN_END_FLG)
            Me.columnBIHIN_SHIME_FLG = New Global.System.Data.DataColumn("BIHIN_SHIME_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIHIN_SHIME_FLG)
            Me.columnJITU_TIME_START = New Global.System.Data.DataColumn("JITU_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_TIME_START)
            Me.columnJITU_TIME_END = New Global.System.Data.DataColumn("JITU_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_TIME_END)
            Me.columnB_MONEY_KAI = New Global.System.Data.DataColumn("B_MONEY_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_MONEY_KAI)
            Me.columnB_MONEY_URI = New Global.System.Data.DataColumn("B_MONEY_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_MONEY_URI)
            Me.columnC_JITU_KAI = New Global.System.Data.DataColumn("C_JITU_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_KAI)
            Me.columnC_JITU_URI = New Global.System.Data.DataColumn("C_JITU_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_URI)
            Me.columnC_JITU__Add_NAME = New Global.System.Data.DataColumn("C_JITU__Add_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU__Add_NAME)
            Me.columnC_JITU_KAI_Add = New Global.System.Data.DataColumn("C_JITU_KAI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_KAI_Add)
            Me.columnC_JITU_URI_Add = New Global.System.Data.DataColumn("C_JITU_URI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_URI_Add)
            Me.columnRETURN_FLG = New Global.System.Data.DataColumn("RETURN_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURN_FLG)
            Me.columnRET_PLACE = New Global.System.Data.DataColumn("RET_PLACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRET_PLACE)
            Me.columnNITEI_CODE = New Global.System.Data.DataColumn("NITEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNITEI_CODE)
            Me.columnN_TORIHIKI_CODE = New Global.System.Data.DataColumn("N_TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TORIHIKI_CODE)
            Me.columnN_GENBA_CODE = New Global.System.Data.DataColumn("N_GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_GENBA_CODE)
            Me.columnEND_STATE = New Global.System.Data.DataColumn("END_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_STATE)
            Me.columnB_SeikyuV_FLG = New Global.System.Data.DataColumn("B_SeikyuV_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_SeikyuV_FLG)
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
            Me.columnSET_DAY.MaxLength = 10
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnBIKOU.MaxLength = 200
            Me.columnUSER_CODE.MaxLength = 20
            Me.columnN_TIME_START.MaxLength = 20
            Me.columnN_TIME_END.MaxLength = 20
            Me.columnJITU_TIME_START.MaxLength = 10
            Me.columnJITU_TIME_END.MaxLength = 10
            Me.columnC_JITU__Add_NAME.MaxLength = 50
            Me.columnRET_PLACE.MaxLength = 50
            Me.columnNITEI_CODE.MaxLength = 20
            Me.columnN_TORIHIKI_CODE.MaxLength = 50
            Me.columnN_GENBA_CODE.MaxLength = 20
            Me.columnEND_STATE.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_BIHIN_MOVERow() As J_BIHIN_MOVERow
            Return CType(Me.NewRow,J_BIHIN_MOVERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_BIHIN_MOVERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_BIHIN_MOVERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent J_BIHIN_MOVERowChanged(Me, New J_BIHIN_MOVERowChangeEvent(CType(e.Row,J_BIHIN_MOVERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent J_BIHIN_MOVERowChanging(Me, New J_BIHIN_MOVERowChangeEvent(CType(e.Row,J_BIHIN_MOVERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent J_BIHIN_MOVERowDeleted(Me, New J_BIHIN_MOVERowChangeEvent(CType(e.Row,J_BIHIN_MOVERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent J_BIHIN_MOVERowDeleting(Me, New J_BIHIN_MOVERowChangeEvent(CType(e.Row,J_BIHIN_MOVERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_BIHIN_MOVERow(ByVal row As J_BIHIN_MOVERow)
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
            attribute2.FixedValue = "J_BIHIN_MOVEDataTable"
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
    Partial Public Class N_BUAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnBUAI_SERIAL As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnBUAI_NAME1 As Global.System.Data.DataColumn
        
        Private columnBUAI_NAME2 As Global.System.Data.DataColumn
        
        Private columnBUAI_TANKA As Global.System.Data.DataColumn
        
        Private columnBUAI_KOSU As Global.System.Data.DataColumn
        
        Private columnBUAI_GOUKEI As Global.System.Data.DataColumn
        
        Private columnN_TORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnN_GENBA_CODE As Global.System.Data.DataColumn
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnSHIME_FLG As Global.System.Data.DataColumn
        
        Private columnGENBA_END_FLG As Global.System.Data.DataColumn
        
        Private columnBU_SeikyuV_FLG As Global.System.Data.DataColumn
        
        Private columnEND_STATE As Global.System.Data.DataColumn
        
        Private columnBUAI_TANKA_KAI As Global.System.Data.DataColumn
        
        Private columnBUAI_GOUKEI_KAI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "N_BUAI"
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
        Public ReadOnly Property BUAI_SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUAI_SERIAL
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
        Public ReadOnly Property BUAI_NAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUAI_NAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUAI_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUAI_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUAI_TANKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUAI_TANKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUAI_KOSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUAI_KOSU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUAI_GOUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUAI_GOUKEI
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
        Public ReadOnly Property SHIME_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_END_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_END_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BU_SeikyuV_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBU_SeikyuV_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property END_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUAI_TANKA_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUAI_TANKA_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUAI_GOUKEI_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUAI_GOUKEI_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
