Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_KAISYADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_KAISYADataTable = CType(MyBase.Clone,T_KAISYADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_KAISYADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJISYA_CODE = MyBase.Columns("JISYA_CODE")
            Me.columnTORIHIKI_CODE = MyBase.Columns("TORIHIKI_CODE")
            Me.columnTORIHIKI_NAME = MyBase.Columns("TORIHIKI_NAME")
            Me.columnTORIHIKI_NAME_S = MyBase.Columns("TORIHIKI_NAME_S")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRY_DAY = MyBase.Columns("ENTRY_DAY")
            Me.columnCHANGE_DAY = MyBase.Columns("CHANGE_DAY")
            Me.columnHONTEN_FLG = MyBase.Columns("HONTEN_FLG")
            Me.columnHONTEN_CODE = MyBase.Columns("HONTEN_CODE")
            Me.columnHONTEN_NAME = MyBase.Columns("HONTEN_NAME")
            Me.columnHONTEN_FURI = MyBase.Columns("HONTEN_FURI")
            Me.columnHONTEN_PFLG = MyBase.Columns("HONTEN_PFLG")
            Me.columnSHITEN_FLG = MyBase.Columns("SHITEN_FLG")
            Me.columnSHITEN_CODE = MyBase.Columns("SHITEN_CODE")
            Me.columnSHITEN_NAME = MyBase.Columns("SHITEN_NAME")
            Me.columnSHITEN_FURI = MyBase.Columns("SHITEN_FURI")
            Me.columnSHITEN_PFLG = MyBase.Columns("SHITEN_PFLG")
            Me.columnBUSYO1 = MyBase.Columns("BUSYO1")
            Me.columnBUSYO1_PFLG = MyBase.Columns("BUSYO1_PFLG")
            Me.columnBUSYO2 = MyBase.Columns("BUSYO2")
            Me.columnBUSYO2_PFLG = MyBase.Columns("BUSYO2_PFLG")
            Me.columnSEIKYU_DAY = MyBase.Columns("SEIKYU_DAY")
            Me.columnNYUKIN_DAY = MyBase.Columns("NYUKIN_DAY")
            Me.columnKAISYA_YUBIN = MyBase.Columns("KAISYA_YUBIN")
            Me.columnKAISYA_JYUSYO1 = MyBase.Columns("KAISYA_JYUSYO1")
            Me.columnKAISYA_JYUSYO2 = MyBase.Columns("KAISYA_JYUSYO2")
            Me.columnKAISYA_TEL1 = MyBase.Columns("KAISYA_TEL1")
            Me.columnKAISYA_TEL2 = MyBase.Columns("KAISYA_TEL2")
            Me.columnKAISYA_FAX = MyBase.Columns("KAISYA_FAX")
            Me.columnKAISYA_KEITAI = MyBase.Columns("KAISYA_KEITAI")
            Me.columnKAISYA_MAIL = MyBase.Columns("KAISYA_MAIL")
            Me.columnKAISYA_URL = MyBase.Columns("KAISYA_URL")
            Me.columnKAISYA_MEMO1 = MyBase.Columns("KAISYA_MEMO1")
            Me.columnKAISYA_MEMO2 = MyBase.Columns("KAISYA_MEMO2")
            Me.columnKAISYA_BIKOU = MyBase.Columns("KAISYA_BIKOU")
            Me.columnTK_TANTOU_YAKU = MyBase.Columns("TK_TANTOU_YAKU")
            Me.columnTK_TANTOU_NAME = MyBase.Columns("TK_TANTOU_NAME")
            Me.columnTK_TANTOU_FURI = MyBase.Columns("TK_TANTOU_FURI")
            Me.columnTK_TANTOU_TEL = MyBase.Columns("TK_TANTOU_TEL")
            Me.columnTK_TANTOU_KEITAI = MyBase.Columns("TK_TANTOU_KEITAI")
            Me.columnTK_TANTOU_MAIL = MyBase.Columns("TK_TANTOU_MAIL")
            Me.columnKEISYOU = MyBase.Columns("KEISYOU")
            Me.columnSHIME_Gyoumu_1 = MyBase.Columns("SHIME_Gyoumu_1")
            Me.columnSHIME_Seikyu_1 = MyBase.Columns("SHIME_Seikyu_1")
            Me.columnSHIME_Nyukin_1 = MyBase.Columns("SHIME_Nyukin_1")
            Me.columnSHIME_Gyoumu_2 = MyBase.Columns("SHIME_Gyoumu_2")
            Me.columnSHIME_Seikyu_2 = MyBase.Columns("SHIME_Seikyu_2")
            Me.columnSHIME_Nyukin_2 = MyBase.Columns("SHIME_Nyukin_2")
            Me.columnSHIME_Gyoumu_3 = MyBase.Columns("SHIME_Gyoumu_3")
            Me.columnSHIME_Seikyu_3 = MyBase.Columns("SHIME_Seikyu_3")
            Me.columnSHIME_Nyukin_3 = MyBase.Columns("SHIME_Nyukin_3")
            Me.columnKAISYA_JYUSYO_FURI = MyBase.Columns("KAISYA_JYUSYO_FURI")
            Me.columnTK_DAIHYO_NAME = MyBase.Columns("TK_DAIHYO_NAME")
            Me.columnTK_DAIHYO_FURI = MyBase.Columns("TK_DAIHYO_FURI")
            Me.columnTK_DAIHYO_PFLG = MyBase.Columns("TK_DAIHYO_PFLG")
            Me.columnTK_TANTOU_PFLG = MyBase.Columns("TK_TANTOU_PFLG")
            Me.columnKAISYA_ZAHYOU = MyBase.Columns("KAISYA_ZAHYOU")
            Me.columnMOTO_UKE_Flg = MyBase.Columns("MOTO_UKE_Flg")
            Me.columnSITA_UKE_Flg = MyBase.Columns("SITA_UKE_Flg")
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
            Me.columnTORIHIKI_NAME = New Global.System.Data.DataColumn("TORIHIKI_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_NAME)
            Me.columnTORIHIKI_NAME_S = New Global.System.Data.DataColumn("TORIHIKI_NAME_S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTORIHIKI_NAME_S)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRY_DAY = New Global.System.Data.DataColumn("ENTRY_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_DAY)
            Me.columnCHANGE_DAY = New Global.System.Data.DataColumn("CHANGE_DAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHANGE_DAY)
            Me.columnHONTEN_FLG = New Global.System.Data.DataColumn("HONTEN_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHONTEN_FLG)
            Me.columnHONTEN_CODE = New Global.System.Data.DataColumn("HONTEN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHONTEN_CODE)
            Me.columnHONTEN_NAME = New Global.System.Data.DataColumn("HONTEN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHONTEN_NAME)
            Me.columnHONTEN_FURI = New Global.System.Data.DataColumn("HONTEN_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHONTEN_FURI)
            Me.columnHONTEN_PFLG = New Global.System.Data.DataColumn("HONTEN_PFLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHONTEN_PFLG)
            Me.columnSHITEN_FLG = New Global.System.Data.DataColumn("SHITEN_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHITEN_FLG)
            Me.columnSHITEN_CODE = New Global.System.Data.DataColumn("SHITEN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHITEN_CODE)
            Me.columnSHITEN_NAME = New Global.System.Data.DataColumn("SHITEN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHITEN_NAME)
            Me.columnSHITEN_FURI = New Global.System.Data.DataColumn("SHITEN_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHITEN_FURI)
            Me.columnSHITEN_PFLG = New Global.System.Data.DataColumn("SHITEN_PFLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHITEN_PFLG)
            Me.columnBUSYO1 = New Global.System.Data.DataColumn("BUSYO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUSYO1)
            Me.columnBUSYO1_PFLG = New Global.System.Data.DataColumn("BUSYO1_PFLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUSYO1_PFLG)
            Me.columnBUSYO2 = New Global.System.Data.DataColumn("BUSYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUSYO2)
            Me.columnBUSYO2_PFLG = New Global.System.Data.DataColumn("BUSYO2_PFLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUSYO2_PFLG)
            Me.columnSEIKYU_DAY = New Global.System.Data.DataColumn("SEIKYU_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEIKYU_DAY)
            Me.columnNYUKIN_DAY = New Global.System.Data.DataColumn("NYUKIN_DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNYUKIN_DAY)
            Me.columnKAISYA_YUBIN = New Global.System.Data.DataColumn("KAISYA_YUBIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_YUBIN)
            Me.columnKAISYA_JYUSYO1 = New Global.System.Data.DataColumn("KAISYA_JYUSYO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_JYUSYO1)
            Me.columnKAISYA_JYUSYO2 = New Global.System.Data.DataColumn("KAISYA_JYUSYO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_JYUSYO2)
            Me.columnKAISYA_TEL1 = New Global.System.Data.DataColumn("KAISYA_TEL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_TEL1)
            Me.columnKAISYA_TEL2 = New Global.System.Data.DataColumn("KAISYA_TEL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_TEL2)
            Me.columnKAISYA_FAX = New Global.System.Data.DataColumn("KAISYA_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_FAX)
            Me.columnKAISYA_KEITAI = New Global.System.Data.DataColumn("KAISYA_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_KEITAI)
            Me.columnKAISYA_MAIL = New Global.System.Data.DataColumn("KAISYA_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_MAIL)
            Me.columnKAISYA_URL = New Global.System.Data.DataColumn("KAISYA_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_URL)
            Me.columnKAISYA_MEMO1 = New Global.System.Data.DataColumn("KAISYA_MEMO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_MEMO1)
            Me.columnKAISYA_MEMO2 = New Global.System.Data.DataColumn("KAISYA_MEMO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_MEMO2)
            Me.columnKAISYA_BIKOU = New Global.System.Data.DataColumn("KAISYA_BIKOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_BIKOU)
            Me.columnTK_TANTOU_YAKU = New Global.System.Data.DataColumn("TK_TANTOU_YAKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_TANTOU_YAKU)
            Me.columnTK_TANTOU_NAME = New Global.System.Data.DataColumn("TK_TANTOU_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_TANTOU_NAME)
            Me.columnTK_TANTOU_FURI = New Global.System.Data.DataColumn("TK_TANTOU_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_TANTOU_FURI)
            Me.columnTK_TANTOU_TEL = New Global.System.Data.DataColumn("TK_TANTOU_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_TANTOU_TEL)
            Me.columnTK_TANTOU_KEITAI = New Global.System.Data.DataColumn("TK_TANTOU_KEITAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_TANTOU_KEITAI)
            Me.columnTK_TANTOU_MAIL = New Global.System.Data.DataColumn("TK_TANTOU_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_TANTOU_MAIL)
            Me.columnKEISYOU = New Global.System.Data.DataColumn("KEISYOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEISYOU)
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
            Me.columnKAISYA_JYUSYO_FURI = New Global.System.Data.DataColumn("KAISYA_JYUSYO_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_JYUSYO_FURI)
            Me.columnTK_DAIHYO_NAME = New Global.System.Data.DataColumn("TK_DAIHYO_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_DAIHYO_NAME)
            Me.columnTK_DAIHYO_FURI = New Global.System.Data.DataColumn("TK_DAIHYO_FURI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_DAIHYO_FURI)
            Me.columnTK_DAIHYO_PFLG = New Global.System.Data.DataColumn("TK_DAIHYO_PFLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_DAIHYO_PFLG)
            Me.columnTK_TANTOU_PFLG = New Global.System.Data.DataColumn("TK_TANTOU_PFLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTK_TANTOU_PFLG)
            Me.columnKAISYA_ZAHYOU = New Global.System.Data.DataColumn("KAISYA_ZAHYOU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAISYA_ZAHYOU)
            Me.columnMOTO_UKE_Flg = New Global.System.Data.DataColumn("MOTO_UKE_Flg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOTO_UKE_Flg)
            Me.columnSITA_UKE_Flg = New Global.System.Data.DataColumn("SITA_UKE_Flg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITA_UKE_Flg)
            Me.columnTYPE_S = New Global.System.Data.DataColumn("TYPE_S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_S)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJISYA_CODE.MaxLength = 20
            Me.columnTORIHIKI_CODE.MaxLength = 20
            Me.columnTORIHIKI_NAME.MaxLength = 250
            Me.columnTORIHIKI_NAME_S.MaxLength = 50
            Me.columnHISTORY_FLG.MaxLength = 10
            Me.columnDIVISION_FLG.MaxLength = 10
            Me.columnHONTEN_CODE.MaxLength = 20
            Me.columnHONTEN_NAME.MaxLength = 50
            Me.columnHONTEN_FURI.MaxLength = 50
            Me.columnSHITEN_CODE.MaxLength = 20
            Me.columnSHITEN_NAME.MaxLength = 50
            Me.columnSHITEN_FURI.MaxLength = 50
            Me.columnBUSYO1.MaxLength = 50
            Me.columnBUSYO2.MaxLength = 50
            Me.columnSEIKYU_DAY.MaxLength = 2
            Me.columnNYUKIN_DAY.MaxLength = 2
            Me.columnKAISYA_YUBIN.MaxLength = 8
            Me.columnKAISYA_JYUSYO1.MaxLength = 50
            Me.columnKAISYA_JYUSYO2.MaxLength = 50
            Me.columnKAISYA_TEL1.MaxLength = 30
            Me.columnKAISYA_TEL2.MaxLength = 30
            Me.columnKAISYA_FAX.MaxLength = 30
            Me.columnKAISYA_KEITAI.MaxLength = 20
            Me.columnKAISYA_MAIL.MaxLength = 50
            Me.columnKAISYA_URL.MaxLength = 50
            Me.columnKAISYA_MEMO1.MaxLength = 100
            Me.columnKAISYA_MEMO2.MaxLength = 100
            Me.columnKAISYA_BIKOU.MaxLength = 536870910
            Me.columnTK_TANTOU_YAKU.MaxLength = 20
            Me.columnTK_TANTOU_NAME.MaxLength = 20
            Me.columnTK_TANTOU_FURI.MaxLength = 20
            Me.columnTK_TANTOU_TEL.MaxLength = 20
            Me.columnTK_TANTOU_KEITAI.MaxLength = 20
            Me.columnTK_TANTOU_MAIL.MaxLength = 50
            Me.columnKEISYOU.MaxLength = 20
            Me.columnSHIME_Gyoumu_1.MaxLength = 10
            Me.columnSHIME_Seikyu_1.MaxLength = 10
            Me.columnSHIME_Nyukin_1.MaxLength = 10
            Me.columnSHIME_Gyoumu_2.MaxLength = 10
            Me.columnSHIME_Seikyu_2.MaxLength = 10
            Me.columnSHIME_Nyukin_2.MaxLength = 10
            Me.columnSHIME_Gyoumu_3.MaxLength = 10
            Me.columnSHIME_Seikyu_3.MaxLength = 10
            Me.columnSHIME_Nyukin_3.MaxLength = 10
            Me.columnKAISYA_JYUSYO_FURI.MaxLength = 50
            Me.columnTK_DAIHYO_NAME.MaxLength = 20
            Me.columnTK_DAIHYO_FURI.MaxLength = 20
            Me.columnKAISYA_ZAHYOU.MaxLength = 100
            Me.columnTYPE_S.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewT_KAISYARow() As T_KAISYARow
            Return CType(Me.NewRow,T_KAISYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_KAISYARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_KAISYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_KAISYARowChangedEvent) Is Nothing) Then
                RaiseEvent T_KAISYARowChanged(Me, New T_KAISYARowChangeEvent(CType(e.Row,T_KAISYARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_KAISYARowChangingEvent) Is Nothing) Then
                RaiseEvent T_KAISYARowChanging(Me, New T_KAISYARowChangeEvent(CType(e.Row,T_KAISYARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_KAISYARowDeletedEvent) Is Nothing) Then
                RaiseEvent T_KAISYARowDeleted(Me, New T_KAISYARowChangeEvent(CType(e.Row,T_KAISYARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_KAISYARowDeletingEvent) Is Nothing) Then
                RaiseEvent T_KAISYARowDeleting(Me, New T_KAISYARowChangeEvent(CType(e.Row,T_KAISYARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveT_KAISYARow(ByVal row As T_KAISYARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "T_KAISYADataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_TANTOUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnTANTOU_CODE As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnTANTOU_NAME As Global.System.Data.DataColumn
        
        Private columnTANTOU_FURI As Global.System.Data.DataColumn
        
        Private columnKEISYOU As Global.System.Data.DataColumn
        
        Private columnTANTOU_YUBIN As Global.System.Data.DataColumn
        
        Private columnTANTOU_JYUSYO1 As Global.System.Data.DataColumn
        
        Private columnTANTOU_JYUSYO2 As Global.System.Data.DataColumn
        
        Private columnTANTOU_KEITAI As Global.System.Data.DataColumn
        
        Private columnTANTOU_TEL As Global.System.Data.DataColumn
        
        Private columnTANTOU_FAX As Global.System.Data.DataColumn
        
        Private columnTANTOU_BIRTH_DAY As Global.System.Data.DataColumn
        
        Private columnTANTOU_BIKOU As Global.System.Data.DataColumn
        
        Private columnTANTOU_KEITAI_MAIL As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event T_TANTOURowChanging As T_TANTOURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event T_TANTOURowChanged As T_TANTOURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event T_TANTOURowDeleting As T_TANTOURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event T_TANTOURowDeleted As T_TANTOURowChangeEventHandler
        
    End Class
    
End Class
