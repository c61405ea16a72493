Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_SYOHINDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SYAIN_NAME_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SYAIN_CODE_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SYAIN_NAME_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TIME_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TIME_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UKE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUKE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UKE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUKE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SYAIN_CODE_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SYAIN_NAME_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MONEY_KAI_TANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_KAI_TAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MONEY_URI_TANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_URI_TAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MONEY_KAI_KINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_KAI_KIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MONEY_URI_KINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEY_URI_KIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SYAIN_CODE_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_CODE_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SYAIN_NAME_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_NAME_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As N_SYOHINRow
            Get
                Return CType(Me.Rows(index),N_SYOHINRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddN_SYOHINRow(ByVal row As N_SYOHINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddN_SYOHINRow( _
                    ByVal NITEI_CODE As String,  _
                    ByVal SYOHIN_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal OYA As String,  _
                    ByVal DAY_CLASS As String,  _
                    ByVal VIEW_ORDER As Short,  _
                    ByVal SYOHIN_NAME As String,  _
                    ByVal SAGYO_NAME As String,  _
                    ByVal KOSU As Integer,  _
                    ByVal NINZU As Integer,  _
                    ByVal KOMENTO As String,  _
                    ByVal SAGYO_NAME2 As String,  _
                    ByVal SYASU As Integer,  _
                    ByVal CAR_CODE As String,  _
                    ByVal CAR_NO As String,  _
                    ByVal SYAIN_CODE_1 As String,  _
                    ByVal SYAIN_NAME_1 As String,  _
                    ByVal SYAIN_CODE_2 As String,  _
                    ByVal SYAIN_NAME_2 As String,  _
                    ByVal SYAIN_CODE_3 As String,  _
                    ByVal SYAIN_NAME_3 As String,  _
                    ByVal SYAIN_CODE_4 As String,  _
                    ByVal SYAIN_NAME_4 As String,  _
                    ByVal SYAIN_CODE_5 As String,  _
                    ByVal SYAIN_NAME_5 As String,  _
                    ByVal TIME_START As String,  _
                    ByVal TIME_END As String,  _
                    ByVal UKE_CODE As String,  _
                    ByVal UKE_NAME As String,  _
                    ByVal SYAIN_CODE_6 As String,  _
                    ByVal SYAIN_NAME_6 As String,  _
                    ByVal MONEY_KAI_TAN As Integer,  _
                    ByVal MONEY_URI_TAN As Integer,  _
                    ByVal MONEY_KAI_KIN As Integer,  _
                    ByVal MONEY_URI_KIN As Integer,  _
                    ByVal SYAIN_CODE_7 As String,  _
                    ByVal SYAIN_NAME_7 As String) As N_SYOHINRow
            Dim rowN_SYOHINRow As N_SYOHINRow = CType(Me.NewRow,N_SYOHINRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NITEI_CODE, SYOHIN_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, OYA, DAY_CLASS, VIEW_ORDER, SYOHIN_NAME, SAGYO_NAME, KOSU, NINZU, KOMENTO, SAGYO_NAME2, SYASU, CAR_CODE, CAR_NO, SYAIN_CODE_1, SYAIN_NAME_1, SYAIN_CODE_2, SYAIN_NAME_2, SYAIN_CODE_3, SYAIN_NAME_3, SYAIN_CODE_4, SYAIN_NAME_4, SYAIN_CODE_5, SYAIN_NAME_5, TIME_START, TIME_END, UKE_CODE, UKE_NAME, SYAIN_CODE_6, SYAIN_NAME_6, MONEY_KAI_TAN, MONEY_URI_TAN, MONEY_KAI_KIN, MONEY_URI_KIN, SYAIN_CODE_7, SYAIN_NAME_7}
            rowN_SYOHINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowN_SYOHINRow)
            Return rowN_SYOHINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Integer) As N_SYOHINRow
            Return CType(Me.Rows.Find(New Object() {ID}),N_SYOHINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As N_SYOHINDataTable = CType(MyBase.Clone,N_SYOHINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New N_SYOHINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnNITEI_CODE = Me.Columns("NITEI_CODE")
            Me.columnSYOHIN_CODE = Me.Columns("SYOHIN_CODE")
            Me.columnHISTORY_FLG = Me.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = Me.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = Me.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = Me.Columns("CHANGE_DAY")
            Me.columnOYA = Me.Columns("OYA")
            Me.columnDAY_CLASS = Me.Columns("DAY_CLASS")
            Me.columnVIEW_ORDER = Me.Columns("VIEW_ORDER")
            Me.columnSYOHIN_NAME = Me.Columns("SYOHIN_NAME")
            Me.columnSAGYO_NAME = Me.Columns("SAGYO_NAME")
            Me.columnKOSU = Me.Columns("KOSU")
            Me.columnNINZU = Me.Columns("NINZU")
            Me.columnKOMENTO = Me.Columns("KOMENTO")
            Me.columnSAGYO_NAME2 = Me.Columns("SAGYO_NAME2")
            Me.columnSYASU = Me.Columns("SYASU")
            Me.columnCAR_CODE = Me.Columns("CAR_CODE")
            Me.columnCAR_NO = Me.Columns("CAR_NO")
            Me.columnSYAIN_CODE_1 = Me.Columns("SYAIN_CODE_1")
            Me.columnSYAIN_NAME_1 = Me.Columns("SYAIN_NAME_1")
            Me.columnSYAIN_CODE_2 = Me.Columns("SYAIN_CODE_2")
            Me.columnSYAIN_NAME_2 = Me.Columns("SYAIN_NAME_2")
            Me.columnSYAIN_CODE_3 = Me.Columns("SYAIN_CODE_3")
            Me.columnSYAIN_NAME_3 = Me.Columns("SYAIN_NAME_3")
            Me.columnSYAIN_CODE_4 = Me.Columns("SYAIN_CODE_4")
            Me.columnSYAIN_NAME_4 = Me.Columns("SYAIN_NAME_4")
            Me.columnSYAIN_CODE_5 = Me.Columns("SYAIN_CODE_5")
            Me.columnSYAIN_NAME_5 = Me.Columns("SYAIN_NAME_5")
            Me.columnTIME_START = Me.Columns("TIME_START")
            Me.columnTIME_END = Me.Columns("TIME_END")
            Me.columnUKE_CODE = Me.Columns("UKE_CODE")
            Me.columnUKE_NAME = Me.Columns("UKE_NAME")
            Me.columnSYAIN_CODE_6 = Me.Columns("SYAIN_CODE_6")
            Me.columnSYAIN_NAME_6 = Me.Columns("SYAIN_NAME_6")
            Me.columnMONEY_KAI_TAN = Me.Columns("MONEY_KAI_TAN")
            Me.columnMONEY_URI_TAN = Me.Columns("MONEY_URI_TAN")
            Me.columnMONEY_KAI_KIN = Me.Columns("MONEY_KAI_KIN")
            Me.columnMONEY_URI_KIN = Me.Columns("MONEY_URI_KIN")
            Me.columnSYAIN_CODE_7 = Me.Columns("SYAIN_CODE_7")
            Me.columnSYAIN_NAME_7 = Me.Columns("SYAIN_NAME_7")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnNITEI_CODE = New Global.System.Data.DataColumn("NITEI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNITEI_CODE)
            Me.columnSYOHIN_CODE = New Global.System.Data.DataColumn("SYOHIN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYOHIN_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnOYA = New Global.System.Data.DataColumn("OYA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOYA)
            Me.columnDAY_CLASS = New Global.System.Data.DataColumn("DAY_CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDAY_CLASS)
            Me.columnVIEW_ORDER = New Global.System.Data.DataColumn("VIEW_ORDER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVIEW_ORDER)
            Me.columnSYOHIN_NAME = New Global.System.Data.DataColumn("SYOHIN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYOHIN_NAME)
            Me.columnSAGYO_NAME = New Global.System.Data.DataColumn("SAGYO_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSAGYO_NAME)
            Me.columnKOSU = New Global.System.Data.DataColumn("KOSU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKOSU)
            Me.columnNINZU = New Global.System.Data.DataColumn("NINZU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNINZU)
            Me.columnKOMENTO = New Global.System.Data.DataColumn("KOMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKOMENTO)
            Me.columnSAGYO_NAME2 = New Global.System.Data.DataColumn("SAGYO_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSAGYO_NAME2)
            Me.columnSYASU = New Global.System.Data.DataColumn("SYASU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYASU)
            Me.columnCAR_CODE = New Global.System.Data.DataColumn("CAR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCAR_CODE)
            Me.columnCAR_NO = New Global.System.Data.DataColumn("CAR_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCAR_NO)
            Me.columnSYAIN_CODE_1 = New Global.System.Data.DataColumn("SYAIN_CODE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_CODE_1)
            Me.columnSYAIN_NAME_1 = New Global.System.Data.DataColumn("SYAIN_NAME_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_NAME_1)
            Me.columnSYAIN_CODE_2 = New Global.System.Data.DataColumn("SYAIN_CODE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_CODE_2)
            Me.columnSYAIN_NAME_2 = New Global.System.Data.DataColumn("SYAIN_NAME_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_NAME_2)
            Me.columnSYAIN_CODE_3 = New Global.System.Data.DataColumn("SYAIN_CODE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_CODE_3)
            Me.columnSYAIN_NAME_3 = New Global.System.Data.DataColumn("SYAIN_NAME_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_NAME_3)
            Me.columnSYAIN_CODE_4 = New Global.System.Data.DataColumn("SYAIN_CODE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_CODE_4)
            Me.columnSYAIN_NAME_4 = New Global.System.Data.DataColumn("SYAIN_NAME_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_NAME_4)
            Me.columnSYAIN_CODE_5 = New Global.System.Data.DataColumn("SYAIN_CODE_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_CODE_5)
            Me.columnSYAIN_NAME_5 = New Global.System.Data.DataColumn("SYAIN_NAME_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_NAME_5)
            Me.columnTIME_START = New Global.System.Data.DataColumn("TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTIME_START)
            Me.columnTIME_END = New Global.System.Data.DataColumn("TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTIME_END)
            Me.columnUKE_CODE = New Global.System.Data.DataColumn("UKE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUKE_CODE)
            Me.columnUKE_NAME = New Global.System.Data.DataColumn("UKE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUKE_NAME)
            Me.columnSYAIN_CODE_6 = New Global.System.Data.DataColumn("SYAIN_CODE_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_CODE_6)
            Me.columnSYAIN_NAME_6 = New Global.System.Data.DataColumn("SYAIN_NAME_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_NAME_6)
            Me.columnMONEY_KAI_TAN = New Global.System.Data.DataColumn("MONEY_KAI_TAN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMONEY_KAI_TAN)
            Me.columnMONEY_URI_TAN = New Global.System.Data.DataColumn("MONEY_URI_TAN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMONEY_URI_TAN)
            Me.columnMONEY_KAI_KIN = New Global.System.Data.DataColumn("MONEY_KAI_KIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMONEY_KAI_KIN)
            Me.columnMONEY_URI_KIN = New Global.System.Data.DataColumn("MONEY_URI_KIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMONEY_URI_KIN)
            Me.columnSYAIN_CODE_7 = New Global.System.Data.DataColumn("SYAIN_CODE_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_CODE_7)
            Me.columnSYAIN_NAME_7 = New Global.System.Data.DataColumn("SYAIN_NAME_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSYAIN_NAME_7)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnNITEI_CODE.MaxLength = 20
            Me.columnSYOHIN_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnOYA.MaxLength = 20
            Me.columnDAY_CLASS.MaxLength = 20
            Me.columnSYOHIN_NAME.MaxLength = 50
            Me.columnSAGYO_NAME.MaxLength = 50
            Me.columnKOMENTO.MaxLength = 50
            Me.columnSAGYO_NAME2.MaxLength = 50
            Me.columnCAR_CODE.MaxLength = 20
            Me.columnCAR_NO.MaxLength = 20
            Me.columnSYAIN_CODE_1.MaxLength = 20
            Me.columnSYAIN_NAME_1.MaxLength = 20
            Me.columnSYAIN_CODE_2.MaxLength = 20
            Me.columnSYAIN_NAME_2.MaxLength = 20
            Me.columnSYAIN_CODE_3.MaxLength = 20
            Me.columnSYAIN_NAME_3.MaxLength = 20
            Me.columnSYAIN_CODE_4.MaxLength = 20
            Me.columnSYAIN_NAME_4.MaxLength = 20
            Me.columnSYAIN_CODE_5.MaxLength = 20
            Me.columnSYAIN_NAME_5.MaxLength = 20
            Me.columnTIME_START.MaxLength = 20
            Me.columnTIME_END.MaxLength = 20
            Me.columnUKE_CODE.MaxLength = 20
            Me.columnUKE_NAME.MaxLength = 100
            Me.columnSYAIN_CODE_6.MaxLength = 20
            Me.columnSYAIN_NAME_6.MaxLength = 20
            Me.columnSYAIN_CODE_7.MaxLength = 20
            Me.columnSYAIN_NAME_7.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewN_SYOHINRow() As N_SYOHINRow
            Return CType(Me.NewRow,N_SYOHINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New N_SYOHINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(N_SYOHINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent N_SYOHINRowChanged(Me, New N_SYOHINRowChangeEvent(CType(e.Row,N_SYOHINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent N_SYOHINRowChanging(Me, New N_SYOHINRowChangeEvent(CType(e.Row,N_SYOHINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent N_SYOHINRowDeleted(Me, New N_SYOHINRowChangeEvent(CType(e.Row,N_SYOHINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent N_SYOHINRowDeleting(Me, New N_SYOHINRowChangeEvent(CType(e.Row,N_SYOHINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveN_SYOHINRow(ByVal row As N_SYOHINRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PRIVIVEXDataSet = New PRIVIVEXDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "N_SYOHINDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
