Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_GENBADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_TANKA_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_TANKA_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KADOU_BI_SITEI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKADOU_BI_SITEI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KADOU_BI_SITEI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKADOU_BI_SITEI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KADOU_BI_SITEI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKADOU_BI_SITEI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KADOU_BI_SITEI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKADOU_BI_SITEI4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KADOU_BI_SITEI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKADOU_BI_SITEI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KADOU_BI_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKADOU_BI_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KADOU_SYUU_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKADOU_SYUU_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TANTOU_NAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTANTOU_NAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TANTOU_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTANTOU_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TANTOU_NAME3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTANTOU_NAME3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G_TIME_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG_TIME_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G_TIME_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG_TIME_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G_YOTEI_NINZU_CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG_YOTEI_NINZU_Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G_YOTEI_CAR_CntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG_YOTEI_CAR_Cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GENBA_ZAHYOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENBA_ZAHYOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TORIHIKI_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPE_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_S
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_GENBARow
            Get
                Return CType(Me.Rows(index),T_GENBARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT_GENBARow(ByVal row As T_GENBARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT_GENBARow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal TORIHIKI_CODE As String,  _
                    ByVal GENBA_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal GENBA_STATUS As String,  _
                    ByVal GENBA_NAME As String,  _
                    ByVal GENBA_JYUSYO As String,  _
                    ByVal GENBA_BIKOU As String,  _
                    ByVal SYUGOU_JYUSYO As String,  _
                    ByVal JIMUSYO_JYUSYO As String,  _
                    ByVal GENBA_KADO_KUBUN As String,  _
                    ByVal JIMUSYO_TEL As String,  _
                    ByVal JIMUSYO_FAX As String,  _
                    ByVal GENBA_SHIME_FLG As Boolean,  _
                    ByVal SHIME_Gyoumu_1 As String,  _
                    ByVal SHIME_Seikyu_1 As String,  _
                    ByVal SHIME_Nyukin_1 As String,  _
                    ByVal SHIME_Gyoumu_2 As String,  _
                    ByVal SHIME_Seikyu_2 As String,  _
                    ByVal SHIME_Nyukin_2 As String,  _
                    ByVal SHIME_Gyoumu_3 As String,  _
                    ByVal SHIME_Seikyu_3 As String,  _
                    ByVal SHIME_Nyukin_3 As String,  _
                    ByVal GENBA_TANKA_FLG As Boolean,  _
                    ByVal GENBA_FURI As String,  _
                    ByVal KADOU_BI_SITEI1 As String,  _
                    ByVal KADOU_BI_SITEI2 As String,  _
                    ByVal KADOU_BI_SITEI3 As String,  _
                    ByVal KADOU_BI_SITEI4 As String,  _
                    ByVal KADOU_BI_SITEI5 As String,  _
                    ByVal KADOU_BI_FLG As Boolean,  _
                    ByVal KADOU_SYUU_FLG As Boolean,  _
                    ByVal TANTOU_NAME1 As String,  _
                    ByVal TANTOU_NAME2 As String,  _
                    ByVal TANTOU_NAME3 As String,  _
                    ByVal G_TIME_START As String,  _
                    ByVal G_TIME_END As String,  _
                    ByVal G_YOTEI_NINZU_Cnt As Short,  _
                    ByVal G_YOTEI_CAR_Cnt As Short,  _
                    ByVal GENBA_ZAHYOU As String,  _
                    ByVal TORIHIKI_NAME As String,  _
                    ByVal TYPE_S As String) As T_GENBARow
            Dim rowT_GENBARow As T_GENBARow = CType(Me.NewRow,T_GENBARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, TORIHIKI_CODE, GENBA_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, GENBA_STATUS, GENBA_NAME, GENBA_JYUSYO, GENBA_BIKOU, SYUGOU_JYUSYO, JIMUSYO_JYUSYO, GENBA_KADO_KUBUN, JIMUSYO_TEL, JIMUSYO_FAX, GENBA_SHIME_FLG, SHIME_Gyoumu_1, SHIME_Seikyu_1, SHIME_Nyukin_1, SHIME_Gyoumu_2, SHIME_Seikyu_2, SHIME_Nyukin_2, SHIME_Gyoumu_3, SHIME_Seikyu_3, SHIME_Nyukin_3, GENBA_TANKA_FLG, GENBA_FURI, KADOU_BI_SITEI1, KADOU_BI_SITEI2, KADOU_BI_SITEI3, KADOU_BI_SITEI4, KADOU_BI_SITEI5, KADOU_BI_FLG, KADOU_SYUU_FLG, TANTOU_NAME1, TANTOU_NAME2, TANTOU_NAME3, G_TIME_START, G_TIME_END, G_YOTEI_NINZU_Cnt, G_YOTEI_CAR_Cnt, GENBA_ZAHYOU, TORIHIKI_NAME, TYPE_S}
            rowT_GENBARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_GENBARow)
            Return rowT_GENBARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As T_GENBARow
            Return CType(Me.Rows.Find(New Object() {ID}),T_GENBARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_GENBADataTable = CType(MyBase.Clone,T_GENBADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_GENBADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnTORIHIKI_CODE = MyBase.Columns("TORIHIKI_CODE")
            Me.columnGENBA_CODE = MyBase.Columns("GENBA_CODE")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnGENBA_STATUS = MyBase.Columns("GENBA_STATUS")
            Me.columnGENBA_NAME = MyBase.Columns("GENBA_NAME")
            Me.columnGENBA_JYUSYO = MyBase.Columns("GENBA_JYUSYO")
            Me.columnGENBA_BIKOU = MyBase.Columns("GENBA_BIKOU")
            Me.columnSYUGOU_JYUSYO = MyBase.Columns("SYUGOU_JYUSYO")
            Me.columnJIMUSYO_JYUSYO = MyBase.Columns("JIMUSYO_JYUSYO")
            Me.columnGENBA_KADO_KUBUN = MyBase.Columns("GENBA_KADO_KUBUN")
            Me.columnJIMUSYO_TEL = MyBase.Columns("JIMUSYO_TEL")
            Me.columnJIMUSYO_FAX = MyBase.Columns("JIMUSYO_FAX")
            Me.columnGENBA_SHIME_FLG = MyBase.Columns("GENBA_SHIME_FLG")
            Me.columnSHIME_Gyoumu_1 = MyBase.Columns("SHIME_Gyoumu_1")
            Me.columnSHIME_Seikyu_1 = MyBase.Columns("SHIME_Seikyu_1")
            Me.columnSHIME_Nyukin_1 = MyBase.Columns("SHIME_Nyukin_1")
            Me.columnSHIME_Gyoumu_2 = MyBase.Columns("SHIME_Gyoumu_2")
            Me.columnSHIME_Seikyu_2 = MyBase.Columns("SHIME_Seikyu_2")
            Me.columnSHIME_Nyukin_2 = MyBase.Columns("SHIME_Nyukin_2")
            Me.columnSHIME_Gyoumu_3 = MyBase.Columns("SHIME_Gyoumu_3")
            Me.columnSHIME_Seikyu_3 = MyBase.Columns("SHIME_Seikyu_3")
            Me.columnSHIME_Nyukin_3 = MyBase.Columns("SHIME_Nyukin_3")
            Me.columnGENBA_TANKA_FLG = MyBase.Columns("GENBA_TANKA_FLG")
            Me.columnGENBA_FURI = MyBase.Columns("GENBA_FURI")
            Me.columnKADOU_BI_SITEI1 = MyBase.Columns("KADOU_BI_SITEI1")
            Me.columnKADOU_BI_SITEI2 = MyBase.Columns("KADOU_BI_SITEI2")
            Me.columnKADOU_BI_SITEI3 = MyBase.Columns("KADOU_BI_SITEI3")
            Me.columnKADOU_BI_SITEI4 = MyBase.Columns("KADOU_BI_SITEI4")
            Me.columnKADOU_BI_SITEI5 = MyBase.Columns("KADOU_BI_SITEI5")
            Me.columnKADOU_BI_FLG = MyBase.Columns("KADOU_BI_FLG")
            Me.columnKADOU_SYUU_FLG = MyBase.Columns("KADOU_SYUU_FLG")
            Me.columnTANTOU_NAME1 = MyBase.Columns("TANTOU_NAME1")
            Me.columnTANTOU_NAME2 = MyBase.Columns("TANTOU_NAME2")
            Me.columnTANTOU_NAME3 = MyBase.Columns("TANTOU_NAME3")
            Me.columnG_TIME_START = MyBase.Columns("G_TIME_START")
            Me.columnG_TIME_END = MyBase.Columns("G_TIME_END")
            Me.columnG_YOTEI_NINZU_Cnt = MyBase.Columns("G_YOTEI_NINZU_Cnt")
            Me.columnG_YOTEI_CAR_Cnt = MyBase.Columns("G_YOTEI_CAR_Cnt")
            Me.columnGENBA_ZAHYOU = MyBase.Columns("GENBA_ZAHYOU")
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
            Me.columnTYPE_S = MyBase.Columns("TYPE_S")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJISYA_CODE = New Global.System.Data.DataColumn("JISYA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJISYA_CODE)
            Me.columnTORIHIKI_CODE = New Global.System.Data.DataColumn("TORIHIKI_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_CODE)
            Me.columnGENBA_CODE = New Global.System.Data.DataColumn("GENBA_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_CODE)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnGENBA_STATUS = New Global.System.Data.DataColumn("GENBA_STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_STATUS)
            Me.columnGENBA_NAME = New Global.System.Data.DataColumn("GENBA_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_NAME)
            Me.columnGENBA_JYUSYO = New Global.System.Data.DataColumn("GENBA_JYUSYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_JYUSYO)
            Me.columnGENBA_BIKOU = New Global.System.Data.DataColumn("GENBA_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_BIKOU)
            Me.columnSYUGOU_JYUSYO = New Global.System.Data.DataColumn("SYUGOU_JYUSYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYUGOU_JYUSYO)
            Me.columnJIMUSYO_JYUSYO = New Global.System.Data.DataColumn("JIMUSYO_JYUSYO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJIMUSYO_JYUSYO)
            Me.columnGENBA_KADO_KUBUN = New Global.System.Data.DataColumn("GENBA_KADO_KUBUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_KADO_KUBUN)
            Me.columnJIMUSYO_TEL = New Global.System.Data.DataColumn("JIMUSYO_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJIMUSYO_TEL)
            Me.columnJIMUSYO_FAX = New Global.System.Data.DataColumn("JIMUSYO_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJIMUSYO_FAX)
            Me.columnGENBA_SHIME_FLG = New Global.System.Data.DataColumn("GENBA_SHIME_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_SHIME_FLG)
            Me.columnSHIME_Gyoumu_1 = New Global.System.Data.DataColumn("SHIME_Gyoumu_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Gyoumu_1)
            Me.columnSHIME_Seikyu_1 = New Global.System.Data.DataColumn("SHIME_Seikyu_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Seikyu_1)
            Me.columnSHIME_Nyukin_1 = New Global.System.Data.DataColumn("SHIME_Nyukin_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Nyukin_1)
            Me.columnSHIME_Gyoumu_2 = New Global.System.Data.DataColumn("SHIME_Gyoumu_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Gyoumu_2)
            Me.columnSHIME_Seikyu_2 = New Global.System.Data.DataColumn("SHIME_Seikyu_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Seikyu_2)
            Me.columnSHIME_Nyukin_2 = New Global.System.Data.DataColumn("SHIME_Nyukin_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Nyukin_2)
            Me.columnSHIME_Gyoumu_3 = New Global.System.Data.DataColumn("SHIME_Gyoumu_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Gyoumu_3)
            Me.columnSHIME_Seikyu_3 = New Global.System.Data.DataColumn("SHIME_Seikyu_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Seikyu_3)
            Me.columnSHIME_Nyukin_3 = New Global.System.Data.DataColumn("SHIME_Nyukin_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIME_Nyukin_3)
            Me.columnGENBA_TANKA_FLG = New Global.System.Data.DataColumn("GENBA_TANKA_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_TANKA_FLG)
            Me.columnGENBA_FURI = New Global.System.Data.DataColumn("GENBA_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_FURI)
            Me.columnKADOU_BI_SITEI1 = New Global.System.Data.DataColumn("KADOU_BI_SITEI1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKADOU_BI_SITEI1)
            Me.columnKADOU_BI_SITEI2 = New Global.System.Data.DataColumn("KADOU_BI_SITEI2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKADOU_BI_SITEI2)
            Me.columnKADOU_BI_SITEI3 = New Global.System.Data.DataColumn("KADOU_BI_SITEI3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKADOU_BI_SITEI3)
            Me.columnKADOU_BI_SITEI4 = New Global.System.Data.DataColumn("KADOU_BI_SITEI4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKADOU_BI_SITEI4)
            Me.columnKADOU_BI_SITEI5 = New Global.System.Data.DataColumn("KADOU_BI_SITEI5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKADOU_BI_SITEI5)
            Me.columnKADOU_BI_FLG = New Global.System.Data.DataColumn("KADOU_BI_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKADOU_BI_FLG)
            Me.columnKADOU_SYUU_FLG = New Global.System.Data.DataColumn("KADOU_SYUU_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKADOU_SYUU_FLG)
            Me.columnTANTOU_NAME1 = New Global.System.Data.DataColumn("TANTOU_NAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTANTOU_NAME1)
            Me.columnTANTOU_NAME2 = New Global.System.Data.DataColumn("TANTOU_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTANTOU_NAME2)
            Me.columnTANTOU_NAME3 = New Global.System.Data.DataColumn("TANTOU_NAME3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTANTOU_NAME3)
            Me.columnG_TIME_START = New Global.System.Data.DataColumn("G_TIME_START", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_TIME_START)
            Me.columnG_TIME_END = New Global.System.Data.DataColumn("G_TIME_END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_TIME_END)
            Me.columnG_YOTEI_NINZU_Cnt = New Global.System.Data.DataColumn("G_YOTEI_NINZU_Cnt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_YOTEI_NINZU_Cnt)
            Me.columnG_YOTEI_CAR_Cnt = New Global.System.Data.DataColumn("G_YOTEI_CAR_Cnt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_YOTEI_CAR_Cnt)
            Me.columnGENBA_ZAHYOU = New Global.System.Data.DataColumn("GENBA_ZAHYOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENBA_ZAHYOU)
            Me.columnTORIHIKI_NAME = New Global.System.Data.DataColumn("TORIHIKI_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_NAME)
            Me.columnTYPE_S = New Global.System.Data.DataColumn("TYPE_S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_S)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnTORIHIKI_CODE.MaxLength = 50
            Me.columnGENBA_CODE.MaxLength = 20
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnGENBA_STATUS.MaxLength = 20
            Me.columnGENBA_NAME.MaxLength = 50
            Me.columnGENBA_JYUSYO.MaxLength = 250
            Me.columnGENBA_BIKOU.MaxLength = 536870910
            Me.columnSYUGOU_JYUSYO.MaxLength = 250
            Me.columnJIMUSYO_JYUSYO.MaxLength = 250
            Me.columnGENBA_KADO_KUBUN.MaxLength = 20
            Me.columnJIMUSYO_TEL.MaxLength = 30
            Me.columnJIMUSYO_FAX.MaxLength = 30
            Me.columnSHIME_Gyoumu_1.MaxLength = 10
            Me.columnSHIME_Seikyu_1.MaxLength = 10
            Me.columnSHIME_Nyukin_1.MaxLength = 10
            Me.columnSHIME_Gyoumu_2.MaxLength = 10
            Me.columnSHIME_Seikyu_2.MaxLength = 10
            Me.columnSHIME_Nyukin_2.MaxLength = 10
            Me.columnSHIME_Gyoumu_3.MaxLength = 10
            Me.columnSHIME_Seikyu_3.MaxLength = 10
            Me.columnSHIME_Nyukin_3.MaxLength = 10
            Me.columnGENBA_FURI.MaxLength = 50
            Me.columnKADOU_BI_SITEI1.MaxLength = 10
            Me.columnKADOU_BI_SITEI2.MaxLength = 10
            Me.columnKADOU_BI_SITEI3.MaxLength = 10
            Me.columnKADOU_BI_SITEI4.MaxLength = 10
            Me.columnKADOU_BI_SITEI5.MaxLength = 10
            Me.columnTANTOU_NAME1.MaxLength = 20
            Me.columnTANTOU_NAME2.MaxLength = 20
            Me.columnTANTOU_NAME3.MaxLength = 20
            Me.columnG_TIME_START.MaxLength = 10
            Me.columnG_TIME_END.MaxLength = 10
            Me.columnGENBA_ZAHYOU.MaxLength = 100
            Me.columnTORIHIKI_NAME.MaxLength = 250
            Me.columnTYPE_S.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewT_GENBARow() As T_GENBARow
            Return CType(Me.NewRow,T_GENBARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_GENBARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_GENBARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_GENBARowChanged(Me, New T_GENBARowChangeEvent(CType(e.Row,T_GENBARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_GENBARowChanging(Me, New T_GENBARowChangeEvent(CType(e.Row,T_GENBARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_GENBARowDeleted(Me, New T_GENBARowChangeEvent(CType(e.Row,T_GENBARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_GENBARowDeleting(Me, New T_GENBARowChangeEvent(CType(e.Row,T_GENBARow), e.Action))
        End Sub
        
    End Class
    
End Class
