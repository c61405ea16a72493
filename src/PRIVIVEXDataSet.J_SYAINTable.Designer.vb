Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAINDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SINCYOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSINCYOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAIJYUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAIJYU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATU_LOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATU_LOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATU_TOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATU_TOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EYE_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEYE_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EYE_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEYE_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_OYA_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_OYA_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_OYA_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_OYA_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_OYA_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_OYA_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_OYA_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_OYA_TEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_OYA_YUBINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_OYA_YUBIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_OYA_JYUSYO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_OYA_JYUSYO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_OYA_JYUSYO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_OYA_JYUSYO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_OYA_JYUSYO_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_OYA_JYUSYO_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KINKYU_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KINKYU_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KINKYU_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KINKYU_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KINKYU_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KINKYU_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KINKYU_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KINKYU_TEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KINKYU_KANKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KINKYU_KANKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_KEITAI_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_KEITAI_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_GAKUREKI_KUBUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_GAKUREKI_KUBUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_TUKIN_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_TUKIN_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_TUKIN_MINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_TUKIN_MIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_MOYORI_LINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_MOYORI_LINE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_MOYORI_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_MOYORI_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_MOYORI_EKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_MOYORI_EKI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_ZAHYOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_ZAHYOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYAIN_PHOTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYAIN_PHOTO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As J_SYAINRow
            Get
                Return CType(Me.Rows(index),J_SYAINRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJ_SYAINRow(ByVal row As J_SYAINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJ_SYAINRow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal SYAIN_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal SYAIN_NAME As String,  _
                    ByVal SYAIN_FURI As String,  _
                    ByVal KEISYOU As String,  _
                    ByVal SYAIN_YUBIN As String,  _
                    ByVal SYAIN_JYUSYO1 As String,  _
                    ByVal SYAIN_JYUSYO2 As String,  _
                    ByVal SYAIN_JYUSYO_FURI As String,  _
                    ByVal SYAIN_KEITAI As String,  _
                    ByVal SYAIN_TEL As String,  _
                    ByVal SYAIN_FAX As String,  _
                    ByVal SYAIN_BIRTH_DAY As Date,  _
                    ByVal SYAIN_NYUSYA_KUBUN As String,  _
                    ByVal SYAIN_KIKAN_START As String,  _
                    ByVal SYAIN_KIKAN_END As String,  _
                    ByVal SYU_KANOU_DAY As String,  _
                    ByVal SYAIN_STATUS As String,  _
                    ByVal SYAIN_HONSEKI As String,  _
                    ByVal SYAIN_GAKUREKI As String,  _
                    ByVal SYAIN_SYOKUREKI As String,  _
                    ByVal SYAIN_BIKOU As String,  _
                    ByVal SINCYOU As String,  _
                    ByVal TAIJYU As String,  _
                    ByVal ATU_LOW As String,  _
                    ByVal ATU_TOP As String,  _
                    ByVal PH As String,  _
                    ByVal AB As String,  _
                    ByVal EYE_R As String,  _
                    ByVal EYE_L As String,  _
                    ByVal SYAIN_OYA_NAME As String,  _
                    ByVal SYAIN_OYA_FURI As String,  _
                    ByVal SYAIN_OYA_KEITAI As String,  _
                    ByVal SYAIN_OYA_TEL As String,  _
                    ByVal SYAIN_OYA_YUBIN As String,  _
                    ByVal SYAIN_OYA_JYUSYO1 As String,  _
                    ByVal SYAIN_OYA_JYUSYO2 As String,  _
                    ByVal SYAIN_OYA_JYUSYO_FURI As String,  _
                    ByVal SYAIN_KINKYU_NAME As String,  _
                    ByVal SYAIN_KINKYU_FURI As String,  _
                    ByVal SYAIN_KINKYU_KEITAI As String,  _
                    ByVal SYAIN_KINKYU_TEL As String,  _
                    ByVal SYAIN_KINKYU_KANKEI As String,  _
                    ByVal SYAIN_KEITAI_MAIL As String,  _
                    ByVal SYAIN_MAIL As String,  _
                    ByVal SYAIN_GAKUREKI_KUBUN As String,  _
                    ByVal SYAIN_TUKIN_TIME As String,  _
                    ByVal SYAIN_TUKIN_MIN As String,  _
                    ByVal SYAIN_MOYORI_LINE As String,  _
                    ByVal SYAIN_MOYORI_TIME As String,  _
                    ByVal SYAIN_MOYORI_EKI As String,  _
                    ByVal SYAIN_ZAHYOU As String,  _
                    ByVal SYAIN_PHOTO As String) As J_SYAINRow
            Dim rowJ_SYAINRow As J_SYAINRow = CType(Me.NewRow,J_SYAINRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, SYAIN_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, SYAIN_NAME, SYAIN_FURI, KEISYOU, SYAIN_YUBIN, SYAIN_JYUSYO1, SYAIN_JYUSYO2, SYAIN_JYUSYO_FURI, SYAIN_KEITAI, SYAIN_TEL, SYAIN_FAX, SYAIN_BIRTH_DAY, SYAIN_NYUSYA_KUBUN, SYAIN_KIKAN_START, SYAIN_KIKAN_END, SYU_KANOU_DAY, SYAIN_STATUS, SYAIN_HONSEKI, SYAIN_GAKUREKI, SYAIN_SYOKUREKI, SYAIN_BIKOU, SINCYOU, TAIJYU, ATU_LOW, ATU_TOP, PH, AB, EYE_R, EYE_L, SYAIN_OYA_NAME, SYAIN_OYA_FURI, SYAIN_OYA_KEITAI, SYAIN_OYA_TEL, SYAIN_OYA_YUBIN, SYAIN_OYA_JYUSYO1, SYAIN_OYA_JYUSYO2, SYAIN_OYA_JYUSYO_FURI, SYAIN_KINKYU_NAME, SYAIN_KINKYU_FURI, SYAIN_KINKYU_KEITAI, SYAIN_KINKYU_TEL, SYAIN_KINKYU_KANKEI, SYAIN_KEITAI_MAIL, SYAIN_MAIL, SYAIN_GAKUREKI_KUBUN, SYAIN_TUKIN_TIME, SYAIN_TUKIN_MIN, SYAIN_MOYORI_LINE, SYAIN_MOYORI_TIME, SYAIN_MOYORI_EKI, SYAIN_ZAHYOU, SYAIN_PHOTO}
            rowJ_SYAINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJ_SYAINRow)
            Return rowJ_SYAINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As J_SYAINRow
            Return CType(Me.Rows.Find(New Object() {ID}),J_SYAINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As J_SYAINDataTable = CType(MyBase.Clone,J_SYAINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New J_SYAINDataTable()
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
            Me.columnSYAIN_NAME = MyBase.Columns("SYAIN_NAME")
            Me.columnSYAIN_FURI = MyBase.Columns("SYAIN_FURI")
            Me.columnKEISYOU = MyBase.Columns("KEISYOU")
            Me.columnSYAIN_YUBIN = MyBase.Columns("SYAIN_YUBIN")
            Me.columnSYAIN_JYUSYO1 = MyBase.Columns("SYAIN_JYUSYO1")
            Me.columnSYAIN_JYUSYO2 = MyBase.Columns("SYAIN_JYUSYO2")
            Me.columnSYAIN_JYUSYO_FURI = MyBase.Columns("SYAIN_JYUSYO_FURI")
            Me.columnSYAIN_KEITAI = MyBase.Columns("SYAIN_KEITAI")
            Me.columnSYAIN_TEL = MyBase.Columns("SYAIN_TEL")
            Me.columnSYAIN_FAX = MyBase.Columns("SYAIN_FAX")
            Me.columnSYAIN_BIRTH_DAY = MyBase.Columns("SYAIN_BIRTH_DAY")
            Me.columnSYAIN_NYUSYA_KUBUN = MyBase.Columns("SYAIN_NYUSYA_KUBUN")
            Me.columnSYAIN_KIKAN_START = MyBase.Columns("SYAIN_KIKAN_START")
            Me.columnSYAIN_KIKAN_END = MyBase.Columns("SYAIN_KIKAN_END")
            Me.columnSYU_KANOU_DAY = MyBase.Columns("SYU_KANOU_DAY")
            Me.columnSYAIN_STATUS = MyBase.Columns("SYAIN_STATUS")
            Me.columnSYAIN_HONSEKI = MyBase.Columns("SYAIN_HONSEKI")
            Me.columnSYAIN_GAKUREKI = MyBase.Columns("SYAIN_GAKUREKI")
            Me.columnSYAIN_SYOKUREKI = MyBase.Columns("SYAIN_SYOKUREKI")
            Me.columnSYAIN_BIKOU = MyBase.Columns("SYAIN_BIKOU")
            Me.columnSINCYOU = MyBase.Columns("SINCYOU")
            Me.columnTAIJYU = MyBase.Columns("TAIJYU")
            Me.columnATU_LOW = MyBase.Columns("ATU_LOW")
            Me.columnATU_TOP = MyBase.Columns("ATU_TOP")
            Me.columnPH = MyBase.Columns("PH")
            Me.columnAB = MyBase.Columns("AB")
            Me.columnEYE_R = MyBase.Columns("EYE_R")
            Me.columnEYE_L = MyBase.Columns("EYE_L")
            Me.columnSYAIN_OYA_NAME = MyBase.Columns("SYAIN_OYA_NAME")
            Me.columnSYAIN_OYA_FURI = MyBase.Columns("SYAIN_OYA_FURI")
            Me.columnSYAIN_OYA_KEITAI = MyBase.Columns("SYAIN_OYA_KEITAI")
            Me.columnSYAIN_OYA_TEL = MyBase.Columns("SYAIN_OYA_TEL")
            Me.columnSYAIN_OYA_YUBIN = MyBase.Columns("SYAIN_OYA_YUBIN")
            Me.columnSYAIN_OYA_JYUSYO1 = MyBase.Columns("SYAIN_OYA_JYUSYO1")
            Me.columnSYAIN_OYA_JYUSYO2 = MyBase.Columns("SYAIN_OYA_JYUSYO2")
            Me.columnSYAIN_OYA_JYUSYO_FURI = MyBase.Columns("SYAIN_OYA_JYUSYO_FURI")
            Me.columnSYAIN_KINKYU_NAME = MyBase.Columns("SYAIN_KINKYU_NAME")
            Me.columnSYAIN_KINKYU_FURI = MyBase.Columns("SYAIN_KINKYU_FURI")
            Me.columnSYAIN_KINKYU_KEITAI = MyBase.Columns("SYAIN_KINKYU_KEITAI")
            Me.columnSYAIN_KINKYU_TEL = MyBase.Columns("SYAIN_KINKYU_TEL")
            Me.columnSYAIN_KINKYU_KANKEI = MyBase.Columns("SYAIN_KINKYU_KANKEI")
            Me.columnSYAIN_KEITAI_MAIL = MyBase.Columns("SYAIN_KEITAI_MAIL")
            Me.columnSYAIN_MAIL = MyBase.Columns("SYAIN_MAIL")
            Me.columnSYAIN_GAKUREKI_KUBUN = MyBase.Columns("SYAIN_GAKUREKI_KUBUN")
            Me.columnSYAIN_TUKIN_TIME = MyBase.Columns("SYAIN_TUKIN_TIME")
            Me.columnSYAIN_TUKIN_MIN = MyBase.Columns("SYAIN_TUKIN_MIN")
            Me.columnSYAIN_MOYORI_LINE = MyBase.Columns("SYAIN_MOYORI_LINE")
            Me.columnSYAIN_MOYORI_TIME = MyBase.Columns("SYAIN_MOYORI_TIME")
            Me.columnSYAIN_MOYORI_EKI = MyBase.Columns("SYAIN_MOYORI_EKI")
            Me.columnSYAIN_ZAHYOU = MyBase.Columns("SYAIN_ZAHYOU")
            Me.columnSYAIN_PHOTO = MyBase.Columns("SYAIN_PHOTO")
        End Sub
        
    End Class
    
End Class
