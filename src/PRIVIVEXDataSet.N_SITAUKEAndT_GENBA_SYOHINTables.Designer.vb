Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_SITAUKEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_KAI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_KAI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_URI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_URI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_KAI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_KAI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_URI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_URI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU__Add_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU__Add_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_KAI_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_KAI_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_URI_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_URI_Add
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As N_SITAUKERow
            Get
                Return CType(Me.Rows(index),N_SITAUKERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddN_SITAUKERow(ByVal row As N_SITAUKERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddN_SITAUKERow( _
                    ByVal SET_DAY As String,  _
                    ByVal DAY_CLASS As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal TORIHIKI_CODE As String,  _
                    ByVal TORIHIKI_NAME As String,  _
                    ByVal GENBA_END_FLG As Boolean,  _
                    ByVal END_STATE As String,  _
                    ByVal SHIME_FLG As Boolean,  _
                    ByVal NITEI_CODE As String,  _
                    ByVal GENBA_CODE As String,  _
                    ByVal GENBA_NAME As String,  _
                    ByVal TIME_START As String,  _
                    ByVal TIME_END As String,  _
                    ByVal TIME_KYUKEI As String,  _
                    ByVal TIME_CHIKOKU As String,  _
                    ByVal TIME_ZANGYO As String,  _
                    ByVal UKE_CODE As String,  _
                    ByVal UKE_NAME As String,  _
                    ByVal UKE_BIKOU As String,  _
                    ByVal OYA As String,  _
                    ByVal SYOHIN_NAME As String,  _
                    ByVal SAGYO_NAME As String,  _
                    ByVal SAGYO_NAME2 As String,  _
                    ByVal SYASU As Integer,  _
                    ByVal NINZU As Integer,  _
                    ByVal KOSU As Integer,  _
                    ByVal MONEY_KAI As Integer,  _
                    ByVal MONEY_URI As Integer,  _
                    ByVal MONEY_KAI_Zan As Integer,  _
                    ByVal MONEY_URI_Zan As Integer,  _
                    ByVal MONEY_KAI_Cikoku As Integer,  _
                    ByVal MONEY_URI_Cikoku As Integer,  _
                    ByVal JITU_KAI As Integer,  _
                    ByVal JITU_URI As Integer,  _
                    ByVal JITU_KAI_Zan As Integer,  _
                    ByVal JITU_URI_Zan As Integer,  _
                    ByVal JITU_KAI_Cikoku As Integer,  _
                    ByVal JITU_URI_Cikoku As Integer,  _
                    ByVal JITU__Add_NAME As String,  _
                    ByVal JITU_KAI_Add As Integer,  _
                    ByVal JITU_URI_Add As Integer) As N_SITAUKERow
            Dim rowN_SITAUKERow As N_SITAUKERow = CType(Me.NewRow,N_SITAUKERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SET_DAY, DAY_CLASS, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, TORIHIKI_CODE, TORIHIKI_NAME, GENBA_END_FLG, END_STATE, SHIME_FLG, NITEI_CODE, GENBA_CODE, GENBA_NAME, TIME_START, TIME_END, TIME_KYUKEI, TIME_CHIKOKU, TIME_ZANGYO, UKE_CODE, UKE_NAME, UKE_BIKOU, OYA, SYOHIN_NAME, SAGYO_NAME, SAGYO_NAME2, SYASU, NINZU, KOSU, MONEY_KAI, MONEY_URI, MONEY_KAI_Zan, MONEY_URI_Zan, MONEY_KAI_Cikoku, MONEY_URI_Cikoku, JITU_KAI, JITU_URI, JITU_KAI_Zan, JITU_URI_Zan, JITU_KAI_Cikoku, JITU_URI_Cikoku, JITU__Add_NAME, JITU_KAI_Add, JITU_URI_Add}
            rowN_SITAUKERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowN_SITAUKERow)
            Return rowN_SITAUKERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As N_SITAUKERow
            Return CType(Me.Rows.Find(New Object() {ID}),N_SITAUKERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As N_SITAUKEDataTable = CType(MyBase.Clone,N_SITAUKEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New N_SITAUKEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnDAY_CLASS = MyBase.Columns("DAY_CLASS")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnTORIHIKI_CODE = MyBase.Columns("TORIHIKI_CODE")
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
            Me.columnGENBA_END_FLG = MyBase.Columns("GENBA_END_FLG")
            Me.columnEND_STATE = MyBase.Columns("END_STATE")
            Me.columnSHIME_FLG = MyBase.Columns("SHIME_FLG")
            Me.columnNITEI_CODE = MyBase.Columns("NITEI_CODE")
            Me.columnGENBA_CODE = MyBase.Columns("GENBA_CODE")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnTIME_START = MyBase.Columns("TIME_START")
            Me.columnTIME_END = MyBase.Columns("TIME_END")
            Me.columnTIME_KYUKEI = MyBase.Columns("TIME_KYUKEI")
            Me.columnTIME_CHIKOKU = MyBase.Columns("TIME_CHIKOKU")
            Me.columnTIME_ZANGYO = MyBase.Columns("TIME_ZANGYO")
            Me.columnUKE_CODE = MyBase.Columns("UKE_CODE")
            Me.columnUKE_NAME = MyBase.Columns("UKE_NAME")
            Me.columnUKE_BIKOU = MyBase.Columns("UKE_BIKOU")
            Me.columnOYA = MyBase.Columns("OYA")
            Me.columnSYOHIN_NAME = MyBase.Columns("SYOHIN_NAME")
            Me.columnSAGYO_NAME = MyBase.Columns("SAGYO_NAME")
            Me.columnSAGYO_NAME2 = MyBase.Columns("SAGYO_NAME2")
            Me.columnSYASU = MyBase.Columns("SYASU")
            Me.columnNINZU = MyBase.Columns("NINZU")
            Me.columnKOSU = MyBase.Columns("KOSU")
            Me.columnMONEY_KAI = MyBase.Columns("MONEY_KAI")
            Me.columnMONEY_URI = MyBase.Columns("MONEY_URI")
            Me.columnMONEY_KAI_Zan = MyBase.Columns("MONEY_KAI_Zan")
            Me.columnMONEY_URI_Zan = MyBase.Columns("MONEY_URI_Zan")
            Me.columnMONEY_KAI_Cikoku = MyBase.Columns("MONEY_KAI_Cikoku")
            Me.columnMONEY_URI_Cikoku = MyBase.Columns("MONEY_URI_Cikoku")
            Me.columnJITU_KAI = MyBase.Columns("JITU_KAI")
            Me.columnJITU_URI = MyBase.Columns("JITU_URI")
            Me.columnJITU_KAI_Zan = MyBase.Columns("JITU_KAI_Zan")
            Me.columnJITU_URI_Zan = MyBase.Columns("JITU_URI_Zan")
            Me.columnJITU_KAI_Cikoku = MyBase.Columns("JITU_KAI_Cikoku")
            Me.columnJITU_URI_Cikoku = MyBase.Columns("JITU_URI_Cikoku")
            Me.columnJITU__Add_NAME = MyBase.Columns("JITU__Add_NAME")
            Me.columnJITU_KAI_Add = MyBase.Columns("JITU_KAI_Add")
            Me.columnJITU_URI_Add = MyBase.Columns("JITU_URI_Add")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSET_DAY = New Global.System.Data.DataColumn("SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET_DAY)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_CLASS)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnTORIHIKI_CODE = New Global.System.Data.DataColumn("TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_CODE)
            Me.columnTORIHIKI_NAME = New Global.System.Data.DataColumn("TORIHIKI_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_NAME)
            Me.columnGENBA_END_FLG = New Global.System.Data.DataColumn("GENBA_END_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_END_FLG)
            Me.columnEND_STATE = New Global.System.Data.DataColumn("END_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_STATE)
            Me.columnSHIME_FLG = New Global.System.Data.DataColumn("SHIME_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_FLG)
            Me.columnNITEI_CODE = New Global.System.Data.DataColumn("NITEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNITEI_CODE)
            Me.columnGENBA_CODE = New Global.System.Data.DataColumn("GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_CODE)
            Me.columnGENBA_NAME = New Global.System.Data.DataColumn("GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_NAME)
            Me.columnTIME_START = New Global.System.Data.DataColumn("TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_START)
            Me.columnTIME_END = New Global.System.Data.DataColumn("TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_END)
            Me.columnTIME_KYUKEI = New Global.System.Data.DataColumn("TIME_KYUKEI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_KYUKEI)
            Me.columnTIME_CHIKOKU = New Global.System.Data.DataColumn("TIME_CHIKOKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_CHIKOKU)
            Me.columnTIME_ZANGYO = New Global.System.Data.DataColumn("TIME_ZANGYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_ZANGYO)
            Me.columnUKE_CODE = New Global.System.Data.DataColumn("UKE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUKE_CODE)
            Me.columnUKE_NAME = New Global.System.Data.DataColumn("UKE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUKE_NAME)
            Me.columnUKE_BIKOU = New Global.System.Data.DataColumn("UKE_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUKE_BIKOU)
            Me.columnOYA = New Global.System.Data.DataColumn("OYA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOYA)
            Me.columnSYOHIN_NAME = New Global.System.Data.DataColumn("SYOHIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYOHIN_NAME)
            Me.columnSAGYO_NAME = New Global.System.Data.DataColumn("SAGYO_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO_NAME)
            Me.columnSAGYO_NAME2 = New Global.System.Data.DataColumn("SAGYO_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO_NAME2)
            Me.columnSYASU = New Global.System.Data.DataColumn("SYASU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYASU)
            Me.columnNINZU = New Global.System.Data.DataColumn("NINZU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNINZU)
            Me.columnKOSU = New Global.System.Data.DataColumn("KOSU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOSU)
            Me.columnMONEY_KAI = New Global.System.Data.DataColumn("MONEY_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_KAI)
            Me.columnMONEY_URI = New Global.System.Data.DataColumn("MONEY_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_URI)
            Me.columnMONEY_KAI_Zan = New Global.System.Data.DataColumn("MONEY_KAI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_KAI_Zan)
            Me.columnMONEY_URI_Zan = New Global.System.Data.DataColumn("MONEY_URI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_URI_Zan)
            Me.columnMONEY_KAI_Cikoku = New Global.System.Data.DataColumn("MONEY_KAI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_KAI_Cikoku)
            Me.columnMONEY_URI_Cikoku = New Global.System.Data.DataColumn("MONEY_URI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEY_URI_Cikoku)
            Me.columnJITU_KAI = New Global.System.Data.DataColumn("JITU_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_KAI)
            Me.columnJITU_URI = New Global.System.Data.DataColumn("JITU_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_URI)
            Me.columnJITU_KAI_Zan = New Global.System.Data.DataColumn("JITU_KAI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_KAI_Zan)
            Me.columnJITU_URI_Zan = New Global.System.Data.DataColumn("JITU_URI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_URI_Zan)
            Me.columnJITU_KAI_Cikoku = New Global.System.Data.DataColumn("JITU_KAI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_KAI_Cikoku)
            Me.columnJITU_URI_Cikoku = New Global.System.Data.DataColumn("JITU_URI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_URI_Cikoku)
            Me.columnJITU__Add_NAME = New Global.System.Data.DataColumn("JITU__Add_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU__Add_NAME)
            Me.columnJITU_KAI_Add = New Global.System.Data.DataColumn("JITU_KAI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_KAI_Add)
            Me.columnJITU_URI_Add = New Global.System.Data.DataColumn("JITU_URI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_URI_Add)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnSET_DAY.MaxLength = 10
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnTORIHIKI_CODE.MaxLength = 20
            Me.columnTORIHIKI_NAME.MaxLength = 250
            Me.columnEND_STATE.MaxLength = 20
            Me.columnNITEI_CODE.MaxLength = 20
            Me.columnGENBA_CODE.MaxLength = 20
            Me.columnGENBA_NAME.MaxLength = 50
            Me.columnTIME_START.MaxLength = 20
            Me.columnTIME_END.MaxLength = 20
            Me.columnTIME_KYUKEI.MaxLength = 10
            Me.columnTIME_CHIKOKU.MaxLength = 10
            Me.columnTIME_ZANGYO.MaxLength = 10
            Me.columnUKE_CODE.MaxLength = 20
            Me.columnUKE_NAME.MaxLength = 100
            Me.columnUKE_BIKOU.MaxLength = 50
            Me.columnOYA.MaxLength = 20
            Me.columnSYOHIN_NAME.MaxLength = 50
            Me.columnSAGYO_NAME.MaxLength = 50
            Me.columnSAGYO_NAME2.MaxLength = 50
            Me.columnJITU__Add_NAME.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewN_SITAUKERow() As N_SITAUKERow
            Return CType(Me.NewRow,N_SITAUKERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New N_SITAUKERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(N_SITAUKERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent N_SITAUKERowChanged(Me, New N_SITAUKERowChangeEvent(CType(e.Row,N_SITAUKERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent N_SITAUKERowChanging(Me, New N_SITAUKERowChangeEvent(CType(e.Row,N_SITAUKERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent N_SITAUKERowDeleted(Me, New N_SITAUKERowChangeEvent(CType(e.Row,N_SITAUKERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent N_SITAUKERowDeleting(Me, New N_SITAUKERowChangeEvent(CType(e.Row,N_SITAUKERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveN_SITAUKERow(ByVal row As N_SITAUKERow)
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
            attribute2.FixedValue = "N_SITAUKEDataTable"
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
    Partial Public Class T_GENBA_SYOHINDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnGENBA_CODE As Global.System.Data.DataColumn
        
        Private columnSYOHIN_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnOYA As Global.System.Data.DataColumn
        
        Private columnDAY_CLASS As Global.System.Data.DataColumn
        
        Private columnVIEW_ORDER As Global.System.Data.DataColumn
        
        Private columnSYOHIN_NAME As Global.System.Data.DataColumn
        
        Private columnSAGYO_NAME As Global.System.Data.DataColumn
        
        Private columnSAGYO_NAME2 As Global.System.Data.DataColumn
        
        Private columnKOSU As Global.System.Data.DataColumn
        
        Private columnNINZU As Global.System.Data.DataColumn
        
        Private columnKOMENTO As Global.System.Data.DataColumn
        
        Private columnSYASU As Global.System.Data.DataColumn
        
        Public Event T_GENBA_SYOHINRowChanging As T_GENBA_SYOHINRowChangeEventHandler
        
        Public Event T_GENBA_SYOHINRowChanged As T_GENBA_SYOHINRowChangeEventHandler
        
        Public Event T_GENBA_SYOHINRowDeleting As T_GENBA_SYOHINRowChangeEventHandler
        
        Public Event T_GENBA_SYOHINRowDeleted As T_GENBA_SYOHINRowChangeEventHandler
        
    End Class
    
End Class
