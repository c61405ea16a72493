' Records and recalculates a single job's hours, rates and money on this form. CAR_Kei totals the
' common (C_) amounts, and Syain_Goukei totals the staff grid each time it is painted. The staff
' buttons clear the staff fields, mark the job stopped or ended, and commit the edit to
' BindingSource_S_YOTEI. Ending runs a fixed chain: Sagyou_Data_Fill, then Sya_End_TimeMoney_Set,
' which fills times and rates, then Syain_Time_Set, which derives break, Zangyo and Chikoku hours
' from those times, then Syain_Kei. Most steps return early unless ViewWrite_Flg is empty and
' nSub_vFlg is True.
Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

#Region "CAR_Kei"

    ''' <summary>
    ''' Fills the two Zan and two Cikoku result boxes, then sums base money, Zan, Cikoku and Add
    ''' into TextBox_C_JITU_URI and TextBox_C_JITU_KAI. Example: Zangyo 2 and MONEY_URI_Zan 1500
    ''' give JITU_URI_Zan 3000, and with MONEY_URI 20000, Cikoku 0 and Add 500, JITU_URI becomes
    ''' 23500.
    ''' </summary>
    Private Sub CAR_Kei()

        '(7)共通項目合計計算処理
        TextBox_C_JITU_URI_Zan.Text = "0"
        TextBox_C_JITU_KAI_Zan.Text = "0"
        ' Blank inputs are written back as "0", so the form shows the value used, and IsNumeric
        ' passes for inputs that were left empty.
        If ComboBox_C_Zangyo_Time.Text = "" Then
            ComboBox_C_Zangyo_Time.Text = "0"
        End If
        If TextBox_C_MONEY_URI_Zan.Text = "" Then
            TextBox_C_MONEY_URI_Zan.Text = "0"
        End If
        If TextBox_C_MONEY_KAI_Zan.Text = "" Then
            TextBox_C_MONEY_KAI_Zan.Text = "0"
        End If
        Dim C_Zangyo_Time_Wk As String = ComboBox_C_Zangyo_Time.Text
        Dim C_MONEY_URI_Zan_Wk As String = TextBox_C_MONEY_URI_Zan.Text
        Dim C_MONEY_KAI_Zan_Wk As String = TextBox_C_MONEY_KAI_Zan.Text

        '残業
        If IsNumeric(C_Zangyo_Time_Wk) = True And _
           IsNumeric(C_MONEY_URI_Zan_Wk) = True Then
            ' Only the rate goes through CInt, so a fractional time is kept: 1.5 hours at 1500
            ' gives 2250. If either value is not numeric, the result stays at the "0" set above.
            TextBox_C_JITU_URI_Zan.Text = C_Zangyo_Time_Wk * CInt(C_MONEY_URI_Zan_Wk)
        End If
        If IsNumeric(C_Zangyo_Time_Wk) = True And _
           IsNumeric(C_MONEY_KAI_Zan_Wk) = True Then
            TextBox_C_JITU_KAI_Zan.Text = C_Zangyo_Time_Wk * CInt(C_MONEY_KAI_Zan_Wk)
        End If

        '遅刻
        TextBox_C_JITU_URI_Cikoku.Text = "0"
        TextBox_C_JITU_KAI_Cikoku.Text = "0"
        If ComboBox_C_Chikoku_Time.Text = "" Then
            ComboBox_C_Chikoku_Time.Text = "0"
        End If
        If TextBox_C_MONEY_URI_Cikoku.Text = "" Then
            TextBox_C_MONEY_URI_Cikoku.Text = "0"
        End If
        If TextBox_C_MONEY_KAI_Cikoku.Text = "" Then
            TextBox_C_MONEY_KAI_Cikoku.Text = "0"
        End If
        Dim C_Cikoku_Time_Wk As String = ComboBox_C_Chikoku_Time.Text
        Dim C_MONEY_URI_Cikoku_Wk As String = TextBox_C_MONEY_URI_Cikoku.Text
        Dim C_MONEY_KAI_Cikoku_Wk As String = TextBox_C_MONEY_KAI_Cikoku.Text

        '遅刻
        If IsNumeric(C_Cikoku_Time_Wk) = True And _
           IsNumeric(C_MONEY_URI_Cikoku_Wk) = True Then
            TextBox_C_JITU_URI_Cikoku.Text = C_Cikoku_Time_Wk * CInt(C_MONEY_URI_Cikoku_Wk)
        End If
        If IsNumeric(C_Cikoku_Time_Wk) = True And _
           IsNumeric(C_MONEY_KAI_Cikoku_Wk) = True Then
            TextBox_C_JITU_KAI_Cikoku.Text = C_Cikoku_Time_Wk * CInt(C_MONEY_KAI_Cikoku_Wk)
        End If

        ' Totals are held as Double. Any box that is still not numeric after the blank check is
        ' skipped, not treated as an error.
        Dim C_JITU_URI_Ruikei As Double = 0
        Dim C_JITU_KAI_Ruikei As Double = 0
        If TextBox_C_MONEY_URI.Text = "" Then
            TextBox_C_MONEY_URI.Text = 0
        End If
        If TextBox_C_JITU_URI_Zan.Text = "" Then
            TextBox_C_JITU_URI_Zan.Text = 0
        End If
        If TextBox_C_JITU_URI_Cikoku.Text = "" Then
            TextBox_C_JITU_URI_Cikoku.Text = 0
        End If
        If TextBox_C_JITU_URI_Add.Text = "" Then
            TextBox_C_JITU_URI_Add.Text = 0
        End If
        If TextBox_C_MONEY_KAI.Text = "" Then
            TextBox_C_MONEY_KAI.Text = 0
        End If
        If TextBox_C_JITU_KAI_Zan.Text = "" Then
            TextBox_C_JITU_KAI_Zan.Text = 0
        End If
        If TextBox_C_JITU_KAI_Cikoku.Text = "" Then
            TextBox_C_JITU_KAI_Cikoku.Text = 0
        End If
        If TextBox_C_JITU_KAI_Add.Text = "" Then
            TextBox_C_JITU_KAI_Add.Text = 0
        End If
        If IsNumeric(TextBox_C_MONEY_URI.Text) = True Then
            C_JITU_URI_Ruikei += TextBox_C_MONEY_URI.Text
        End If
        If IsNumeric(TextBox_C_JITU_URI_Zan.Text) = True Then
            C_JITU_URI_Ruikei += TextBox_C_JITU_URI_Zan.Text
        End If
        If IsNumeric(TextBox_C_JITU_URI_Cikoku.Text) = True Then
            C_JITU_URI_Ruikei += TextBox_C_JITU_URI_Cikoku.Text
        End If
        If IsNumeric(TextBox_C_JITU_URI_Add.Text) = True Then
            C_JITU_URI_Ruikei += TextBox_C_JITU_URI_Add.Text
        End If
        If IsNumeric(TextBox_C_MONEY_KAI.Text) = True Then
            C_JITU_KAI_Ruikei += TextBox_C_MONEY_KAI.Text
        End If
        If IsNumeric(TextBox_C_JITU_KAI_Zan.Text) = True Then
            C_JITU_KAI_Ruikei += TextBox_C_JITU_KAI_Zan.Text
        End If
        If IsNumeric(TextBox_C_JITU_KAI_Cikoku.Text) = True Then
            C_JITU_KAI_Ruikei += TextBox_C_JITU_KAI_Cikoku.Text
        End If
        If IsNumeric(TextBox_C_JITU_KAI_Add.Text) = True Then
            C_JITU_KAI_Ruikei += TextBox_C_JITU_KAI_Add.Text
        End If

        ' Both totals are always overwritten, even when every part was skipped, in which case they
        ' show 0.
        TextBox_C_JITU_URI.Text = C_JITU_URI_Ruikei
        TextBox_C_JITU_KAI.Text = C_JITU_KAI_Ruikei

    End Sub
