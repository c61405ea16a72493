Namespace PRIVIVEXDataSetTableAdapters
    
    Partial Public Class J_SYAINTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal JISYA_CODE As String,  _
                    ByVal SYAIN_CODE As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Global.System.Nullable(Of Date),  _
                    ByVal CHANGE_DAY As Global.System.Nullable(Of Date),  _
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
                    ByVal SYAIN_BIRTH_DAY As Global.System.Nullable(Of Date),  _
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
                    ByVal SYAIN_MOYORI_LINE As String,  _
                    ByVal SYAIN_MOYORI_TIME As String,  _
                    ByVal SYAIN_TUKIN_MIN As String,  _
                    ByVal SYAIN_TUKIN_TIME As String,  _
                    ByVal SYAIN_MOYORI_EKI As String,  _
                    ByVal SYAIN_ZAHYOU As String,  _
                    ByVal SYAIN_PHOTO As String) As Integer
            If (JISYA_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(JISYA_CODE,String)
            End If
            If (SYAIN_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SYAIN_CODE,String)
            End If
            If (HISTORY_FLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HISTORY_FLG,String)
            End If
            If (DIVISION_FLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DIVISION_FLG,String)
            End If
            If (ENTRY_DAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ENTRY_DAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CHANGE_DAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CHANGE_DAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SYAIN_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SYAIN_NAME,String)
            End If
            If (SYAIN_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SYAIN_FURI,String)
            End If
            If (KEISYOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(KEISYOU,String)
            End If
            If (SYAIN_YUBIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SYAIN_YUBIN,String)
            End If
            If (SYAIN_JYUSYO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SYAIN_JYUSYO1,String)
            End If
            If (SYAIN_JYUSYO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SYAIN_JYUSYO2,String)
            End If
            If (SYAIN_JYUSYO_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SYAIN_JYUSYO_FURI,String)
            End If
            If (SYAIN_KEITAI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SYAIN_KEITAI,String)
            End If
            If (SYAIN_TEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SYAIN_TEL,String)
            End If
            If (SYAIN_FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SYAIN_FAX,String)
            End If
            If (SYAIN_BIRTH_DAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SYAIN_BIRTH_DAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (SYAIN_NYUSYA_KUBUN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(SYAIN_NYUSYA_KUBUN,String)
            End If
            If (SYAIN_KIKAN_START Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(SYAIN_KIKAN_START,String)
            End If
            If (SYAIN_KIKAN_END Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SYAIN_KIKAN_END,String)
            End If
            If (SYU_KANOU_DAY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SYU_KANOU_DAY,String)
            End If
            If (SYAIN_STATUS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SYAIN_STATUS,String)
            End If
            If (SYAIN_HONSEKI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SYAIN_HONSEKI,String)
            End If
            If (SYAIN_GAKUREKI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SYAIN_GAKUREKI,String)
            End If
            If (SYAIN_SYOKUREKI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SYAIN_SYOKUREKI,String)
            End If
            If (SYAIN_BIKOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SYAIN_BIKOU,String)
            End If
            If (SINCYOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SINCYOU,String)
            End If
            If (TAIJYU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TAIJYU,String)
            End If
            If (ATU_LOW Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ATU_LOW,String)
            End If
            If (ATU_TOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ATU_TOP,String)
            End If
            If (PH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PH,String)
            End If
            If (AB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(AB,String)
            End If
            If (EYE_R Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(EYE_R,String)
            End If
            If (EYE_L Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(EYE_L,String)
            End If
            If (SYAIN_OYA_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SYAIN_OYA_NAME,String)
            End If
            If (SYAIN_OYA_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SYAIN_OYA_FURI,String)
            End If
            If (SYAIN_OYA_KEITAI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(SYAIN_OYA_KEITAI,String)
            End If
            If (SYAIN_OYA_TEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(SYAIN_OYA_TEL,String)
            End If
            If (SYAIN_OYA_YUBIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(SYAIN_OYA_YUBIN,String)
            End If
            If (SYAIN_OYA_JYUSYO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(SYAIN_OYA_JYUSYO1,String)
            End If
            If (SYAIN_OYA_JYUSYO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(SYAIN_OYA_JYUSYO2,String)
            End If
            If (SYAIN_OYA_JYUSYO_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SYAIN_OYA_JYUSYO_FURI,String)
            End If
            If (SYAIN_KINKYU_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SYAIN_KINKYU_NAME,String)
            End If
            If (SYAIN_KINKYU_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SYAIN_KINKYU_FURI,String)
            End If
            If (SYAIN_KINKYU_KEITAI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SYAIN_KINKYU_KEITAI,String)
            End If
            If (SYAIN_KINKYU_TEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SYAIN_KINKYU_TEL,String)
            End If
            If (SYAIN_KINKYU_KANKEI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SYAIN_KINKYU_KANKEI,String)
            End If
            If (SYAIN_KEITAI_MAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SYAIN_KEITAI_MAIL,String)
            End If
            If (SYAIN_MAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SYAIN_MAIL,String)
            End If
            If (SYAIN_GAKUREKI_KUBUN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SYAIN_GAKUREKI_KUBUN,String)
            End If
            If (SYAIN_MOYORI_LINE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(SYAIN_MOYORI_LINE,String)
            End If
            If (SYAIN_MOYORI_TIME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(SYAIN_MOYORI_TIME,String)
            End If
            If (SYAIN_TUKIN_MIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(SYAIN_TUKIN_MIN,String)
            End If
            If (SYAIN_TUKIN_TIME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(SYAIN_TUKIN_TIME,String)
            End If
            If (SYAIN_MOYORI_EKI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(SYAIN_MOYORI_EKI,String)
            End If
            If (SYAIN_ZAHYOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(SYAIN_ZAHYOU,String)
            End If
            If (SYAIN_PHOTO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SYAIN_PHOTO,String)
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
