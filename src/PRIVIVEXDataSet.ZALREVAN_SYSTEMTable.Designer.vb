Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class ZALREVAN_SYSTEMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID As Global.System.Data.DataColumn

        Private columnJISYA_CODE As Global.System.Data.DataColumn

        Private columnHISTORY_FLG As Global.System.Data.DataColumn

        Private columnDIVISION_FLG As Global.System.Data.DataColumn

        Private columnENTRY_DAY As Global.System.Data.DataColumn

        Private columnCHANGE_DAY As Global.System.Data.DataColumn

        Private columnUSE_FLG_CAR As Global.System.Data.DataColumn

        Private columnUSE_FLG_SYAIN As Global.System.Data.DataColumn

        Private columnUSE_FLG_BIHIN As Global.System.Data.DataColumn

        Private columnUSE_FLG_OTHER As Global.System.Data.DataColumn

        Private columnUSE_FLG_BUAI As Global.System.Data.DataColumn

        Private columnDEF_FLG_CAR As Global.System.Data.DataColumn

        Private columnDEF_FLG_SYAIN As Global.System.Data.DataColumn

        Private columnDEF_FLG_BIHIN As Global.System.Data.DataColumn

        Private columnDEF_FLG_OTHER As Global.System.Data.DataColumn

        Private columnDEF_FLG_BUAI As Global.System.Data.DataColumn

        Private columnUSE_FLG_SITAUKE As Global.System.Data.DataColumn

        Private columnDEF_FLG_SITAUKE As Global.System.Data.DataColumn

        Private columnUSE_FLG_DEBAG As Global.System.Data.DataColumn

        Private columnFIRST_URL As Global.System.Data.DataColumn

        Private columnSyohi_Zei As Global.System.Data.DataColumn

        Private columnUSE_FLG_SKILL As Global.System.Data.DataColumn

        Private columnDEF_FLG_SKILL As Global.System.Data.DataColumn

        Private columnBAN_ID As Global.System.Data.DataColumn

        Private columnBAN_Pass As Global.System.Data.DataColumn

        Private columnDB_Ver As Global.System.Data.DataColumn

        Private columnMAP_URL As Global.System.Data.DataColumn

        Private columnTRAIN_URL As Global.System.Data.DataColumn

        Private columnLOGIN_Pass As Global.System.Data.DataColumn

        Private columnBAN_INS_DAY As Global.System.Data.DataColumn

        Private columnDB_BAK_FLG As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ZALREVAN_SYSTEM"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JISYA_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISYA_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HISTORY_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHISTORY_FLG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DIVISION_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVISION_FLG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ENTRY_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRY_DAY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CHANGE_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHANGE_DAY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_FLG_CARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_FLG_CAR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_FLG_SYAINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_FLG_SYAIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_FLG_BIHINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_FLG_BIHIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_FLG_OTHERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_FLG_OTHER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_FLG_BUAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_FLG_BUAI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DEF_FLG_CARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_FLG_CAR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DEF_FLG_SYAINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_FLG_SYAIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DEF_FLG_BIHINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_FLG_BIHIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DEF_FLG_OTHERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_FLG_OTHER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DEF_FLG_BUAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_FLG_BUAI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_FLG_SITAUKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_FLG_SITAUKE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DEF_FLG_SITAUKEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_FLG_SITAUKE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_FLG_DEBAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_FLG_DEBAG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FIRST_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_URL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Syohi_ZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyohi_Zei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property USE_FLG_SKILLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE_FLG_SKILL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DEF_FLG_SKILLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEF_FLG_SKILL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BAN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAN_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BAN_PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAN_Pass
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DB_VerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDB_Ver
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MAP_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAP_URL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TRAIN_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAIN_URL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LOGIN_PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOGIN_Pass
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BAN_INS_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAN_INS_DAY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DB_BAK_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDB_BAK_FLG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZALREVAN_SYSTEMRow
            Get
                Return CType(Me.Rows(index), ZALREVAN_SYSTEMRow)
            End Get
        End Property

        Public Event ZALREVAN_SYSTEMRowChanging As ZALREVAN_SYSTEMRowChangeEventHandler

        Public Event ZALREVAN_SYSTEMRowChanged As ZALREVAN_SYSTEMRowChangeEventHandler

        Public Event ZALREVAN_SYSTEMRowDeleting As ZALREVAN_SYSTEMRowChangeEventHandler

        Public Event ZALREVAN_SYSTEMRowDeleted As ZALREVAN_SYSTEMRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddZALREVAN_SYSTEMRow(ByVal row As ZALREVAN_SYSTEMRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddZALREVAN_SYSTEMRow(ByVal JISYA_CODE As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRY_DAY As Date, ByVal CHANGE_DAY As Date, ByVal USE_FLG_CAR As Boolean, ByVal USE_FLG_SYAIN As Boolean, ByVal USE_FLG_BIHIN As Boolean, ByVal USE_FLG_OTHER As Boolean, ByVal USE_FLG_BUAI As Boolean, ByVal DEF_FLG_CAR As Boolean, ByVal DEF_FLG_SYAIN As Boolean, ByVal DEF_FLG_BIHIN As Boolean, ByVal DEF_FLG_OTHER As Boolean, ByVal DEF_FLG_BUAI As Boolean, ByVal USE_FLG_SITAUKE As Boolean, ByVal DEF_FLG_SITAUKE As Boolean, ByVal USE_FLG_DEBAG As Boolean, ByVal FIRST_URL As String, ByVal Syohi_Zei As Integer, ByVal USE_FLG_SKILL As Boolean, ByVal DEF_FLG_SKILL As Boolean, ByVal BAN_ID As String, ByVal BAN_Pass As String, ByVal DB_Ver As String, ByVal MAP_URL As String, ByVal TRAIN_URL As String, ByVal LOGIN_Pass As String, ByVal BAN_INS_DAY As String, ByVal DB_BAK_FLG As Boolean) As ZALREVAN_SYSTEMRow
            Dim rowZALREVAN_SYSTEMRow As ZALREVAN_SYSTEMRow = CType(Me.NewRow, ZALREVAN_SYSTEMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, USE_FLG_CAR, USE_FLG_SYAIN, USE_FLG_BIHIN, USE_FLG_OTHER, USE_FLG_BUAI, DEF_FLG_CAR, DEF_FLG_SYAIN, DEF_FLG_BIHIN, DEF_FLG_OTHER, DEF_FLG_BUAI, USE_FLG_SITAUKE, DEF_FLG_SITAUKE, USE_FLG_DEBAG, FIRST_URL, Syohi_Zei, USE_FLG_SKILL, DEF_FLG_SKILL, BAN_ID, BAN_Pass, DB_Ver, MAP_URL, TRAIN_URL, LOGIN_Pass, BAN_INS_DAY, DB_BAK_FLG}
            rowZALREVAN_SYSTEMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZALREVAN_SYSTEMRow)
            Return rowZALREVAN_SYSTEMRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Integer) As ZALREVAN_SYSTEMRow
            Return CType(Me.Rows.Find(New Object() {ID}), ZALREVAN_SYSTEMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZALREVAN_SYSTEMDataTable = CType(MyBase.Clone, ZALREVAN_SYSTEMDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZALREVAN_SYSTEMDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnUSE_FLG_CAR = MyBase.Columns("USE_FLG_CAR")
            Me.columnUSE_FLG_SYAIN = MyBase.Columns("USE_FLG_SYAIN")
            Me.columnUSE_FLG_BIHIN = MyBase.Columns("USE_FLG_BIHIN")
            Me.columnUSE_FLG_OTHER = MyBase.Columns("USE_FLG_OTHER")
            Me.columnUSE_FLG_BUAI = MyBase.Columns("USE_FLG_BUAI")
            Me.columnDEF_FLG_CAR = MyBase.Columns("DEF_FLG_CAR")
            Me.columnDEF_FLG_SYAIN = MyBase.Columns("DEF_FLG_SYAIN")
            Me.columnDEF_FLG_BIHIN = MyBase.Columns("DEF_FLG_BIHIN")
            Me.columnDEF_FLG_OTHER = MyBase.Columns("DEF_FLG_OTHER")
            Me.columnDEF_FLG_BUAI = MyBase.Columns("DEF_FLG_BUAI")
            Me.columnUSE_FLG_SITAUKE = MyBase.Columns("USE_FLG_SITAUKE")
            Me.columnDEF_FLG_SITAUKE = MyBase.Columns("DEF_FLG_SITAUKE")
            Me.columnUSE_FLG_DEBAG = MyBase.Columns("USE_FLG_DEBAG")
            Me.columnFIRST_URL = MyBase.Columns("FIRST_URL")
            Me.columnSyohi_Zei = MyBase.Columns("Syohi_Zei")
            Me.columnUSE_FLG_SKILL = MyBase.Columns("USE_FLG_SKILL")
            Me.columnDEF_FLG_SKILL = MyBase.Columns("DEF_FLG_SKILL")
            Me.columnBAN_ID = MyBase.Columns("BAN_ID")
            Me.columnBAN_Pass = MyBase.Columns("BAN_Pass")
            Me.columnDB_Ver = MyBase.Columns("DB_Ver")
            Me.columnMAP_URL = MyBase.Columns("MAP_URL")
            Me.columnTRAIN_URL = MyBase.Columns("TRAIN_URL")
            Me.columnLOGIN_Pass = MyBase.Columns("LOGIN_Pass")
            Me.columnBAN_INS_DAY = MyBase.Columns("BAN_INS_DAY")
            Me.columnDB_BAK_FLG = MyBase.Columns("DB_BAK_FLG")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnUSE_FLG_CAR = New Global.System.Data.DataColumn("USE_FLG_CAR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_FLG_CAR)
            Me.columnUSE_FLG_SYAIN = New Global.System.Data.DataColumn("USE_FLG_SYAIN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_FLG_SYAIN)
            Me.columnUSE_FLG_BIHIN = New Global.System.Data.DataColumn("USE_FLG_BIHIN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_FLG_BIHIN)
            Me.columnUSE_FLG_OTHER = New Global.System.Data.DataColumn("USE_FLG_OTHER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_FLG_OTHER)
            Me.columnUSE_FLG_BUAI = New Global.System.Data.DataColumn("USE_FLG_BUAI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_FLG_BUAI)
            Me.columnDEF_FLG_CAR = New Global.System.Data.DataColumn("DEF_FLG_CAR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_FLG_CAR)
            Me.columnDEF_FLG_SYAIN = New Global.System.Data.DataColumn("DEF_FLG_SYAIN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_FLG_SYAIN)
            Me.columnDEF_FLG_BIHIN = New Global.System.Data.DataColumn("DEF_FLG_BIHIN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_FLG_BIHIN)
            Me.columnDEF_FLG_OTHER = New Global.System.Data.DataColumn("DEF_FLG_OTHER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_FLG_OTHER)
            Me.columnDEF_FLG_BUAI = New Global.System.Data.DataColumn("DEF_FLG_BUAI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_FLG_BUAI)
            Me.columnUSE_FLG_SITAUKE = New Global.System.Data.DataColumn("USE_FLG_SITAUKE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_FLG_SITAUKE)
            Me.columnDEF_FLG_SITAUKE = New Global.System.Data.DataColumn("DEF_FLG_SITAUKE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_FLG_SITAUKE)
            Me.columnUSE_FLG_DEBAG = New Global.System.Data.DataColumn("USE_FLG_DEBAG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_FLG_DEBAG)
            Me.columnFIRST_URL = New Global.System.Data.DataColumn("FIRST_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_URL)
            Me.columnSyohi_Zei = New Global.System.Data.DataColumn("Syohi_Zei", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyohi_Zei)
            Me.columnUSE_FLG_SKILL = New Global.System.Data.DataColumn("USE_FLG_SKILL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE_FLG_SKILL)
            Me.columnDEF_FLG_SKILL = New Global.System.Data.DataColumn("DEF_FLG_SKILL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEF_FLG_SKILL)
            Me.columnBAN_ID = New Global.System.Data.DataColumn("BAN_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAN_ID)
            Me.columnBAN_Pass = New Global.System.Data.DataColumn("BAN_Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAN_Pass)
            Me.columnDB_Ver = New Global.System.Data.DataColumn("DB_Ver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_Ver)
            Me.columnMAP_URL = New Global.System.Data.DataColumn("MAP_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAP_URL)
            Me.columnTRAIN_URL = New Global.System.Data.DataColumn("TRAIN_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAIN_URL)
            Me.columnLOGIN_Pass = New Global.System.Data.DataColumn("LOGIN_Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGIN_Pass)
            Me.columnBAN_INS_DAY = New Global.System.Data.DataColumn("BAN_INS_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAN_INS_DAY)
            Me.columnDB_BAK_FLG = New Global.System.Data.DataColumn("DB_BAK_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_BAK_FLG)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AutoIncrement = True
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnFIRST_URL.MaxLength = 200
            Me.columnBAN_ID.MaxLength = 20
            Me.columnBAN_Pass.MaxLength = 10
            Me.columnDB_Ver.MaxLength = 10
            Me.columnMAP_URL.MaxLength = 200
            Me.columnTRAIN_URL.MaxLength = 200
            Me.columnLOGIN_Pass.MaxLength = 20
            Me.columnBAN_INS_DAY.MaxLength = 10
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewZALREVAN_SYSTEMRow() As ZALREVAN_SYSTEMRow
            Return CType(Me.NewRow, ZALREVAN_SYSTEMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZALREVAN_SYSTEMRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZALREVAN_SYSTEMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ZALREVAN_SYSTEMRowChanged(Me, New ZALREVAN_SYSTEMRowChangeEvent(CType(e.Row, ZALREVAN_SYSTEMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ZALREVAN_SYSTEMRowChanging(Me, New ZALREVAN_SYSTEMRowChangeEvent(CType(e.Row, ZALREVAN_SYSTEMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ZALREVAN_SYSTEMRowDeleted(Me, New ZALREVAN_SYSTEMRowChangeEvent(CType(e.Row, ZALREVAN_SYSTEMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ZALREVAN_SYSTEMRowDeleting(Me, New ZALREVAN_SYSTEMRowChangeEvent(CType(e.Row, ZALREVAN_SYSTEMRow), e.Action))
        End Sub

    End Class

End Class
