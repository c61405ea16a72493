Namespace PRIVIVEXDataSetTableAdapters
    
    Partial Public Class J_SYAIN_YOTEITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal JISYA_CODE As String, ByVal SYAIN_CODE As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRY_DAY As Global.System.Nullable(Of Date), ByVal CHANGE_DAY As Global.System.Nullable(Of Date), ByVal SET_DAY As String, ByVal SY_DAY_BIKOU As String, ByVal SY_DAY_CLASS As String, ByVal SY_YOTEI_FLG1 As Boolean, ByVal SY_YOTEI_FLG2 As String, ByVal SY_YOUBI As String, ByVal S_YOTEI_CODE As String, ByVal CHIKOKU_TIME As String, ByVal JITU_TIME_END As String, ByVal JITU_TIME_START As String, ByVal NITEI_CODE As String, ByVal N_GENBA_CODE As String, ByVal N_TIME_END As String, ByVal N_TIME_START As String, ByVal N_TORIHIKI_CODE As String, ByVal SYAIN_END_FLG As Boolean, ByVal SYAIN_SHIME_FLG As Boolean, ByVal ZANGYO_TIME As String, ByVal SYAIN_NAME As String, ByVal SYAIN_FURI As String, ByVal SA_MONEY_KAI As Global.System.Nullable(Of Integer), ByVal SA_MONEY_URI As Global.System.Nullable(Of Integer), ByVal SA_MONEY_KAI_Cikoku As Global.System.Nullable(Of Integer), ByVal SA_MONEY_KAI_Zan As Global.System.Nullable(Of Integer), ByVal SA_MONEY_URI_Cikoku As Global.System.Nullable(Of Integer), ByVal SA_MONEY_URI_Zan As Global.System.Nullable(Of Integer), ByVal SA_SAGYO_NAME As String, ByVal SA_SYOHIN_NAME As String, ByVal SA_JITU_KAI As Global.System.Nullable(Of Integer), ByVal SA_JITU_KAI_Add As Global.System.Nullable(Of Integer), ByVal SA_JITU_KAI_Cikoku As Global.System.Nullable(Of Integer), ByVal SA_JITU_KAI_Zan As Global.System.Nullable(Of Integer), ByVal SA_JITU_URI As Global.System.Nullable(Of Integer), ByVal SA_JITU_URI_Add As Global.System.Nullable(Of Integer), ByVal SA_JITU_URI_Cikoku As Global.System.Nullable(Of Integer), ByVal SA_JITU_URI_Zan As Global.System.Nullable(Of Integer), ByVal SA_JITU__Add_NAME As String, ByVal JITU_TIME_KYUKEI As String, ByVal END_STATE As String, ByVal SA_SAGYO_NAME2 As String, ByVal SA_SeikyuV_FLG As Boolean, ByVal OYA As String, ByVal SA_MEISAI_FLG As Boolean) As Integer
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
            If (SET_DAY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SET_DAY,String)
            End If
            If (SY_DAY_BIKOU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SY_DAY_BIKOU,String)
            End If
            If (SY_DAY_CLASS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SY_DAY_CLASS,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(SY_YOTEI_FLG1,Boolean)
            If (SY_YOTEI_FLG2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SY_YOTEI_FLG2,String)
            End If
            If (SY_YOUBI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SY_YOUBI,String)
            End If
            If (S_YOTEI_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(S_YOTEI_CODE,String)
            End If
            If (CHIKOKU_TIME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CHIKOKU_TIME,String)
            End If
            If (JITU_TIME_END Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(JITU_TIME_END,String)
            End If
            If (JITU_TIME_START Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(JITU_TIME_START,String)
            End If
            If (NITEI_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(NITEI_CODE,String)
            End If
            If (N_GENBA_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(N_GENBA_CODE,String)
            End If
            If (N_TIME_END Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(N_TIME_END,String)
            End If
            If (N_TIME_START Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(N_TIME_START,String)
            End If
            If (N_TORIHIKI_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(N_TORIHIKI_CODE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(SYAIN_END_FLG,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(SYAIN_SHIME_FLG,Boolean)
            If (ZANGYO_TIME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ZANGYO_TIME,String)
            End If
            If (SYAIN_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SYAIN_NAME,String)
            End If
            If (SYAIN_FURI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SYAIN_FURI,String)
            End If
            If (SA_MONEY_KAI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SA_MONEY_KAI.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SA_MONEY_URI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SA_MONEY_URI.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SA_MONEY_KAI_Cikoku.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SA_MONEY_KAI_Cikoku.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (SA_MONEY_KAI_Zan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SA_MONEY_KAI_Zan.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SA_MONEY_URI_Cikoku.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SA_MONEY_URI_Cikoku.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SA_MONEY_URI_Zan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SA_MONEY_URI_Zan.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SA_SAGYO_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SA_SAGYO_NAME,String)
            End If
            If (SA_SYOHIN_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SA_SYOHIN_NAME,String)
            End If
            If (SA_JITU_KAI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SA_JITU_KAI.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SA_JITU_KAI_Add.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SA_JITU_KAI_Add.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SA_JITU_KAI_Cikoku.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(SA_JITU_KAI_Cikoku.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SA_JITU_KAI_Zan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(SA_JITU_KAI_Zan.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SA_JITU_URI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(SA_JITU_URI.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (SA_JITU_URI_Add.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(SA_JITU_URI_Add.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SA_JITU_URI_Cikoku.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(SA_JITU_URI_Cikoku.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SA_JITU_URI_Zan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SA_JITU_URI_Zan.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SA_JITU__Add_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SA_JITU__Add_NAME,String)
            End If
            If (JITU_TIME_KYUKEI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(JITU_TIME_KYUKEI,String)
            End If
            If (END_STATE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(END_STATE,String)
            End If
            If (SA_SAGYO_NAME2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SA_SAGYO_NAME2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(SA_SeikyuV_FLG,Boolean)
            If (OYA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(OYA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(SA_MEISAI_FLG,Boolean)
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
