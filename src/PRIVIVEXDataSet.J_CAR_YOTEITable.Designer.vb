Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class J_CAR_YOTEIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As J_CAR_YOTEIRow
            Get
                Return CType(Me.Rows(index),J_CAR_YOTEIRow)
            End Get
        End Property
        
        Public Event J_CAR_YOTEIRowChanging As J_CAR_YOTEIRowChangeEventHandler
        
        Public Event J_CAR_YOTEIRowChanged As J_CAR_YOTEIRowChangeEventHandler
        
        Public Event J_CAR_YOTEIRowDeleting As J_CAR_YOTEIRowChangeEventHandler
        
        Public Event J_CAR_YOTEIRowDeleted As J_CAR_YOTEIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_CAR_YOTEIRow(ByVal row As J_CAR_YOTEIRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_CAR_YOTEIRow(ByVal JISYA_CODE As String, ByVal CAR_CODE As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRY_DAY As Date, ByVal CHANGE_DAY As Date, ByVal CAR_TYPE As String, ByVal CAR_NAME As String, ByVal CAR_NO As String, ByVal SET_DAY As String, ByVal SY_YOUBI As String, ByVal SY_DAY_CLASS As String, ByVal SY_YOTEI_FLG1 As Boolean, ByVal SY_DAY_BIKOU As String, ByVal NITEI_CODE As String, ByVal N_TORIHIKI_CODE As String, ByVal N_GENBA_CODE As String, ByVal C_MONEY_KAI As Integer, ByVal C_MONEY_URI As Integer, ByVal C_MONEY_KAI_Zan As Integer, ByVal C_MONEY_URI_Zan As Integer, ByVal C_MONEY_KAI_Cikoku As Integer, ByVal C_MONEY_URI_Cikoku As Integer, ByVal CAR_END_FLG As Boolean, ByVal CAR_SHIME_FLG As Boolean, ByVal C_JITU_KAI As Integer, ByVal C_JITU_URI As Integer, ByVal C_JITU_KAI_Zan As Integer, ByVal C_JITU_URI_Zan As Integer, ByVal C_JITU_KAI_Cikoku As Integer, ByVal C_JITU_URI_Cikoku As Integer, ByVal C_JITU__Add_NAME As String, ByVal C_JITU_KAI_Add As Integer, ByVal C_JITU_URI_Add As Integer, ByVal JITU_TIME_START As String, ByVal JITU_TIME_END As String, ByVal JITU_TIME_KYUKEI As String, ByVal CHIKOKU_TIME As String, ByVal ZANGYO_TIME As String, ByVal N_TIME_START As String, ByVal N_TIME_END As String, ByVal END_STATE As String, ByVal SAGYO_NAME2 As String, ByVal C_SeikyuV_FLG As Boolean) As J_CAR_YOTEIRow
            Dim rowJ_CAR_YOTEIRow As J_CAR_YOTEIRow = CType(Me.NewRow,J_CAR_YOTEIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, CAR_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, CAR_TYPE, CAR_NAME, CAR_NO, SET_DAY, SY_YOUBI, SY_DAY_CLASS, SY_YOTEI_FLG1, SY_DAY_BIKOU, NITEI_CODE, N_TORIHIKI_CODE, N_GENBA_CODE, C_MONEY_KAI, C_MONEY_URI, C_MONEY_KAI_Zan, C_MONEY_URI_Zan, C_MONEY_KAI_Cikoku, C_MONEY_URI_Cikoku, CAR_END_FLG, CAR_SHIME_FLG, C_JITU_KAI, C_JITU_URI, C_JITU_KAI_Zan, C_JITU_URI_Zan, C_JITU_KAI_Cikoku, C_JITU_URI_Cikoku, C_JITU__Add_NAME, C_JITU_KAI_Add, C_JITU_URI_Add, JITU_TIME_START, JITU_TIME_END, JITU_TIME_KYUKEI, CHIKOKU_TIME, ZANGYO_TIME, N_TIME_START, N_TIME_END, END_STATE, SAGYO_NAME2, C_SeikyuV_FLG}
            rowJ_CAR_YOTEIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_CAR_YOTEIRow)
            Return rowJ_CAR_YOTEIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_CAR_YOTEIRow
            Return CType(Me.Rows.Find(New Object() {ID}),J_CAR_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_CAR_YOTEIDataTable = CType(MyBase.Clone,J_CAR_YOTEIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_CAR_YOTEIDataTable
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
            Me.columnC_MONEY_KAI = MyBase.Columns("C_MONEY_KAI")
            Me.columnC_MONEY_URI = MyBase.Columns("C_MONEY_URI")
            Me.columnC_MONEY_KAI_Zan = MyBase.Columns("C_MONEY_KAI_Zan")
            Me.columnC_MONEY_URI_Zan = MyBase.Columns("C_MONEY_URI_Zan")
            Me.columnC_MONEY_KAI_Cikoku = MyBase.Columns("C_MONEY_KAI_Cikoku")
            Me.columnC_MONEY_URI_Cikoku = MyBase.Columns("C_MONEY_URI_Cikoku")
            Me.columnCAR_END_FLG = MyBase.Columns("CAR_END_FLG")
            Me.columnCAR_SHIME_FLG = MyBase.Columns("CAR_SHIME_FLG")
            Me.columnC_JITU_KAI = MyBase.Columns("C_JITU_KAI")
            Me.columnC_JITU_URI = MyBase.Columns("C_JITU_URI")
            Me.columnC_JITU_KAI_Zan = MyBase.Columns("C_JITU_KAI_Zan")
            Me.columnC_JITU_URI_Zan = MyBase.Columns("C_JITU_URI_Zan")
            Me.columnC_JITU_KAI_Cikoku = MyBase.Columns("C_JITU_KAI_Cikoku")
            Me.columnC_JITU_URI_Cikoku = MyBase.Columns("C_JITU_URI_Cikoku")
            Me.columnC_JITU__Add_NAME = MyBase.Columns("C_JITU__Add_NAME")
            Me.columnC_JITU_KAI_Add = MyBase.Columns("C_JITU_KAI_Add")
            Me.columnC_JITU_URI_Add = MyBase.Columns("C_JITU_URI_Add")
            Me.columnJITU_TIME_START = MyBase.Columns("JITU_TIME_START")
            Me.columnJITU_TIME_END = MyBase.Columns("JITU_TIME_END")
            Me.columnJITU_TIME_KYUKEI = MyBase.Columns("JITU_TIME_KYUKEI")
            Me.columnCHIKOKU_TIME = MyBase.Columns("CHIKOKU_TIME")
            Me.columnZANGYO_TIME = MyBase.Columns("ZANGYO_TIME")
            Me.columnN_TIME_START = MyBase.Columns("N_TIME_START")
            Me.columnN_TIME_END = MyBase.Columns("N_TIME_END")
            Me.columnEND_STATE = MyBase.Columns("END_STATE")
            Me.columnSAGYO_NAME2 = MyBase.Columns("SAGYO_NAME2")
            Me.columnC_SeikyuV_FLG = MyBase.Columns("C_SeikyuV_FLG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnCAR_CODE = New Global.System.Data.DataColumn("CAR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnCAR_TYPE = New Global.System.Data.DataColumn("CAR_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_TYPE)
            Me.columnCAR_NAME = New Global.System.Data.DataColumn("CAR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_NAME)
            Me.columnCAR_NO = New Global.System.Data.DataColumn("CAR_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_NO)
            Me.columnSET_DAY = New Global.System.Data.DataColumn("SET_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSET_DAY)
            Me.columnSY_YOUBI = New Global.System.Data.DataColumn("SY_YOUBI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_YOUBI)
            Me.columnSY_DAY_CLASS = New Global.System.Data.DataColumn("SY_DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_DAY_CLASS)
            Me.columnSY_YOTEI_FLG1 = New Global.System.Data.DataColumn("SY_YOTEI_FLG1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_YOTEI_FLG1)
            Me.columnSY_DAY_BIKOU = New Global.System.Data.DataColumn("SY_DAY_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSY_DAY_BIKOU)
            Me.columnNITEI_CODE = New Global.System.Data.DataColumn("NITEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNITEI_CODE)
            Me.columnN_TORIHIKI_CODE = New Global.System.Data.DataColumn("N_TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TORIHIKI_CODE)
            Me.columnN_GENBA_CODE = New Global.System.Data.DataColumn("N_GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_GENBA_CODE)
            Me.columnC_MONEY_KAI = New Global.System.Data.DataColumn("C_MONEY_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_MONEY_KAI)
            Me.columnC_MONEY_URI = New Global.System.Data.DataColumn("C_MONEY_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_MONEY_URI)
            Me.columnC_MONEY_KAI_Zan = New Global.System.Data.DataColumn("C_MONEY_KAI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_MONEY_KAI_Zan)
            Me.columnC_MONEY_URI_Zan = New Global.System.Data.DataColumn("C_MONEY_URI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_MONEY_URI_Zan)
            Me.columnC_MONEY_KAI_Cikoku = New Global.System.Data.DataColumn("C_MONEY_KAI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_MONEY_KAI_Cikoku)
            Me.columnC_MONEY_URI_Cikoku = New Global.System.Data.DataColumn("C_MONEY_URI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_MONEY_URI_Cikoku)
            Me.columnCAR_END_FLG = New Global.System.Data.DataColumn("CAR_END_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_END_FLG)
            Me.columnCAR_SHIME_FLG = New Global.System.Data.DataColumn("CAR_SHIME_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_SHIME_FLG)
            Me.columnC_JITU_KAI = New Global.System.Data.DataColumn("C_JITU_KAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_KAI)
            Me.columnC_JITU_URI = New Global.System.Data.DataColumn("C_JITU_URI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_URI)
            Me.columnC_JITU_KAI_Zan = New Global.System.Data.DataColumn("C_JITU_KAI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_KAI_Zan)
            Me.columnC_JITU_URI_Zan = New Global.System.Data.DataColumn("C_JITU_URI_Zan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_URI_Zan)
            Me.columnC_JITU_KAI_Cikoku = New Global.System.Data.DataColumn("C_JITU_KAI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_KAI_Cikoku)
            Me.columnC_JITU_URI_Cikoku = New Global.System.Data.DataColumn("C_JITU_URI_Cikoku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_URI_Cikoku)
            Me.columnC_JITU__Add_NAME = New Global.System.Data.DataColumn("C_JITU__Add_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU__Add_NAME)
            Me.columnC_JITU_KAI_Add = New Global.System.Data.DataColumn("C_JITU_KAI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_KAI_Add)
            Me.columnC_JITU_URI_Add = New Global.System.Data.DataColumn("C_JITU_URI_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_JITU_URI_Add)
            Me.columnJITU_TIME_START = New Global.System.Data.DataColumn("JITU_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_TIME_START)
            Me.columnJITU_TIME_END = New Global.System.Data.DataColumn("JITU_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_TIME_END)
            Me.columnJITU_TIME_KYUKEI = New Global.System.Data.DataColumn("JITU_TIME_KYUKEI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJITU_TIME_KYUKEI)
            Me.columnCHIKOKU_TIME = New Global.System.Data.DataColumn("CHIKOKU_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHIKOKU_TIME)
            Me.columnZANGYO_TIME = New Global.System.Data.DataColumn("ZANGYO_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZANGYO_TIME)
            Me.columnN_TIME_START = New Global.System.Data.DataColumn("N_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_START)
            Me.columnN_TIME_END = New Global.System.Data.DataColumn("N_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_TIME_END)
            Me.columnEND_STATE = New Global.System.Data.DataColumn("END_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_STATE)
            Me.columnSAGYO_NAME2 = New Global.System.Data.DataColumn("SAGYO_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAGYO_NAME2)
            Me.columnC_SeikyuV_FLG = New Global.System.Data.DataColumn("C_SeikyuV_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SeikyuV_FLG)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnCAR_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnCAR_TYPE.MaxLength = 30
            Me.columnCAR_NAME.MaxLength = 30
            Me.columnCAR_NO.MaxLength = 30
            Me.columnSET_DAY.MaxLength = 10
            Me.columnSY_YOUBI.MaxLength = 10
            Me.columnSY_DAY_CLASS.MaxLength = 20
            Me.columnSY_DAY_BIKOU.MaxLength = 200
            Me.columnNITEI_CODE.MaxLength = 20
            Me.columnN_TORIHIKI_CODE.MaxLength = 50
            Me.columnN_GENBA_CODE.MaxLength = 20
            Me.columnC_JITU__Add_NAME.MaxLength = 50
            Me.columnJITU_TIME_START.MaxLength = 10
            Me.columnJITU_TIME_END.MaxLength = 10
            Me.columnJITU_TIME_KYUKEI.MaxLength = 10
            Me.columnCHIKOKU_TIME.MaxLength = 10
            Me.columnZANGYO_TIME.MaxLength = 10
            Me.columnN_TIME_START.MaxLength = 20
            Me.columnN_TIME_END.MaxLength = 20
            Me.columnEND_STATE.MaxLength = 20
            Me.columnSAGYO_NAME2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJ_CAR_YOTEIRow() As J_CAR_YOTEIRow
            Return CType(Me.NewRow,J_CAR_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New J_CAR_YOTEIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(J_CAR_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.J_CAR_YOTEIRowChangedEvent) Is Nothing) Then
                RaiseEvent J_CAR_YOTEIRowChanged(Me, New J_CAR_YOTEIRowChangeEvent(CType(e.Row,J_CAR_YOTEIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.J_CAR_YOTEIRowChangingEvent) Is Nothing) Then
                RaiseEvent J_CAR_YOTEIRowChanging(Me, New J_CAR_YOTEIRowChangeEvent(CType(e.Row,J_CAR_YOTEIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.J_CAR_YOTEIRowDeletedEvent) Is Nothing) Then
                RaiseEvent J_CAR_YOTEIRowDeleted(Me, New J_CAR_YOTEIRowChangeEvent(CType(e.Row,J_CAR_YOTEIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.J_CAR_YOTEIRowDeletingEvent) Is Nothing) Then
                RaiseEvent J_CAR_YOTEIRowDeleting(Me, New J_CAR_YOTEIRowChangeEvent(CType(e.Row,J_CAR_YOTEIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJ_CAR_YOTEIRow(ByVal row As J_CAR_YOTEIRow)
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
            attribute2.FixedValue = "J_CAR_YOTEIDataTable"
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
    
End Class
