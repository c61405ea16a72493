Namespace PRIVIVEXDataSetTableAdapters
    
    Partial Public Class J_CAR_YOTEITableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal JISYA_CODE As String, ByVal CAR_CODE As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRY_DAY As Global.System.Nullable(Of Date), ByVal CHANGE_DAY As Global.System.Nullable(Of Date), ByVal CAR_TYPE As String, ByVal CAR_NAME As String, ByVal CAR_NO As String, ByVal SET_DAY As String, ByVal SY_YOUBI As String, ByVal SY_DAY_CLASS As String, ByVal SY_YOTEI_FLG1 As Boolean, ByVal SY_DAY_BIKOU As String, ByVal NITEI_CODE As String, ByVal N_TORIHIKI_CODE As String, ByVal N_GENBA_CODE As String, ByVal C_MONEY_KAI As Global.System.Nullable(Of Integer), ByVal C_MONEY_URI As Global.System.Nullable(Of Integer), ByVal C_MONEY_KAI_Cikoku As Global.System.Nullable(Of Integer), ByVal C_MONEY_KAI_Zan As Global.System.Nullable(Of Integer), ByVal C_MONEY_URI_Cikoku As Global.System.Nullable(Of Integer), ByVal C_MONEY_URI_Zan As Global.System.Nullable(Of Integer), ByVal CAR_END_FLG As Boolean, ByVal CAR_SHIME_FLG As Boolean, ByVal C_JITU_KAI As Global.System.Nullable(Of Integer), ByVal C_JITU_KAI_Add As Global.System.Nullable(Of Integer), ByVal C_JITU_KAI_Cikoku As Global.System.Nullable(Of Integer), ByVal C_JITU_KAI_Zan As Global.System.Nullable(Of Integer), ByVal C_JITU_URI As Global.System.Nullable(Of Integer), ByVal C_JITU_URI_Add As Global.System.Nullable(Of Integer), ByVal C_JITU_URI_Cikoku As Global.System.Nullable(Of Integer), ByVal C_JITU_URI_Zan As Global.System.Nullable(Of Integer), ByVal C_JITU__Add_NAME As String, ByVal CHIKOKU_TIME As String, ByVal JITU_TIME_END As String, ByVal JITU_TIME_KYUKEI As String, ByVal JITU_TIME_START As String, ByVal ZANGYO_TIME As String, ByVal N_TIME_END As String, ByVal N_TIME_START As String, ByVal END_STATE As String, ByVal SAGYO_NAME2 As String, ByVal C_SeikyuV_FLG As Boolean) As Integer
            If (JISYA_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(JISYA_CODE, String)
            End If
            If (CAR_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CAR_CODE, String)
            End If
            If (HISTORY_FLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HISTORY_FLG, String)
            End If
            If (DIVISION_FLG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DIVISION_FLG, String)
            End If
            If (ENTRY_DAY.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ENTRY_DAY.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CHANGE_DAY.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CHANGE_DAY.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CAR_TYPE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CAR_TYPE, String)
            End If
            If (CAR_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CAR_NAME, String)
            End If
            If (CAR_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CAR_NO, String)
            End If
            If (SET_DAY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SET_DAY, String)
            End If
            If (SY_YOUBI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SY_YOUBI, String)
            End If
            If (SY_DAY_CLASS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SY_DAY_CLASS, String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(SY_YOTEI_FLG1, Boolean)
            If (SY_DAY_BIKOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SY_DAY_BIKOU, String)
            End If
            If (NITEI_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(NITEI_CODE, String)
            End If
            If (N_TORIHIKI_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(N_TORIHIKI_CODE, String)
            End If
            If (N_GENBA_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(N_GENBA_CODE, String)
            End If
            If (C_MONEY_KAI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(C_MONEY_KAI.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_URI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(C_MONEY_URI.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_KAI_Cikoku.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(C_MONEY_KAI_Cikoku.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_KAI_Zan.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(C_MONEY_KAI_Zan.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_URI_Cikoku.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(C_MONEY_URI_Cikoku.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (C_MONEY_URI_Zan.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(C_MONEY_URI_Zan.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(CAR_END_FLG, Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(CAR_SHIME_FLG, Boolean)
            If (C_JITU_KAI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(C_JITU_KAI.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_KAI_Add.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(C_JITU_KAI_Add.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_KAI_Cikoku.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(C_JITU_KAI_Cikoku.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_KAI_Zan.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(C_JITU_KAI_Zan.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_URI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(C_JITU_URI.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_URI_Add.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(C_JITU_URI_Add.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_URI_Cikoku.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(C_JITU_URI_Cikoku.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (C_JITU_URI_Zan.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(C_JITU_URI_Zan.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (C_JITU__Add_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(C_JITU__Add_NAME, String)
            End If
            If (CHIKOKU_TIME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CHIKOKU_TIME, String)
            End If
            If (JITU_TIME_END Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(JITU_TIME_END, String)
            End If
            If (JITU_TIME_KYUKEI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(JITU_TIME_KYUKEI, String)
            End If
            If (JITU_TIME_START Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(JITU_TIME_START, String)
            End If
            If (ZANGYO_TIME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ZANGYO_TIME, String)
            End If
            If (N_TIME_END Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(N_TIME_END, String)
            End If
            If (N_TIME_START Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(N_TIME_START, String)
            End If
            If (END_STATE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(END_STATE, String)
            End If
            If (SAGYO_NAME2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SAGYO_NAME2, String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(C_SeikyuV_FLG, Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

    End Class

End Namespace
