Option Strict Off
Option Explicit On

Namespace PRIVIVEXDataSetTableAdapters
    
    Partial Public Class J_CAR_YOTEITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update( _
                    ByVal JISYA_CODE As String,  _
                    ByVal CAR_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Global.System.Nullable(Of Date),  _
                    ByVal CHANGE_DAY As Global.System.Nullable(Of Date),  _
                    ByVal CAR_TYPE As String,  _
                    ByVal CAR_NAME As String,  _
                    ByVal CAR_NO As String,  _
                    ByVal SET_DAY As String,  _
                    ByVal SY_YOUBI As String,  _
                    ByVal SY_DAY_CLASS As String,  _
                    ByVal SY_YOTEI_FLG1 As Boolean,  _
                    ByVal SY_DAY_BIKOU As String,  _
                    ByVal NITEI_CODE As String,  _
                    ByVal N_TORIHIKI_CODE As String,  _
                    ByVal N_GENBA_CODE As String,  _
                    ByVal C_MONEY_KAI As Global.System.Nullable(Of Integer),  _
                    ByVal C_MONEY_URI As Global.System.Nullable(Of Integer),  _
                    ByVal C_MONEY_KAI_Cikoku As Global.System.Nullable(Of Integer),  _
                    ByVal C_MONEY_KAI_Zan As Global.System.Nullable(Of Integer),  _
                    ByVal C_MONEY_URI_Cikoku As Global.System.Nullable(Of Integer),  _
                    ByVal C_MONEY_URI_Zan As Global.System.Nullable(Of Integer),  _
                    ByVal CAR_END_FLG As Boolean,  _
                    ByVal CAR_SHIME_FLG As Boolean,  _
                    ByVal C_JITU_KAI As Global.System.Nullable(Of Integer),  _
                    ByVal C_JITU_KAI_Add As Global.System.Nullable(Of Integer),  _
                    ByVal C_JITU_KAI_Cikoku As Global.System.Nullable(Of Integer),  _
                    ByVal C_JITU_KAI_Zan As Global.System.Nullable(Of Integer),  _
                    ByVal C_JITU_URI As Global.System.Nullable(Of Integer),  _
                    ByVal C_JITU_URI_Add As Global.System.Nullable(Of Integer),  _
                    ByVal C_JITU_URI_Cikoku As Global.System.Nullable(Of Integer),  _
                    ByVal C_JITU_URI_Zan As Global.System.Nullable(Of Integer),  _
                    ByVal C_JITU__Add_NAME As String,  _
                    ByVal CHIKOKU_TIME As String,  _
                    ByVal JITU_TIME_END As String,  _
                    ByVal JITU_TIME_KYUKEI As String,  _
                    ByVal JITU_TIME_START As String,  _
                    ByVal ZANGYO_TIME As String,  _
                    ByVal N_TIME_END As String,  _
                    ByVal N_TIME_START As String,  _
                    ByVal END_STATE As String,  _
                    ByVal SAGYO_NAME2 As String,  _
                    ByVal C_SeikyuV_FLG As Boolean,  _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_JISYA_CODE As String,  _
                    ByVal Original_CAR_CODE As String,  _
                    ByVal Original_HISTORY_FLG As String,  _
                    ByVal Original_DIVISION_FLG As String,  _
                    ByVal Original_ENTRY_DAY As Global.System.Nullable(Of Date),  _
                    ByVal Original_CHANGE_DAY As Global.System.Nullable(Of Date),  _
                    ByVal Original_CAR_TYPE As String,  _
                    ByVal Original_CAR_NAME As String,  _
                    ByVal Original_CAR_NO As String,  _
                    ByVal Original_SET_DAY As String,  _
                    ByVal Original_SY_YOUBI As String,  _
                    ByVal Original_SY_DAY_CLASS As String,  _
                    ByVal Original_SY_YOTEI_FLG1 As Boolean,  _
                    ByVal Original_SY_DAY_BIKOU As String,  _
                    ByVal Original_NITEI_CODE As String,  _
                    ByVal Original_N_TORIHIKI_CODE As String,  _
                    ByVal Original_N_GENBA_CODE As String,  _
                    ByVal Original_C_MONEY_KAI As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_MONEY_URI As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_MONEY_KAI_Cikoku As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_MONEY_KAI_Zan As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_MONEY_URI_Cikoku As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_MONEY_URI_Zan As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CAR_END_FLG As Boolean,  _
                    ByVal Original_CAR_SHIME_FLG As Boolean,  _
                    ByVal Original_C_JITU_KAI As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_JITU_KAI_Add As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_JITU_KAI_Cikoku As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_JITU_KAI_Zan As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_JITU_URI As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_JITU_URI_Add As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_JITU_URI_Cikoku As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_JITU_URI_Zan As Global.System.Nullable(Of Integer),  _
                    ByVal Original_C_JITU__Add_NAME As String,  _
                    ByVal Original_CHIKOKU_TIME As String,  _
                    ByVal Original_JITU_TIME_END As String,  _
                    ByVal Original_JITU_TIME_KYUKEI As String,  _
                    ByVal Original_JITU_TIME_START As String,  _
                    ByVal Original_ZANGYO_TIME As String,  _
                    ByVal Original_N_TIME_END As String,  _
                    ByVal Original_N_TIME_START As String,  _
                    ByVal Original_END_STATE As String,  _
                    ByVal Original_SAGYO_NAME2 As String,  _
                    ByVal Original_C_SeikyuV_FLG As Boolean) As Integer
            If (JISYA_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(JISYA_CODE,String)
            End If
            If (CAR_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CAR_CODE,String)
            End If
            If (HISTORY_FLG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(HISTORY_FLG,String)
            End If
            If (DIVISION_FLG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DIVISION_FLG,String)
            End If
            If (ENTRY_DAY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ENTRY_DAY.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CHANGE_DAY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CHANGE_DAY.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CAR_TYPE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CAR_TYPE,String)
            End If
            If (CAR_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CAR_NAME,String)
            End If
            If (CAR_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CAR_NO,String)
            End If
            If (SET_DAY Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SET_DAY,String)
            End If
            If (SY_YOUBI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SY_YOUBI,String)
            End If
            If (SY_DAY_CLASS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SY_DAY_CLASS,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SY_YOTEI_FLG1,Boolean)
            If (SY_DAY_BIKOU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SY_DAY_BIKOU,String)
            End If
            If (NITEI_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(NITEI_CODE,String)
            End If
            If (N_TORIHIKI_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(N_TORIHIKI_CODE,String)
            End If
            If (N_GENBA_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(N_GENBA_CODE,String)
            End If
            If (C_MONEY_KAI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(C_MONEY_KAI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_URI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(C_MONEY_URI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_KAI_Cikoku.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(C_MONEY_KAI_Cikoku.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_KAI_Zan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(C_MONEY_KAI_Zan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_URI_Cikoku.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(C_MONEY_URI_Cikoku.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_URI_Zan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(C_MONEY_URI_Zan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CAR_END_FLG,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CAR_SHIME_FLG,Boolean)
            If (C_JITU_KAI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(C_JITU_KAI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_KAI_Add.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(C_JITU_KAI_Add.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_KAI_Cikoku.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(C_JITU_KAI_Cikoku.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_KAI_Zan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(C_JITU_KAI_Zan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_URI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(C_JITU_URI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_URI_Add.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(C_JITU_URI_Add.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_URI_Cikoku.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(C_JITU_URI_Cikoku.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_URI_Zan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(C_JITU_URI_Zan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (C_JITU__Add_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(C_JITU__Add_NAME,String)
            End If
            If (CHIKOKU_TIME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CHIKOKU_TIME,String)
            End If
            If (JITU_TIME_END Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(JITU_TIME_END,String)
            End If
            If (JITU_TIME_KYUKEI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(JITU_TIME_KYUKEI,String)
            End If
            If (JITU_TIME_START Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(JITU_TIME_START,String)
            End If
            If (ZANGYO_TIME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ZANGYO_TIME,String)
            End If
            If (N_TIME_END Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(N_TIME_END,String)
            End If
            If (N_TIME_START Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(N_TIME_START,String)
            End If
            If (END_STATE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(END_STATE,String)
            End If
            If (SAGYO_NAME2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SAGYO_NAME2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(C_SeikyuV_FLG,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_ID,Integer)
            If (Original_JISYA_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_JISYA_CODE,String)
            End If
            If (Original_CAR_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_CAR_CODE,String)
            End If
            If (Original_HISTORY_FLG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_HISTORY_FLG,String)
            End If
            If (Original_DIVISION_FLG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_DIVISION_FLG,String)
            End If
            If (Original_ENTRY_DAY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_ENTRY_DAY.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_CHANGE_DAY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_CHANGE_DAY.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_CAR_TYPE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CAR_TYPE,String)
            End If
            If (Original_CAR_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_CAR_NAME,String)
            End If
            If (Original_CAR_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_CAR_NO,String)
            End If
            If (Original_SET_DAY Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_SET_DAY,String)
            End If
            If (Original_SY_YOUBI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_SY_YOUBI,String)
            End If
            If (Original_SY_DAY_CLASS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_SY_DAY_CLASS,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_SY_YOTEI_FLG1,Boolean)
            If (Original_SY_DAY_BIKOU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_SY_DAY_BIKOU,String)
            End If
            If (Original_NITEI_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_NITEI_CODE,String)
            End If
            If (Original_N_TORIHIKI_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_N_TORIHIKI_CODE,String)
            End If
            If (Original_N_GENBA_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_N_GENBA_CODE,String)
            End If
            If (Original_C_MONEY_KAI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_C_MONEY_KAI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_C_MONEY_URI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_C_MONEY_URI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_C_MONEY_KAI_Cikoku.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_C_MONEY_KAI_Cikoku.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_C_MONEY_KAI_Zan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_C_MONEY_KAI_Zan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_C_MONEY_URI_Cikoku.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_C_MONEY_URI_Cikoku.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_C_MONEY_URI_Zan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_C_MONEY_URI_Zan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_CAR_END_FLG,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_CAR_SHIME_FLG,Boolean)
            If (Original_C_JITU_KAI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_C_JITU_KAI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_C_JITU_KAI_Add.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_C_JITU_KAI_Add.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_C_JITU_KAI_Cikoku.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_C_JITU_KAI_Cikoku.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_C_JITU_KAI_Zan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_C_JITU_KAI_Zan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_C_JITU_URI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_C_JITU_URI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_C_JITU_URI_Add.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_C_JITU_URI_Add.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_C_JITU_URI_Cikoku.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_C_JITU_URI_Cikoku.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_C_JITU_URI_Zan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_C_JITU_URI_Zan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_C_JITU__Add_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_C_JITU__Add_NAME,String)
            End If
            If (Original_CHIKOKU_TIME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_CHIKOKU_TIME,String)
            End If
            If (Original_JITU_TIME_END Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_JITU_TIME_END,String)
            End If
            If (Original_JITU_TIME_KYUKEI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_JITU_TIME_KYUKEI,String)
            End If
            If (Original_JITU_TIME_START Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_JITU_TIME_START,String)
            End If
            If (Original_ZANGYO_TIME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_ZANGYO_TIME,String)
            End If
            If (Original_N_TIME_END Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_N_TIME_END,String)
            End If
            If (Original_N_TIME_START Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_N_TIME_START,String)
            End If
            If (Original_END_STATE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_END_STATE,String)
            End If
            If (Original_SAGYO_NAME2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_SAGYO_NAME2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_C_SeikyuV_FLG,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
