Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIEW_NITEI_SYAIN_LISTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnSYAIN_CODE As Global.System.Data.DataColumn
        
        Private columnS_YOTEI_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnSYAIN_NAME As Global.System.Data.DataColumn
        
        Private columnSYAIN_FURI As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnSET_DAY As Global.System.Data.DataColumn
        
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
        
        Private columnTORIHIKI_NAME As Global.System.Data.DataColumn
        
        Private columnGENBA_NAME As Global.System.Data.DataColumn
        
        Private columnJITU_TIME_KYUKEI As Global.System.Data.DataColumn
        
        Private columnSA_SYOHIN_NAME As Global.System.Data.DataColumn
        
        Private columnSA_SAGYO_NAME As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_KAI As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_URI As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_URI_Zan As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnSA_MONEY_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnSA_JITU_KAI As Global.System.Data.DataColumn
        
        Private columnSA_JITU_URI As Global.System.Data.DataColumn
        
        Private columnSA_JITU_KAI_Zan As Global.System.Data.DataColumn
        
        Private columnSA_JITU_URI_Zan As Global.System.Data.DataColumn
        
        Private columnSA_JITU_KAI_Cikoku As Global.System.Data.DataColumn
        
        Private columnSA_JITU_URI_Cikoku As Global.System.Data.DataColumn
        
        Private columnSA_JITU__Add_NAME As Global.System.Data.DataColumn
        
        Private columnSA_JITU_KAI_Add As Global.System.Data.DataColumn
        
        Private columnSA_JITU_URI_Add As Global.System.Data.DataColumn
        
        Private columnEND_STATE As Global.System.Data.DataColumn
        
        Private columnSA_SAGYO_NAME2 As Global.System.Data.DataColumn
        
        Private columnOYA As Global.System.Data.DataColumn
        
        Private columnSA_SeikyuV_FLG As Global.System.Data.DataColumn
        
        Private columnSA_MEISAI_FLG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIEW_NITEI_SYAIN_LIST"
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
        Public ReadOnly Property S_YOTEI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_YOTEI_CODE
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
        Public ReadOnly Property JITU_TIME_KYUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJITU_TIME_KYUKEI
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
        Public ReadOnly Property OYAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOYA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SA_SeikyuV_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_SeikyuV_FLG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIEW_NITEI_SYAIN_LISTRow
            Get
                Return CType(Me.Rows(index),VIEW_NITEI_SYAIN_LISTRow)
            End Get
        End Property
        
        Public Event VIEW_NITEI_SYAIN_LISTRowChanging As VIEW_NITEI_SYAIN_LISTRowChangeEventHandler
        
        Public Event VIEW_NITEI_SYAIN_LISTRowChanged As VIEW_NITEI_SYAIN_LISTRowChangeEventHandler
        
        Public Event VIEW_NITEI_SYAIN_LISTRowDeleting As VIEW_NITEI_SYAIN_LISTRowChangeEventHandler
        
        Public Event VIEW_NITEI_SYAIN_LISTRowDeleted As VIEW_NITEI_SYAIN_LISTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIEW_NITEI_SYAIN_LISTRow(ByVal row As VIEW_NITEI_SYAIN_LISTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIEW_NITEI_SYAIN_LISTRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal SYAIN_CODE As String,  _
                    ByVal S_YOTEI_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal SYAIN_NAME As String,  _
                    ByVal SYAIN_FURI As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal SET_DAY As String,  _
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
                    ByVal TORIHIKI_NAME As String,  _
                    ByVal GENBA_NAME As String,  _
                    ByVal JITU_TIME_KYUKEI As String,  _
                    ByVal SA_SYOHIN_NAME As String,  _
                    ByVal SA_SAGYO_NAME As String,  _
                    ByVal SA_MONEY_KAI As Integer,  _
                    ByVal SA_MONEY_URI As Integer,  _
                    ByVal SA_MONEY_KAI_Zan As Integer,  _
                    ByVal SA_MONEY_URI_Zan As Integer,  _
                    ByVal SA_MONEY_KAI_Cikoku As Integer,  _
                    ByVal SA_MONEY_URI_Cikoku As Integer,  _
                    ByVal SA_JITU_KAI As Integer,  _
                    ByVal SA_JITU_URI As Integer,  _
                    ByVal SA_JITU_KAI_Zan As Integer,  _
                    ByVal SA_JITU_URI_Zan As Integer,  _
                    ByVal SA_JITU_KAI_Cikoku As Integer,  _
                    ByVal SA_JITU_URI_Cikoku As Integer,  _
                    ByVal SA_JITU__Add_NAME As String,  _
                    ByVal SA_JITU_KAI_Add As Integer,  _
                    ByVal SA_JITU_URI_Add As Integer,  _
                    ByVal END_STATE As String,  _
                    ByVal SA_SAGYO_NAME2 As String,  _
                    ByVal OYA As String,  _
                    ByVal SA_SeikyuV_FLG As Boolean,  _
                    ByVal SA_MEISAI_FLG As Boolean) As VIEW_NITEI_SYAIN_LISTRow
            Dim rowVIEW_NITEI_SYAIN_LISTRow As VIEW_NITEI_SYAIN_LISTRow = CType(Me.NewRow,VIEW_NITEI_SYAIN_LISTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, SYAIN_CODE, S_YOTEI_CODE, HISTORY_FLG, DIVISION_FLG, SYAIN_NAME, SYAIN_FURI, ENTRY_DAY, CHANGE_DAY, SET_DAY, SY_YOUBI, SY_DAY_CLASS, SY_YOTEI_FLG1, SY_YOTEI_FLG2, SY_DAY_BIKOU, NITEI_CODE, N_TIME_START, N_TIME_END, N_TORIHIKI_CODE, N_GENBA_CODE, SYAIN_END_FLG, SYAIN_SHIME_FLG, JITU_TIME_START, JITU_TIME_END, CHIKOKU_TIME, ZANGYO_TIME, TORIHIKI_NAME, GENBA_NAME, JITU_TIME_KYUKEI, SA_SYOHIN_NAME, SA_SAGYO_NAME, SA_MONEY_KAI, SA_MONEY_URI, SA_MONEY_KAI_Zan, SA_MONEY_URI_Zan, SA_MONEY_KAI_Cikoku, SA_MONEY_URI_Cikoku, SA_JITU_KAI, SA_JITU_URI, SA_JITU_KAI_Zan, SA_JITU_URI_Zan, SA_JITU_KAI_Cikoku, SA_JITU_URI_Cikoku, SA_JITU__Add_NAME, SA_JITU_KAI_Add, SA_JITU_URI_Add, END_STATE, SA_SAGYO_NAME2, OYA, SA_SeikyuV_FLG, SA_MEISAI_FLG}
            rowVIEW_NITEI_SYAIN_LISTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIEW_NITEI_SYAIN_LISTRow)
            Return rowVIEW_NITEI_SYAIN_LISTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIEW_NITEI_SYAIN_LISTDataTable = CType(MyBase.Clone,VIEW_NITEI_SYAIN_LISTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIEW_NITEI_SYAIN_LISTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnSYAIN_CODE = MyBase.Columns("SYAIN_CODE")
            Me.columnS_YOTEI_CODE = MyBase.Columns("S_YOTEI_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnSYAIN_NAME = MyBase.Columns("SYAIN_NAME")
            Me.columnSYAIN_FURI = MyBase.Columns("SYAIN_FURI")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnSET_DAY = MyBase.Columns("SET_DAY")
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
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnJITU_TIME_KYUKEI = MyBase.Columns("JITU_TIME_KYUKEI")
            Me.columnSA_SYOHIN_NAME = MyBase.Columns("SA_SYOHIN_NAME")
            Me.columnSA_SAGYO_NAME = MyBase.Columns("SA_SAGYO_NAME")
            Me.columnSA_MONEY_KAI = MyBase.Columns("SA_MONEY_KAI")
            Me.columnSA_MONEY_URI = MyBase.Columns("SA_MONEY_URI")
            Me.columnSA_MONEY_KAI_Zan = MyBase.Columns("SA_MONEY_KAI_Zan")
            Me.columnSA_MONEY_URI_Zan = MyBase.Columns("SA_MONEY_URI_Zan")
            Me.columnSA_MONEY_KAI_Cikoku = MyBase.Columns("SA_MONEY_KAI_Cikoku")
            Me.columnSA_MONEY_URI_Cikoku = MyBase.Columns("SA_MONEY_URI_Cikoku")
            Me.columnSA_JITU_KAI = MyBase.Columns("SA_JITU_KAI")
            Me.columnSA_JITU_URI = MyBase.Columns("SA_JITU_URI")
            Me.columnSA_JITU_KAI_Zan = MyBase.Columns("SA_JITU_KAI_Zan")
            Me.columnSA_JITU_URI_Zan = MyBase.Columns("SA_JITU_URI_Zan")
            Me.columnSA_JITU_KAI_Cikoku = MyBase.Columns("SA_JITU_KAI_Cikoku")
            Me.columnSA_JITU_URI_Cikoku = MyBase.Columns("SA_JITU_URI_Cikoku")
            Me.columnSA_JITU__Add_NAME = MyBase.Columns("SA_JITU__Add_NAME")
            Me.columnSA_JITU_KAI_Add = MyBase.Columns("SA_JITU_KAI_Add")
            Me.columnSA_JITU_URI_Add = MyBase.Columns("SA_JITU_URI_Add")
            Me.columnEND_STATE = MyBase.Columns("END_STATE")
            Me.columnSA_SAGYO_NAME2 = MyBase.Columns("SA_SAGYO_NAME2")
            Me.columnOYA = MyBase.Columns("OYA")
            Me.columnSA_SeikyuV_FLG = MyBase.Columns("SA_SeikyuV_FLG")
            Me.columnSA_MEISAI_FLG = MyBase.Columns("SA_MEISAI_FLG")
        End Sub
        
    End Class
    
End Class
