Option Strict Off
Option Explicit On

Namespace PRIVIVEXDataSetTableAdapters
    
    Partial Public Class T_KAISYATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal JISYA_CODE As String, ByVal TORIHIKI_CODE As String, ByVal TORIHIKI_NAME As String, ByVal TORIHIKI_NAME_S As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRY_DAY As Global.System.Nullable(Of Date), ByVal CHANGE_DAY As Global.System.Nullable(Of Date), ByVal HONTEN_FLG As Boolean, ByVal HONTEN_CODE As String, ByVal HONTEN_NAME As String, ByVal HONTEN_FURI As String, ByVal HONTEN_PFLG As Boolean, ByVal SHITEN_FLG As Boolean, ByVal SHITEN_CODE As String, ByVal SHITEN_NAME As String, ByVal SHITEN_FURI As String, ByVal SHITEN_PFLG As Boolean, ByVal BUSYO1 As String, ByVal BUSYO1_PFLG As Boolean, ByVal BUSYO2 As String, ByVal BUSYO2_PFLG As Boolean, ByVal SEIKYU_DAY As String, ByVal NYUKIN_DAY As String, ByVal KAISYA_YUBIN As String, ByVal KAISYA_JYUSYO1 As String, ByVal KAISYA_JYUSYO2 As String, ByVal KAISYA_TEL1 As String, ByVal KAISYA_TEL2 As String, ByVal KAISYA_FAX As String, ByVal KAISYA_KEITAI As String, ByVal KAISYA_MAIL As String, ByVal KAISYA_URL As String, ByVal KAISYA_MEMO1 As String, ByVal KAISYA_MEMO2 As String, ByVal KAISYA_BIKOU As String, ByVal TK_TANTOU_YAKU As String, ByVal TK_TANTOU_NAME As String, ByVal TK_TANTOU_FURI As String, ByVal TK_TANTOU_TEL As String, ByVal TK_TANTOU_KEITAI As String, ByVal TK_TANTOU_MAIL As String, ByVal KEISYOU As String, ByVal KAISYA_JYUSYO_FURI As String, ByVal SHIME_Gyoumu_1 As String, ByVal SHIME_Gyoumu_2 As String, ByVal SHIME_Gyoumu_3 As String, ByVal SHIME_Nyukin_1 As String, ByVal SHIME_Nyukin_2 As String, ByVal SHIME_Nyukin_3 As String, ByVal SHIME_Seikyu_1 As String, ByVal SHIME_Seikyu_2 As String, ByVal SHIME_Seikyu_3 As String, ByVal TK_DAIHYO_FURI As String, ByVal TK_DAIHYO_NAME As String, ByVal TK_DAIHYO_PFLG As Boolean, ByVal TK_TANTOU_PFLG As Boolean, ByVal KAISYA_ZAHYOU As String, ByVal MOTO_UKE_Flg As Boolean, ByVal SITA_UKE_Flg As Boolean, ByVal TYPE_S As String) As Integer
            If (JISYA_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(JISYA_CODE,String)
            End If
            If (TORIHIKI_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TORIHIKI_CODE,String)
            End If
            If (TORIHIKI_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TORIHIKI_NAME,String)
            End If
            If (TORIHIKI_NAME_S Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TORIHIKI_NAME_S,String)
            End If
            If (HISTORY_FLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(HISTORY_FLG,String)
            End If
            If (DIVISION_FLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DIVISION_FLG,String)
            End If
            If (ENTRY_DAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ENTRY_DAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CHANGE_DAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CHANGE_DAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(HONTEN_FLG,Boolean)
            If (HONTEN_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(HONTEN_CODE,String)
            End If
            If (HONTEN_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(HONTEN_NAME,String)
            End If
            If (HONTEN_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(HONTEN_FURI,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(HONTEN_PFLG,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(SHITEN_FLG,Boolean)
            If (SHITEN_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SHITEN_CODE,String)
            End If
            If (SHITEN_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SHITEN_NAME,String)
            End If
            If (SHITEN_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SHITEN_FURI,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(SHITEN_PFLG,Boolean)
            If (BUSYO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(BUSYO1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(BUSYO1_PFLG,Boolean)
            If (BUSYO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(BUSYO2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(BUSYO2_PFLG,Boolean)
            If (SEIKYU_DAY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SEIKYU_DAY,String)
            End If
            If (NYUKIN_DAY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(NYUKIN_DAY,String)
            End If
            If (KAISYA_YUBIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(KAISYA_YUBIN,String)
            End If
            If (KAISYA_JYUSYO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(KAISYA_JYUSYO1,String)
            End If
            If (KAISYA_JYUSYO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(KAISYA_JYUSYO2,String)
            End If
            If (KAISYA_TEL1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(KAISYA_TEL1,String)
            End If
            If (KAISYA_TEL2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(KAISYA_TEL2,String)
            End If
            If (KAISYA_FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(KAISYA_FAX,String)
            End If
            If (KAISYA_KEITAI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(KAISYA_KEITAI,String)
            End If
            If (KAISYA_MAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(KAISYA_MAIL,String)
            End If
            If (KAISYA_URL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(KAISYA_URL,String)
            End If
            If (KAISYA_MEMO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(KAISYA_MEMO1,String)
            End If
            If (KAISYA_MEMO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(KAISYA_MEMO2,String)
            End If
            If (KAISYA_BIKOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(KAISYA_BIKOU,String)
            End If
            If (TK_TANTOU_YAKU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(TK_TANTOU_YAKU,String)
            End If
            If (TK_TANTOU_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(TK_TANTOU_NAME,String)
            End If
            If (TK_TANTOU_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(TK_TANTOU_FURI,String)
            End If
            If (TK_TANTOU_TEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(TK_TANTOU_TEL,String)
            End If
            If (TK_TANTOU_KEITAI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(TK_TANTOU_KEITAI,String)
            End If
            If (TK_TANTOU_MAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(TK_TANTOU_MAIL,String)
            End If
            If (KEISYOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(KEISYOU,String)
            End If
            If (KAISYA_JYUSYO_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(KAISYA_JYUSYO_FURI,String)
            End If
            If (SHIME_Gyoumu_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SHIME_Gyoumu_1,String)
            End If
            If (SHIME_Gyoumu_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SHIME_Gyoumu_2,String)
            End If
            If (SHIME_Gyoumu_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SHIME_Gyoumu_3,String)
            End If
            If (SHIME_Nyukin_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SHIME_Nyukin_1,String)
            End If
            If (SHIME_Nyukin_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SHIME_Nyukin_2,String)
            End If
            If (SHIME_Nyukin_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SHIME_Nyukin_3,String)
            End If
            If (SHIME_Seikyu_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(SHIME_Seikyu_1,String)
            End If
            If (SHIME_Seikyu_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(SHIME_Seikyu_2,String)
            End If
            If (SHIME_Seikyu_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(SHIME_Seikyu_3,String)
            End If
            If (TK_DAIHYO_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(TK_DAIHYO_FURI,String)
            End If
            If (TK_DAIHYO_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TK_DAIHYO_NAME,String)
            End If
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(TK_DAIHYO_PFLG,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(TK_TANTOU_PFLG,Boolean)
            If (KAISYA_ZAHYOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(KAISYA_ZAHYOU,String)
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(MOTO_UKE_Flg,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(SITA_UKE_Flg,Boolean)
            If (TYPE_S Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(TYPE_S,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
