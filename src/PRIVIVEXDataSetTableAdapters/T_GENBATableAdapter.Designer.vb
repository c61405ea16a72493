Namespace PRIVIVEXDataSetTableAdapters
    
    Partial Public Class T_GENBATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal JISYA_CODE As String, ByVal TORIHIKI_CODE As String, ByVal GENBA_CODE As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRY_DAY As Global.System.Nullable(Of Date), ByVal CHANGE_DAY As Global.System.Nullable(Of Date), ByVal GENBA_STATUS As String, ByVal GENBA_NAME As String, ByVal GENBA_JYUSYO As String, ByVal GENBA_BIKOU As String, ByVal SYUGOU_JYUSYO As String, ByVal JIMUSYO_JYUSYO As String, ByVal GENBA_KADO_KUBUN As String, ByVal GENBA_SHIME_FLG As Boolean, ByVal GENBA_TANKA_FLG As Boolean, ByVal JIMUSYO_FAX As String, ByVal JIMUSYO_TEL As String, ByVal SHIME_Gyoumu_1 As String, ByVal SHIME_Gyoumu_2 As String, ByVal SHIME_Gyoumu_3 As String, ByVal SHIME_Nyukin_1 As String, ByVal SHIME_Nyukin_2 As String, ByVal SHIME_Nyukin_3 As String, ByVal SHIME_Seikyu_1 As String, ByVal SHIME_Seikyu_2 As String, ByVal SHIME_Seikyu_3 As String, ByVal GENBA_FURI As String, ByVal KADOU_BI_SITEI1 As String, ByVal KADOU_BI_SITEI2 As String, ByVal KADOU_BI_SITEI3 As String, ByVal KADOU_BI_SITEI4 As String, ByVal KADOU_BI_SITEI5 As String, ByVal KADOU_BI_FLG As Boolean, ByVal KADOU_SYUU_FLG As Boolean, ByVal TANTOU_NAME1 As String, ByVal TANTOU_NAME2 As String, ByVal TANTOU_NAME3 As String, ByVal G_TIME_END As String, ByVal G_TIME_START As String, ByVal G_YOTEI_CAR_Cnt As Global.System.Nullable(Of Short), ByVal G_YOTEI_NINZU_Cnt As Global.System.Nullable(Of Short), ByVal GENBA_ZAHYOU As String, ByVal TORIHIKI_NAME As String, ByVal TYPE_S As String) As Integer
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
            If (GENBA_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(GENBA_CODE,String)
            End If
            If (HISTORY_FLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(HISTORY_FLG,String)
            End If
            If (DIVISION_FLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DIVISION_FLG,String)
            End If
            If (ENTRY_DAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ENTRY_DAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CHANGE_DAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CHANGE_DAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (GENBA_STATUS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(GENBA_STATUS,String)
            End If
            If (GENBA_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(GENBA_NAME,String)
            End If
            If (GENBA_JYUSYO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(GENBA_JYUSYO,String)
            End If
            If (GENBA_BIKOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(GENBA_BIKOU,String)
            End If
            If (SYUGOU_JYUSYO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SYUGOU_JYUSYO,String)
            End If
            If (JIMUSYO_JYUSYO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(JIMUSYO_JYUSYO,String)
            End If
            If (GENBA_KADO_KUBUN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(GENBA_KADO_KUBUN,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(GENBA_SHIME_FLG,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(GENBA_TANKA_FLG,Boolean)
            If (JIMUSYO_FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(JIMUSYO_FAX,String)
            End If
            If (JIMUSYO_TEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(JIMUSYO_TEL,String)
            End If
            If (SHIME_Gyoumu_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(SHIME_Gyoumu_1,String)
            End If
            If (SHIME_Gyoumu_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SHIME_Gyoumu_2,String)
            End If
            If (SHIME_Gyoumu_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SHIME_Gyoumu_3,String)
            End If
            If (SHIME_Nyukin_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SHIME_Nyukin_1,String)
            End If
            If (SHIME_Nyukin_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SHIME_Nyukin_2,String)
            End If
            If (SHIME_Nyukin_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SHIME_Nyukin_3,String)
            End If
            If (SHIME_Seikyu_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SHIME_Seikyu_1,String)
            End If
            If (SHIME_Seikyu_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SHIME_Seikyu_2,String)
            End If
            If (SHIME_Seikyu_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SHIME_Seikyu_3,String)
            End If
            If (GENBA_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(GENBA_FURI,String)
            End If
            If (KADOU_BI_SITEI1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(KADOU_BI_SITEI1,String)
            End If
            If (KADOU_BI_SITEI2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(KADOU_BI_SITEI2,String)
            End If
            If (KADOU_BI_SITEI3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(KADOU_BI_SITEI3,String)
            End If
            If (KADOU_BI_SITEI4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(KADOU_BI_SITEI4,String)
            End If
            If (KADOU_BI_SITEI5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(KADOU_BI_SITEI5,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(KADOU_BI_FLG,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(KADOU_SYUU_FLG,Boolean)
            If (TANTOU_NAME1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TANTOU_NAME1,String)
            End If
            If (TANTOU_NAME2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(TANTOU_NAME2,String)
            End If
            If (TANTOU_NAME3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(TANTOU_NAME3,String)
            End If
            If (G_TIME_END Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(G_TIME_END,String)
            End If
            If (G_TIME_START Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(G_TIME_START,String)
            End If
            If (G_YOTEI_CAR_Cnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(G_YOTEI_CAR_Cnt.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (G_YOTEI_NINZU_Cnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(G_YOTEI_NINZU_Cnt.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (GENBA_ZAHYOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(GENBA_ZAHYOU,String)
            End If
            If (TORIHIKI_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(TORIHIKI_NAME,String)
            End If
            If (TYPE_S Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(TYPE_S,String)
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
