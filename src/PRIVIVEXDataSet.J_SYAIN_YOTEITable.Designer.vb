Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAIN_YOTEIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_YOTEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_YOTEI_CODE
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
        Public ReadOnly Property SY_YOTEI_FLG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSY_YOTEI_FLG2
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
        Public ReadOnly Property SYAIN_END_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_END_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_SHIME_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_SHIME_FLG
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
        Public ReadOnly Property SYAIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_MONEY_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_MONEY_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_MONEY_URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_MONEY_URI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_MONEY_KAI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_MONEY_KAI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_MONEY_URI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_MONEY_URI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_MONEY_KAI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_MONEY_KAI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_MONEY_URI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_MONEY_URI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_SYOHIN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_SYOHIN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_SAGYO_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_SAGYO_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU_KAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU_KAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU_URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU_URI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU_KAI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU_KAI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU_URI_ZanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU_URI_Zan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU_KAI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU_KAI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU_URI_CikokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU_URI_Cikoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU__Add_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU__Add_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU_KAI_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU_KAI_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_JITU_URI_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_JITU_URI_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JITU_TIME_KYUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_TIME_KYUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property END_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_SAGYO_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_SAGYO_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_SeikyuV_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_SeikyuV_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OYAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOYA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_MEISAI_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_MEISAI_FLG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As J_SYAIN_YOTEIRow
            Get
                Return CType(Me.Rows(index),J_SYAIN_YOTEIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_SYAIN_YOTEIRow(ByVal row As J_SYAIN_YOTEIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_SYAIN_YOTEIRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal SYAIN_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal SET_DAY As String,  _
                    ByVal S_YOTEI_CODE As String,  _
                    ByVal SY_YOUBI As String,  _
                    ByVal SY_DAY_CLASS As String,  _
                    ByVal SY_YOTEI_FLG1 As Boolean,  _
                    ByVal SY_YOTEI_FLG2 As String,  _
                    ByVal SY_DAY_BIKOU As String,  _
                    ByVal NITEI_CODE As String,  _
                    ByVal N_TIME_START As String,  _
                    ByVal N_TIME_END As String,  _
                    ByVal N_TORIHIKI_CODE As String,  _
                    ByVal N_GENBA_CODE As String,  _
                    ByVal SYAIN_END_FLG As Boolean,  _
                    ByVal SYAIN_SHIME_FLG As Boolean,  _
                    ByVal JITU_TIME_START As String,  _
                    ByVal JITU_TIME_END As String,  _
                    ByVal CHIKOKU_TIME As String,  _
                    ByVal ZANGYO_TIME As String,  _
                    ByVal SYAIN_NAME As String,  _
                    ByVal SYAIN_FURI As String,  _
                    ByVal SA_MONEY_KAI As Integer,  _
                    ByVal SA_MONEY_URI As Integer,  _
                    ByVal SA_MONEY_KAI_Zan As Integer,  _
                    ByVal SA_MONEY_URI_Zan As Integer,  _
                    ByVal SA_MONEY_KAI_Cikoku As Integer,  _
                    ByVal SA_MONEY_URI_Cikoku As Integer,  _
                    ByVal SA_SYOHIN_NAME As String,  _
                    ByVal SA_SAGYO_NAME As String,  _
                    ByVal SA_JITU_KAI As Integer,  _
                    ByVal SA_JITU_URI As Integer,  _
                    ByVal SA_JITU_KAI_Zan As Integer,  _
                    ByVal SA_JITU_URI_Zan As Integer,  _
                    ByVal SA_JITU_KAI_Cikoku As Integer,  _
                    ByVal SA_JITU_URI_Cikoku As Integer,  _
                    ByVal SA_JITU__Add_NAME As String,  _
                    ByVal SA_JITU_KAI_Add As Integer,  _
                    ByVal SA_JITU_URI_Add As Integer,  _
                    ByVal JITU_TIME_KYUKEI As String,  _
                    ByVal END_STATE As String,  _
                    ByVal SA_SAGYO_NAME2 As String,  _
                    ByVal SA_SeikyuV_FLG As Boolean,  _
                    ByVal OYA As String,  _
                    ByVal SA_MEISAI_FLG As Boolean) As J_SYAIN_YOTEIRow
            Dim rowJ_SYAIN_YOTEIRow As J_SYAIN_YOTEIRow = CType(Me.NewRow,J_SYAIN_YOTEIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, SYAIN_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, SET_DAY, S_YOTEI_CODE, SY_YOUBI, SY_DAY_CLASS, SY_YOTEI_FLG1, SY_YOTEI_FLG2, SY_DAY_BIKOU, NITEI_CODE, N_TIME_START, N_TIME_END, N_TORIHIKI_CODE, N_GENBA_CODE, SYAIN_END_FLG, SYAIN_SHIME_FLG, JITU_TIME_START, JITU_TIME_END, CHIKOKU_TIME, ZANGYO_TIME, SYAIN_NAME, SYAIN_FURI, SA_MONEY_KAI, SA_MONEY_URI, SA_MONEY_KAI_Zan, SA_MONEY_URI_Zan, SA_MONEY_KAI_Cikoku, SA_MONEY_URI_Cikoku, SA_SYOHIN_NAME, SA_SAGYO_NAME, SA_JITU_KAI, SA_JITU_URI, SA_JITU_KAI_Zan, SA_JITU_URI_Zan, SA_JITU_KAI_Cikoku, SA_JITU_URI_Cikoku, SA_JITU__Add_NAME, SA_JITU_KAI_Add, SA_JITU_URI_Add, JITU_TIME_KYUKEI, END_STATE, SA_SAGYO_NAME2, SA_SeikyuV_FLG, OYA, SA_MEISAI_FLG}
            rowJ_SYAIN_YOTEIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_SYAIN_YOTEIRow)
            Return rowJ_SYAIN_YOTEIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_SYAIN_YOTEIRow
            Return CType(Me.Rows.Find(New Object() {ID}),J_SYAIN_YOTEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator  _
                Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_SYAIN_YOTEIDataTable = CType(MyBase.Clone,J_SYAIN_YOTEIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_SYAIN_YOTEIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnSYAIN_CODE = MyBase.Columns("SYAIN_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
            Me.columnS_YOTEI_CODE = MyBase.Columns("S_YOTEI_CODE")
            Me.columnSY_YOUBI = MyBase.Columns("SY_YOUBI")
            Me.columnSY_DAY_CLASS = MyBase.Columns("SY_DAY_CLASS")
            Me.columnSY_YOTEI_FLG1 = MyBase.Columns("SY_YOTEI_FLG1")
            Me.columnSY_YOTEI_FLG2 = MyBase.Columns("SY_YOTEI_FLG2")
            Me.columnSY_DAY_BIKOU = MyBase.Columns("SY_DAY_BIKOU")
            Me.columnNITEI_CODE = MyBase.Columns("NITEI_CODE")
            Me.columnN_TIME_START = MyBase.Columns("N_TIME_START")
            Me.columnN_TIME_END = MyBase.Columns("N_TIME_END")
            Me.columnN_TORIHIKI_CODE = MyBase.Columns("N_TORIHIKI_CODE")
            Me.columnN_GENBA_CODE = MyBase.Columns("N_GENBA_CODE")
            Me.columnSYAIN_END_FLG = MyBase.Columns("SYAIN_END_FLG")
            Me.columnSYAIN_SHIME_FLG = MyBase.Columns("SYAIN_SHIME_FLG")
            Me.columnJITU_TIME_START = MyBase.Columns("JITU_TIME_START")
            Me.columnJITU_TIME_END = MyBase.Columns("JITU_TIME_END")
            Me.columnCHIKOKU_TIME = MyBase.Columns("CHIKOKU_TIME")
            Me.columnZANGYO_TIME = MyBase.Columns("ZANGYO_TIME")
            Me.columnSYAIN_NAME = MyBase.Columns("SYAIN_NAME")
            Me.columnSYAIN_FURI = MyBase.Columns("SYAIN_FURI")
            Me.columnSA_MONEY_KAI = MyBase.Columns("SA_MONEY_KAI")
            Me.columnSA_MONEY_URI = MyBase.Columns("SA_MONEY_URI")
            Me.columnSA_MONEY_KAI_Zan = MyBase.Columns("SA_MONEY_KAI_Zan")
            Me.columnSA_MONEY_URI_Zan = MyBase.Columns("SA_MONEY_URI_Zan")
            Me.columnSA_MONEY_KAI_Cikoku = MyBase.Columns("SA_MONEY_KAI_Cikoku")
            Me.columnSA_MONEY_URI_Cikoku = MyBase.Columns("SA_MONEY_URI_Cikoku")
            Me.columnSA_SYOHIN_NAME = MyBase.Columns("SA_SYOHIN_NAME")
            Me.columnSA_SAGYO_NAME = MyBase.Columns("SA_SAGYO_NAME")
            Me.columnSA_JITU_KAI = MyBase.Columns("SA_JITU_KAI")
            Me.columnSA_JITU_URI = MyBase.Columns("SA_JITU_URI")
            Me.columnSA_JITU_KAI_Zan = MyBase.Columns("SA_JITU_KAI_Zan")
            Me.columnSA_JITU_URI_Zan = MyBase.Columns("SA_JITU_URI_Zan")
            Me.columnSA_JITU_KAI_Cikoku = MyBase.Columns("SA_JITU_KAI_Cikoku")
            Me.columnSA_JITU_URI_Cikoku = MyBase.Columns("SA_JITU_URI_Cikoku")
            Me.columnSA_JITU__Add_NAME = MyBase.Columns("SA_JITU__Add_NAME")
            Me.columnSA_JITU_KAI_Add = MyBase.Columns("SA_JITU_KAI_Add")
            Me.columnSA_JITU_URI_Add = MyBase.Columns("SA_JITU_URI_Add")
            Me.columnJITU_TIME_KYUKEI = MyBase.Columns("JITU_TIME_KYUKEI")
            Me.columnEND_STATE = MyBase.Columns("END_STATE")
            Me.columnSA_SAGYO_NAME2 = MyBase.Columns("SA_SAGYO_NAME2")
            Me.columnSA_SeikyuV_FLG = MyBase.Columns("SA_SeikyuV_FLG")
            Me.columnOYA = MyBase.Columns("OYA")
            Me.columnSA_MEISAI_FLG = MyBase.Columns("SA_MEISAI_FLG")
        End Sub
        
    End Class
    
End Class
