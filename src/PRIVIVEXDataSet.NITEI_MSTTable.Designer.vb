Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NITEI_MSTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NITEI_MST"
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
        Public ReadOnly Property NITEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNITEI_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_SET_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_SET_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_DAY_CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_DAY_CLASS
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
        Public ReadOnly Property N_GENBA_JYUSYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_GENBA_JYUSYO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_SYUGOU_JYUSYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_SYUGOU_JYUSYO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_YOTEI_NINZU_CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_YOTEI_NINZU_Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_YOTEI_CAR_CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_YOTEI_CAR_Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_GENBA_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_GENBA_BIKOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_END_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_END_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TORIHIKI_END_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_END_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_END_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_END_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NG_TANTOU_NAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNG_TANTOU_NAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NG_TANTOU_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNG_TANTOU_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NG_TANTOU_NAME3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNG_TANTOU_NAME3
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
        Public ReadOnly Property SEIKYU_KOMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEIKYU_KOMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEIKYU_KINGAKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEIKYU_KINGAKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TORIHIKI_SEIKYU_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_SEIKYU_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TORIHIKI_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property END_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIHARAI_KINGAKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIHARAI_KINGAKU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NITEI_MSTRow
            Get
                Return CType(Me.Rows(index),NITEI_MSTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNITEI_MSTRow(ByVal row As NITEI_MSTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNITEI_MSTRow( _
                    ByVal NITEI_CODE As String,  _
                    ByVal N_SET_DAY As String,  _
                    ByVal N_DAY_CLASS As String,  _
                    ByVal N_TORIHIKI_CODE As String,  _
                    ByVal N_GENBA_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal N_GENBA_JYUSYO As String,  _
                    ByVal N_SYUGOU_JYUSYO As String,  _
                    ByVal N_YOTEI_NINZU_Cnt As Short,  _
                    ByVal N_YOTEI_CAR_Cnt As Short,  _
                    ByVal N_GENBA_BIKOU As String,  _
                    ByVal GENBA_END_FLG As Boolean,  _
                    ByVal TORIHIKI_END_FLG As Boolean,  _
                    ByVal SYAIN_END_FLG As Boolean,  _
                    ByVal NG_TANTOU_NAME1 As String,  _
                    ByVal NG_TANTOU_NAME2 As String,  _
                    ByVal NG_TANTOU_NAME3 As String,  _
                    ByVal N_TIME_START As String,  _
                    ByVal N_TIME_END As String,  _
                    ByVal SEIKYU_KOMENTO As String,  _
                    ByVal SEIKYU_KINGAKU As Integer,  _
                    ByVal TORIHIKI_SEIKYU_FLG As Boolean,  _
                    ByVal GENBA_NAME As String,  _
                    ByVal TORIHIKI_NAME As String,  _
                    ByVal END_STATE As String,  _
                    ByVal SIHARAI_KINGAKU As Integer) As NITEI_MSTRow
            Dim rowNITEI_MSTRow As NITEI_MSTRow = CType(Me.NewRow,NITEI_MSTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NITEI_CODE, N_SET_DAY, N_DAY_CLASS, N_TORIHIKI_CODE, N_GENBA_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, N_GENBA_JYUSYO, N_SYUGOU_JYUSYO, N_YOTEI_NINZU_Cnt, N_YOTEI_CAR_Cnt, N_GENBA_BIKOU, GENBA_END_FLG, TORIHIKI_END_FLG, SYAIN_END_FLG, NG_TANTOU_NAME1, NG_TANTOU_NAME2, NG_TANTOU_NAME3, N_TIME_START, N_TIME_END, SEIKYU_KOMENTO, SEIKYU_KINGAKU, TORIHIKI_SEIKYU_FLG, GENBA_NAME, TORIHIKI_NAME, END_STATE, SIHARAI_KINGAKU}
            rowNITEI_MSTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNITEI_MSTRow)
            Return rowNITEI_MSTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As NITEI_MSTRow
            Return CType(Me.Rows.Find(New Object() {ID}),NITEI_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NITEI_MSTDataTable = CType(MyBase.Clone,NITEI_MSTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NITEI_MSTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNITEI_CODE = MyBase.Columns("NITEI_CODE")
            Me.columnN_SET_DAY = MyBase.Columns("N_SET_DAY")
            Me.columnN_DAY_CLASS = MyBase.Columns("N_DAY_CLASS")
            Me.columnN_TORIHIKI_CODE = MyBase.Columns("N_TORIHIKI_CODE")
            Me.columnN_GENBA_CODE = MyBase.Columns("N_GENBA_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnN_GENBA_JYUSYO = MyBase.Columns("N_GENBA_JYUSYO")
            Me.columnN_SYUGOU_JYUSYO = MyBase.Columns("N_SYUGOU_JYUSYO")
            Me.columnN_YOTEI_NINZU_Cnt = MyBase.Columns("N_YOTEI_NINZU_Cnt")
            Me.columnN_YOTEI_CAR_Cnt = MyBase.Columns("N_YOTEI_CAR_Cnt")
            Me.columnN_GENBA_BIKOU = MyBase.Columns("N_GENBA_BIKOU")
            Me.columnGENBA_END_FLG = MyBase.Columns("GENBA_END_FLG")
            Me.columnTORIHIKI_END_FLG = MyBase.Columns("TORIHIKI_END_FLG")
            Me.columnSYAIN_END_FLG = MyBase.Columns("SYAIN_END_FLG")
            Me.columnNG_TANTOU_NAME1 = MyBase.Columns("NG_TANTOU_NAME1")
            Me.columnNG_TANTOU_NAME2 = MyBase.Columns("NG_TANTOU_NAME2")
            Me.columnNG_TANTOU_NAME3 = MyBase.Columns("NG_TANTOU_NAME3")
            Me.columnN_TIME_START = MyBase.Columns("N_TIME_START")
            Me.columnN_TIME_END = MyBase.Columns("N_TIME_END")
            Me.columnSEIKYU_KOMENTO = MyBase.Columns("SEIKYU_KOMENTO")
            Me.columnSEIKYU_KINGAKU = MyBase.Columns("SEIKYU_KINGAKU")
            Me.columnTORIHIKI_SEIKYU_FLG = MyBase.Columns("TORIHIKI_SEIKYU_FLG")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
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
            Me.columnNG_TANTOU_NAME1 = New Global.System.Data.DataColumn("NG_TANTOU_NAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNG_TANTOU_NAME1)
            Me.columnNG_TANTOU_NAME2 = New Global.System.Data.DataColumn("NG_TANTOU_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNG_TANTOU_NAME2)
            Me.columnNG_TANTOU_NAME3 = New Global.System.Data.DataColumn("NG_TANTOU_NAME3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNG_TANTOU_NAME3)
            Me.columnN_TIME_START = New Global.System.Data.DataColumn("N_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_START)
            Me.columnN_TIME_END = New Global.System.Data.DataColumn("N_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_END)
            Me.columnSEIKYU_KOMENTO = New Global.System.Data.DataColumn("SEIKYU_KOMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEIKYU_KOMENTO)
            Me.columnSEIKYU_KINGAKU = New Global.System.Data.DataColumn("SEIKYU_KINGAKU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEIKYU_KINGAKU)
            Me.columnTORIHIKI_SEIKYU_FLG = New Global.System.Data.DataColumn("TORIHIKI_SEIKYU_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_SEIKYU_FLG)
            Me.columnGENBA_NAME = New Global.System.Data.DataColumn("GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_NAME)
            Me.columnTORIHIKI_NAME = New Global.System.Data.DataColumn("TORIHIKI_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_NAME)
            Me.columnEND_STATE = New Global.System.Data.DataColumn("END_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_STATE)
            Me.columnSIHARAI_KINGAKU = New Global.System.Data.DataColumn("SIHARAI_KINGAKU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIHARAI_KINGAKU)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnNITEI_CODE.MaxLength = 20
            Me.columnN_SET_DAY.MaxLength = 10
            Me.columnN_DAY_CLASS.MaxLength = 20
            Me.columnN_TORIHIKI_CODE.MaxLength = 50
            Me.columnN_GENBA_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnN_GENBA_JYUSYO.MaxLength = 250
            Me.columnN_SYUGOU_JYUSYO.MaxLength = 250
            Me.columnN_GENBA_BIKOU.MaxLength = 536870910
            Me.columnNG_TANTOU_NAME1.MaxLength = 20
            Me.columnNG_TANTOU_NAME2.MaxLength = 20
            Me.columnNG_TANTOU_NAME3.MaxLength = 20
            Me.columnN_TIME_START.MaxLength = 20
            Me.columnN_TIME_END.MaxLength = 20
            Me.columnSEIKYU_KOMENTO.MaxLength = 536870910
            Me.columnGENBA_NAME.MaxLength = 50
            Me.columnTORIHIKI_NAME.MaxLength = 250
            Me.columnEND_STATE.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNITEI_MSTRow() As NITEI_MSTRow
            Return CType(Me.NewRow,NITEI_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NITEI_MSTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NITEI_MSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NITEI_MSTRowChangedEvent) Is Nothing) Then
                RaiseEvent NITEI_MSTRowChanged(Me, New NITEI_MSTRowChangeEvent(CType(e.Row,NITEI_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NITEI_MSTRowChangingEvent) Is Nothing) Then
                RaiseEvent NITEI_MSTRowChanging(Me, New NITEI_MSTRowChangeEvent(CType(e.Row,NITEI_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NITEI_MSTRowDeletedEvent) Is Nothing) Then
                RaiseEvent NITEI_MSTRowDeleted(Me, New NITEI_MSTRowChangeEvent(CType(e.Row,NITEI_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NITEI_MSTRowDeletingEvent) Is Nothing) Then
                RaiseEvent NITEI_MSTRowDeleting(Me, New NITEI_MSTRowChangeEvent(CType(e.Row,NITEI_MSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNITEI_MSTRow(ByVal row As NITEI_MSTRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