#End Region

#Region "Btuton 車計"

    ''' <summary>
    ''' Recalculates only when the button is pressed; editing the C_ inputs does not update the
    ''' totals.
    ''' </summary>
    Private Sub Button_Car_Kei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Car_Kei.Click

        CAR_Kei()
    End Sub

#End Region

#Region "チェックチェンジ 終了"

    Private Sub CheckBox_End_Flg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_S_End_Flg.CheckedChanged

        '**** 表示中は表示に影響ない項目が操作されても再表示しない
        If ViewWrite_Flg <> "" Then
            Exit Sub
        ElseIf nSub_vFlg = False Then
            Exit Sub
        End If

        ' The end-details group is editable only while the end flag is checked, so checking it in
        ' code also enables the group.
        GroupBox_S_End.Enabled = CheckBox_S_End_Flg.Checked
    End Sub
#End Region

#Region "人員 Paint:  "
    ''' <summary>
    ''' Sums SA_JITU_URI only for rows whose SY_OYA is "社員", and sums SA_JITU_KAI for every row,
    ''' into the two YS totals.
    ''' </summary>
    Private Sub Syain_Goukei()

        '**** 表示中は表示に影響ない項目が操作されても再表示しない
        If ViewWrite_Flg <> "" Then
            Exit Sub
        ElseIf nSub_vFlg = False Then
            Exit Sub
        End If

        Dim Syain_Oya_wk As String = ""
        Dim SA_JITU_KAI_Goukei As Integer
        Dim SA_JITU_URI_Goukei As Integer
        For I = 0 To DataGridView_Sya.RowCount - 1

            ' When SY_OYA is DBNull, Syain_Oya_wk keeps the previous row's value, so that row's
            ' URI is counted the same way as the row before it.
            If Not IsDBNull(DataGridView_Sya.Rows(I).Cells("SY_OYA").Value) Then
                Syain_Oya_wk = DataGridView_Sya.Rows(I).Cells("SY_OYA").Value
            End If

            If Syain_Oya_wk = "社員" Then
                If Not IsDBNull(DataGridView_Sya.Rows(I).Cells("SA_JITU_URI").Value) Then
                    SA_JITU_URI_Goukei += CDbl(DataGridView_Sya.Rows(I).Cells("SA_JITU_URI").Value)
                End If
            End If
            ' The running totals are Integer, so each Double cell value is rounded to a whole
            ' number as it is added.
            If Not IsDBNull(DataGridView_Sya.Rows(I).Cells("SA_JITU_KAI").Value) Then
                SA_JITU_KAI_Goukei += CDbl(DataGridView_Sya.Rows(I).Cells("SA_JITU_KAI").Value)
            End If
        Next
        TextBox_YS_URI.Text = SA_JITU_URI_Goukei
        TextBox_YS_KAI.Text = SA_JITU_KAI_Goukei

    End Sub

    ''' <summary>
    ''' Each repaint of the grid recalculates the totals, so they follow row edits without any
    ''' explicit call.
    ''' </summary>
    Private Sub DataGridView_Sya_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_Sya.Paint
        Syain_Goukei()
    End Sub
#End Region

#Region "Button 社員欄クリア"

    ''' <summary>
    ''' Resets the staff flags, times and the six rates to "0", then recalculates. With both times
    ''' now blank, Syain_Time_Set takes its else branch and zeroes the break, Zangyo and Chikoku
    ''' hours.
    ''' </summary>
    Private Sub Sya_Cls()

        CheckBox_S_End_Flg.Checked = False
        CheckBox_S_SIME_Flg.Checked = False
        CheckBox_S_Meisai_Flg.Checked = False
        TextBox_Sya_End_State.Text = ""
        ComboBox_SA_Jitu_Time_Start.Text = ""
        ComboBox_SA_Jitu_Time_End.Text = ""
        ComboBox_SA_JITU_TIME_KYUKEI.Text = ""
        TextBox_SA_MONEY_URI.Text = "0"
        TextBox_SA_MONEY_URI_Zan.Text = "0"
        TextBox_SA_MONEY_URI_Cikoku.Text = "0"
        TextBox_SA_MONEY_KAI.Text = "0"
        TextBox_SA_MONEY_KAI_Zan.Text = "0"
        TextBox_SA_MONEY_KAI_Cikoku.Text = "0"

        Syain_Time_Set()
        Syain_Kei()
        Cnt_Set()
    End Sub

    ''' <summary>
    ''' Does nothing on an empty grid, because the cleared fields would have no current row to write
    ''' to.
    ''' </summary>
    Private Sub Button_Sya_Cls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sya_Cls.Click

        If DataGridView_Sya.RowCount = 0 Then
            Exit Sub
        End If

        Call Sya_Cls()
        CheckBox_S_SeikuV.Checked = False

        ' Commits the changed bound fields to the current S_YOTEI row.
        BindingSource_S_YOTEI.EndEdit()
    End Sub

#End Region

#Region "Button 社員欄中止"

    ''' <summary>
    ''' Clears the row first, so the stopped row carries no times or money, then marks it ended as
    ''' "中止" with SeikuV unchecked.
    ''' </summary>
    Private Sub Sya_Cyusi()
        If DataGridView_Sya.RowCount = 0 Then
            Exit Sub
        End If

        Call Sya_Cls()
        CheckBox_S_End_Flg.Checked = True
        TextBox_Sya_End_State.Text = "中止"
        CheckBox_S_SeikuV.Checked = False

    End Sub
    Private Sub Button_Sya_Cyusi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sya_Cyusi.Click

        Sya_Cyusi()
        BindingSource_S_YOTEI.EndEdit()
    End Sub
#End Region


#Region "Button 社員欄現着中止"

    ''' <summary>
    ''' Unlike Sya_Cyusi, nothing is cleared: the existing times and rates stay, and SeikuV is
    ''' checked.
    ''' </summary>
    Private Sub Sya_CyakuCyusi()
        CheckBox_S_End_Flg.Checked = True
        TextBox_Sya_End_State.Text = "現着中止"
        CheckBox_S_SeikuV.Checked = True
    End Sub

    Private Sub Button_Sya_CyakuCyusi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sya_CyakuCyusi.Click

        If DataGridView_Sya.RowCount = 0 Then
            Exit Sub
        End If

        Sya_CyakuCyusi()
        BindingSource_S_YOTEI.EndEdit()

    End Sub

#End Region

#Region "Button 全体終了"

    ''' <summary>
    ''' Runs the full recalculation before marking the row ended "終了", so the derived values are in
    ''' place when the edit is committed.
    ''' </summary>
    Private Sub Button_Sya_End_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sya_End.Click

        If DataGridView_Sya.RowCount = 0 Then
            Exit Sub
        End If

        Sya_End_All_Set()
        CheckBox_S_End_Flg.Checked = True
        TextBox_Sya_End_State.Text = "終了"
        BindingSource_S_YOTEI.EndEdit()
    End Sub

    ''' <summary>
    ''' The order matters: Syain_Time_Set reads the actual start and end times that
    ''' Sya_End_TimeMoney_Set may have just filled in.
    ''' </summary>
    Private Sub Sya_End_All_Set()
        Sagyou_Data_Fill()
        Sya_End_TimeMoney_Set()
        Syain_Time_Set()
        Syain_Kei()
        ' SeikuV is only ever turned on here, never off, so a row already checked stays checked
        ' when JITU_URI is 0.
        If TextBox_SA_JITU_URI.Text <> "" And TextBox_SA_JITU_URI.Text <> "0" Then
            CheckBox_S_SeikuV.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Fills in only what is missing. Empty times fall back through a chain, and rates are looked
    ''' up only when they are blank or "0", so amounts entered by hand are kept.
    ''' </summary>
    Private Sub Sya_End_TimeMoney_Set()

        '**** 表示中は表示に影響ない項目が操作されても再表示しない
        If ViewWrite_Flg <> "" Then
            Exit Sub
        ElseIf nSub_vFlg = False Then
            Exit Sub
        End If

        '現場情報
        Dim S_Genba_Code As String
        Dim S_Torihiki_Code As String
        Dim Syain_Code As String
        Dim S_Day_Class As String
        Dim S_Syohin As String
        Dim S_Sagyo As String
        Dim S_Sagyo2 As String
        ' These key values are read once and passed unchanged to every rate lookup below.
        S_Genba_Code = TextBox_S_Genba_Code.Text
        S_Torihiki_Code = TextBox_S_Torihiki_Code.Text
        Syain_Code = TextBox_SYain_Code.Text
        S_Day_Class = TextBox_S_Day_Class.Text
        S_Syohin = ComboBox_S_Syohin.Text
        S_Sagyo = ComboBox_S_Sagyo.Text
        S_Sagyo2 = ComboBox_S_Sagyo2.Text

        '実時間がなければ現場開始終了
        If ComboBox_S_Start_Time.Text = "" Then
            ' Site times default to ComboBox_Start_Time and ComboBox_End_Time, and the actual
            ' times below then default to the site times.
            ComboBox_S_Start_Time.Text = ComboBox_Start_Time.Text
        End If
        If ComboBox_S_End_Time.Text = "" Then
            ComboBox_S_End_Time.Text = ComboBox_End_Time.Text
        End If

        '実時間がなければ傭車開始終了
        If ComboBox_SA_Jitu_Time_Start.Text = "" Then
            ComboBox_SA_Jitu_Time_Start.Text = ComboBox_S_Start_Time.Text
        End If
        If ComboBox_SA_Jitu_Time_End.Text = "" Then
            ComboBox_SA_Jitu_Time_End.Text = ComboBox_S_End_Time.Text
        End If

        '単価取得
        '社員なら現場数量単価取得
        If TextBox_Syain_Oya.Text = "社員" Then
            '売上
            If TextBox_SA_MONEY_URI.Text = "" Or TextBox_SA_MONEY_URI.Text = "0" Then
                ' URI rates are looked up only for "社員" staff; other staff keep whatever URI rates
                ' they already have.
                TextBox_SA_MONEY_URI.Text = BW_Uri_TankaGET("MONEY_URI", S_Genba_Code, S_Torihiki_Code, S_Day_Class, S_Syohin, S_Sagyo, S_Sagyo2)
            End If
            If TextBox_SA_MONEY_URI_Zan.Text = "" Or TextBox_SA_MONEY_URI_Zan.Text = "0" Then
                TextBox_SA_MONEY_URI_Zan.Text = BW_Uri_TankaGET("MONEY_URI_Zan", S_Genba_Code, S_Torihiki_Code, S_Day_Class, S_Syohin, S_Sagyo, S_Sagyo2)
            End If
            If TextBox_SA_MONEY_URI_Cikoku.Text = "" Or TextBox_SA_MONEY_URI_Cikoku.Text = "0" Then
                TextBox_SA_MONEY_URI_Cikoku.Text = BW_Uri_TankaGET("MONEY_URI_Cikoku", S_Genba_Code, S_Torihiki_Code, S_Day_Class, S_Syohin, S_Sagyo, S_Sagyo2)
            End If
        End If

        '買上
        If TextBox_SA_MONEY_KAI.Text = "" Or TextBox_SA_MONEY_KAI.Text = "0" Then
            ' KAI rates are looked up for every staff type, keyed by Syain_Code and not by the
            ' site and customer codes.
            TextBox_SA_MONEY_KAI.Text = BW_Kai_TankaGET("MONEY_KAI", Syain_Code, S_Day_Class, S_Syohin, S_Sagyo, S_Sagyo2)
        End If
        If TextBox_SA_MONEY_KAI_Zan.Text = "" Or TextBox_SA_MONEY_KAI_Zan.Text = "0" Then
            TextBox_SA_MONEY_KAI_Zan.Text = BW_Kai_TankaGET("MONEY_KAI_Zan", Syain_Code, S_Day_Class, S_Syohin, S_Sagyo, S_Sagyo2)
        End If
        If TextBox_SA_MONEY_KAI_Cikoku.Text = "" Or TextBox_SA_MONEY_KAI_Cikoku.Text = "0" Then
            TextBox_SA_MONEY_KAI_Cikoku.Text = BW_Kai_TankaGET("MONEY_KAI_Cikoku", Syain_Code, S_Day_Class, S_Syohin, S_Sagyo, S_Sagyo2)
        End If

    End Sub
#End Region

#Region "時間"
    ''' <summary>
    ''' Derives break, Zangyo and Chikoku hours from the actual start and end times. If either time
    ''' is empty, all three are set to "0".
    ''' </summary>
    Private Sub Syain_Time_Set()

        '**** 表示中は表示に影響ない項目が操作されても再表示しない
        If ViewWrite_Flg <> "" Then
            Exit Sub
        ElseIf nSub_vFlg = False Then
            Exit Sub
        End If

        '現場開始
        Dim E_Time As DateTime
        Dim S_Time_Tmp As String
        ' The first ten characters of this string are used below as the date part for both actual
        ' times.
        S_Time_Tmp = TextBox_N_Set_Day.Text & " " & ComboBox_S_Start_Time.Text

        '実開始から実終了が入ってなければ処理しない
        If ComboBox_SA_Jitu_Time_Start.Text <> "" And ComboBox_SA_Jitu_Time_End.Text <> "" Then

            Dim Ziss_Stime_Wk As DateTime
            Ziss_Stime_Wk = Mid(S_Time_Tmp, 1, 10) & " " & ComboBox_SA_Jitu_Time_Start.Text

            '終了時間処理 開始時間より終了時間が先の場合は翌日の時間
            If ComboBox_SA_Jitu_Time_Start.Text <= ComboBox_SA_Jitu_Time_End.Text Then
                ' The times are compared as strings, which orders them correctly only when they
                ' share one zero-padded format.
                E_Time = Mid(S_Time_Tmp, 1, 10) & " " & ComboBox_SA_Jitu_Time_End.Text
            Else
                ' The end time is read on the set day and then moved one day forward. For example,
                ' start 22:00 and end 06:00 ends on the next day and gives 8 hours.
                E_Time = DateAdd("d", 1, CDate(Mid(S_Time_Tmp, 1, 10) & " " & ComboBox_SA_Jitu_Time_End.Text))
            End If

            Dim Jisu As String
            ' Minutes converted to hours. Example: 09:00 to 19:00 gives 600 / 60 = 10.
            Jisu = DateDiff("n", Ziss_Stime_Wk, E_Time) / 60

            '実時間 
            '実該当時間
            If ComboBox_SA_JITU_TIME_KYUKEI.Text = "" Or ComboBox_SA_JITU_TIME_KYUKEI.Text = "0" Then
                ' A blank or "0" break becomes 1 hour when the span is 5 hours or more, otherwise
                ' 0. A break that was entered is kept.
                If Jisu >= 5 Then
                    ComboBox_SA_JITU_TIME_KYUKEI.Text = "1"
                Else
                    ComboBox_SA_JITU_TIME_KYUKEI.Text = "0"
                End If
            End If

            '実残業時間
            If Jisu - ComboBox_SA_JITU_TIME_KYUKEI.Text > 8 Then
                ' Hours beyond 8 after the break. With 10 hours and a 1-hour break, 10 - 1 - 8 =
                ' 1.
                ComboBox_SA_Zangyo_Time.Text = Jisu - ComboBox_SA_JITU_TIME_KYUKEI.Text - 8
            Else
                ComboBox_SA_Zangyo_Time.Text = "0"
            End If

            '実遅刻時間 現場開始より前から遅刻開始
            If ComboBox_S_Start_Time.Text <> "" And ComboBox_S_Start_Time.Text < ComboBox_SA_Jitu_Time_Start.Text Then
                ' Lateness runs from the site start to the actual start: site start 08:00 and
                ' actual start 09:30 give 1.5.
                ComboBox_SA_Chikoku_Time.Text = DateDiff("n", CDate(S_Time_Tmp), Ziss_Stime_Wk) / 60
            Else
                ComboBox_SA_Chikoku_Time.Text = "0"
            End If
        Else
            ' Without both actual times no hours can be derived, so the three fields are zeroed.
            ComboBox_SA_JITU_TIME_KYUKEI.Text = "0"
            ComboBox_SA_Zangyo_Time.Text = "0"
            ComboBox_SA_Chikoku_Time.Text = "0"

        End If

    End Sub
#End Region

End Class
