' Keeps the form's Uke panel computed from its input controls. It multiplies unit prices by
' counts, sums actual amounts across grid rows, derives break, overtime and late hours from actual
' versus planned times, and turns those hours and the fetched unit rates into sale and cost
' totals. The button handlers for clearing, cancelling and finishing call these steps in a fixed
' order, with times and rates first and Uke_Kei last, and commit through BindingSource_N_SITAUKE.
' Most calculations return at once unless ViewWrite_Flg is empty and nSub_vFlg is True. The three
' CellMouseDown handlers start copy drags that carry pipe-delimited text built from the pressed
' row.
Imports PRIVIVEX.Module_PRIVIVEX
Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes two line totals from TextBox_NB_KOSU: TANKA times KOSU goes into GOUKEI, and
    ''' TANKA_KAI times KOSU goes into GOUKEI_KAI. If either operand is not numeric, including
    ''' blank, the total is written as 0 rather than left unchanged; e.g. 1200 and 3 give 3600,
    ''' while 1200 and an empty count give 0.
    ''' </summary>
    Private Sub Buai_Goukei_Cng()


        ' Skips all work unless ViewWrite_Flg is empty and nSub_vFlg is True. The other
        ' calculation methods here use the same guard, so while it fails the controls keep
        ' whatever values they already hold.
        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        Dim cnt As Double
        cnt = 0

        If IsNumeric(TextBox_NB_TANKA.Text) And IsNumeric(TextBox_NB_KOSU.Text) Then
            cnt = CDbl(TextBox_NB_TANKA.Text) * CDbl(TextBox_NB_KOSU.Text)
        End If
        TextBox_NB_GOUKEI.Text = CStr(cnt)

        cnt = 0
        If IsNumeric(TextBox_NB_TANKA_KAI.Text) And IsNumeric(TextBox_NB_KOSU.Text) Then
            cnt = CDbl(TextBox_NB_TANKA_KAI.Text) * CDbl(TextBox_NB_KOSU.Text)
        End If
        TextBox_NB_GOUKEI_KAI.Text = CStr(cnt)


    End Sub
    ''' <summary>
    ''' One handler serves all three input boxes, so editing the price, the cost price or the count
    ''' refreshes both totals.
    ''' </summary>
    Private Sub TextBox_NB_TANKA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_NB_TANKA.TextChanged, TextBox_NB_KOSU.TextChanged, TextBox_NB_TANKA_KAI.TextChanged
        Buai_Goukei_Cng()
    End Sub

    ''' <summary>
    ''' Enables the end-details group only while the end flag is checked. Setting Checked from code
    ''' below also raises this event, so those calls enable or disable the group too, subject to the
    ''' same guard.
    ''' </summary>
    Private Sub CheckBox_UKE_End_Flg_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_UKE_End_Flg.CheckedChanged
        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub
        GroupBox_Uke_End.Enabled = CheckBox_UKE_End_Flg.Checked
    End Sub

    ''' <summary>
    ''' Sums YU_JITU_URI and YU_JITU_KAI over every grid row into TextBox_YU_URI and TextBox_YU_KAI,
    ''' skipping DBNull cells; with no rows both show 0. The accumulators are Integer, so the
    ''' running sum becomes a whole number again after each addition.
    ''' </summary>
    Private Sub Uke_Goukei()

        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        Dim so_Insu As Integer = 0
        Dim so_Total As Integer = 0

        For ii As Integer = 0 To DataGridView_Sitauke.RowCount - 1

            If IsDBNull(DataGridView_Sitauke.Rows(ii).Cells("YU_JITU_URI").Value) = False Then
                so_Total = so_Total + CDbl(DataGridView_Sitauke.Rows(ii).Cells("YU_JITU_URI").Value)
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(ii).Cells("YU_JITU_KAI").Value) = False Then
                so_Insu = so_Insu + CDbl(DataGridView_Sitauke.Rows(ii).Cells("YU_JITU_KAI").Value)
            End If

        Next

        TextBox_YU_URI.Text = CStr(so_Total)
        TextBox_YU_KAI.Text = CStr(so_Insu)


    End Sub
    ''' <summary>
    ''' The totals are recalculated on every repaint of the grid, so they follow row edits,
    ''' additions and deletions without a separate change handler.
    ''' </summary>
    Private Sub DataGridView_Sitauke_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_Sitauke.Paint
        Uke_Goukei()
    End Sub

    ''' <summary>
    ''' Resets the end flags, the status text, the actual times and the six unit rates, then reruns
    ''' Uke_Time_Set and Uke_Kei. With both times blank, Uke_Time_Set zeroes break, overtime and
    ''' late hours, so Uke_Kei rebuilds the totals from zero rates. The _Add amounts are not reset
    ''' and stay in the totals.
    ''' </summary>
    Private Sub Uke_Cls()
        CheckBox_UKE_End_Flg.Checked = False
        CheckBox_Uke_SIME_Flg.Checked = False
        TextBox_Uke_End_State.Text = ""

        ComboBox_Uke_Jitu_Time_Start.Text = ""
        ComboBox_Uke_Jitu_Time_End.Text = ""
        ComboBox_Uke_JITU_TIME_KYUKEI.Text = ""
        TextBox_Uke_MONEY_URI.Text = "0"
        TextBox_Uke_MONEY_URI_Zan.Text = "0"
        TextBox_Uke_MONEY_URI_Cikoku.Text = "0"
        TextBox_Uke_MONEY_KAI.Text = "0"
        TextBox_Uke_MONEY_KAI_Zan.Text = "0"
        TextBox_Uke_MONEY_KAI_Cikoku.Text = "0"

        Uke_Time_Set()
        Uke_Kei()

    End Sub
    ''' <summary>
    ''' Does nothing when the grid has no rows, since there is then no current record to clear.
    ''' EndEdit commits the cleared values to the bound row.
    ''' </summary>
    Private Sub Button_Uke_Cls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Uke_Cls.Click
        If DataGridView_Sitauke.RowCount = 0 Then
            Exit Sub
        End If
        Uke_Cls()
        BindingSource_N_SITAUKE.EndEdit()
    End Sub

    ''' <summary>
    ''' Clears first so a cancelled job carries no times or rates, then marks it ended with the
    ''' status text 中止.
    ''' </summary>
    Private Sub Uke_Cyusi()
        If DataGridView_Sitauke.RowCount = 0 Then
            Exit Sub
        End If
        Uke_Cls()
        CheckBox_UKE_End_Flg.Checked = True
        TextBox_Uke_End_State.Text = "中止"

    End Sub

    Private Sub Button_Uke_Cyusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Uke_Cyusi.Click
        Uke_Cyusi()
        BindingSource_N_SITAUKE.EndEdit()
    End Sub

    ''' <summary>
    ''' Unlike Uke_Cyusi, this keeps the entered times and amounts and only sets the end flag and
    ''' the status text 現着中止. Its caller does the row-count check.
    ''' </summary>
    Private Sub Uke_CyakuCyusi()

        CheckBox_UKE_End_Flg.Checked = True
        TextBox_Uke_End_State.Text = "現着中止"

    End Sub

    Private Sub Button_Uke_CyakuCyusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Uke_CyakuCyusi.Click
        If DataGridView_Sitauke.RowCount = 0 Then
            Exit Sub
        End If
        Uke_CyakuCyusi()
        BindingSource_N_SITAUKE.EndEdit()
    End Sub

    ''' <summary>
    ''' Fills in the rates and times and recomputes the totals before marking the job ended with
    ''' status 終了.
    ''' </summary>
    Private Sub Button_Uke_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Uke_End.Click
        If DataGridView_Sitauke.RowCount = 0 Then
            Exit Sub
        End If
        Uke_End_All_Set()
        CheckBox_UKE_End_Flg.Checked = True
        TextBox_Uke_End_State.Text = "終了"
    End Sub
    ''' <summary>
    ''' Order matters here. Sagyou_Data_Fill runs first, then missing times and rates are filled,
    ''' then Uke_Time_Set derives hours from those times and Uke_Kei prices the hours with those
    ''' rates. Swapping the last two would price stale hours.
    ''' </summary>
    Private Sub Uke_End_All_Set()

        Sagyou_Data_Fill()
        Uke_End_TimeMoney_Set()
        Uke_Time_Set()
        Uke_Kei()
        ' Ticks CheckBox_S_SeikuV only when TextBox_SA_JITU_URI holds something other than blank
        ' or 0.
        If TextBox_SA_JITU_URI.Text <> "" And TextBox_SA_JITU_URI.Text <> "0" Then
            CheckBox_S_SeikuV.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' Fills gaps only. A blank actual start or end takes the planned time, and each of the six
    ''' rates is looked up only when it is blank or 0, so a nonzero rate already present is kept.
    ''' </summary>
    Private Sub Uke_End_TimeMoney_Set()


        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        Dim cGENBA_CODE As String
        Dim cTORIHIKI_CODE As String
        Dim cUKETUKE_CODE As String
        Dim cDAY_CLASS As String
        Dim cSYOHIN As String
        Dim cSAGYOU As String
        Dim cSAGYOU2 As String


        cGENBA_CODE = TextBox_U_Genba_Code.Text
        cTORIHIKI_CODE = TextBox_U_Torihiki_Code.Text
        cUKETUKE_CODE = TextBox_UKE_Code.Text
        cDAY_CLASS = TextBox_U_Day_Class.Text

        cSYOHIN = TextBox_Uke_Syohin.Text
        cSAGYOU = TextBox_Uke_Sagyo.Text
        cSAGYOU2 = TextBox_Uke_Sagyo2.Text

        If ComboBox_Uke_Jitu_Time_Start.Text = "" Then
            ComboBox_Uke_Jitu_Time_Start.Text = ComboBox_Yotei_sTime.Text
        End If
        If ComboBox_Uke_Jitu_Time_End.Text = "" Then
            ComboBox_Uke_Jitu_Time_End.Text = ComboBox_Yotei_eTime.Text
        End If

        If TextBox_Uke_MONEY_URI.Text = "" Or TextBox_Uke_MONEY_URI.Text = "0" Then
            ' Sale-side rates are looked up with the site and customer codes, while the cost-side
            ' calls below pass TextBox_UKE_Code instead. Both kinds also pass the day class, the
            ' product and the two work fields.
            TextBox_Uke_MONEY_URI.Text = BW_Uri_TankaGET("MONEY_URI", cGENBA_CODE, cTORIHIKI_CODE, cDAY_CLASS, cSYOHIN, cSAGYOU, cSAGYOU2)
        End If
        If TextBox_Uke_MONEY_URI_Zan.Text = "" Or TextBox_Uke_MONEY_URI_Zan.Text = "0" Then
            TextBox_Uke_MONEY_URI_Zan.Text = BW_Uri_TankaGET("MONEY_URI_Zan", cGENBA_CODE, cTORIHIKI_CODE, cDAY_CLASS, cSYOHIN, cSAGYOU, cSAGYOU2)
        End If
        If TextBox_Uke_MONEY_URI_Cikoku.Text = "" Or TextBox_Uke_MONEY_URI_Cikoku.Text = "0" Then
            TextBox_Uke_MONEY_URI_Cikoku.Text = BW_Uri_TankaGET("MONEY_URI_Cikoku", cGENBA_CODE, cTORIHIKI_CODE, cDAY_CLASS, cSYOHIN, cSAGYOU, cSAGYOU2)
        End If


        If TextBox_Uke_MONEY_KAI.Text = "" Or TextBox_Uke_MONEY_KAI.Text = "0" Then
            TextBox_Uke_MONEY_KAI.Text = BW_Kai_TankaGET("MONEY_KAI", cUKETUKE_CODE, cDAY_CLASS, cSYOHIN, cSAGYOU, cSAGYOU2)
        End If
        If TextBox_Uke_MONEY_KAI_Zan.Text = "" Or TextBox_Uke_MONEY_KAI_Zan.Text = "0" Then
            TextBox_Uke_MONEY_KAI_Zan.Text = BW_Kai_TankaGET("MONEY_KAI_Zan", cUKETUKE_CODE, cDAY_CLASS, cSYOHIN, cSAGYOU, cSAGYOU2)
        End If
        If TextBox_Uke_MONEY_KAI_Cikoku.Text = "" Or TextBox_Uke_MONEY_KAI_Cikoku.Text = "0" Then
            TextBox_Uke_MONEY_KAI_Cikoku.Text = BW_Kai_TankaGET("MONEY_KAI_Cikoku", cUKETUKE_CODE, cDAY_CLASS, cSYOHIN, cSAGYOU, cSAGYOU2)
        End If

    End Sub
    ''' <summary>
    ''' Derives worked hours from the actual start and end on the date in TextBox_N_Set_Day, then
    ''' sets break, overtime and late hours. Only the first 10 characters of the set-day text are
    ''' used as the date. If either actual time is blank, all three results become 0.
    ''' </summary>
    Private Sub Uke_Time_Set()

        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        Dim S_time As DateTime
        Dim E_time As DateTime
        Dim sy_time As String

        sy_time = TextBox_N_Set_Day.Text & " " & ComboBox_Yotei_sTime.Text
        If ComboBox_Uke_Jitu_Time_Start.Text <> "" And ComboBox_Uke_Jitu_Time_End.Text <> "" Then

            S_time = CDate(Mid(sy_time, 1, 10) & " " & ComboBox_Uke_Jitu_Time_Start.Text)

            ' The comparison is on the text, so it matches clock order only when both times share
            ' a zero-padded form such as 09:00.
            If ComboBox_Uke_Jitu_Time_Start.Text <= ComboBox_Uke_Jitu_Time_End.Text Then
                E_time = CDate(Mid(sy_time, 1, 10) & " " & ComboBox_Uke_Jitu_Time_End.Text)
            Else
                ' When the actual end sorts before the start, the shift ran past midnight, so the
                ' end is put on the next day; e.g. 22:00 to 06:00 gives 8 hours. The end time is
                ' read on the set day and then moved one day forward.
                E_time = CDate(Mid(sy_time, 1, 10) & " " & ComboBox_Uke_Jitu_Time_End.Text).AddDays(1)
            End If

            Dim S_yTime As String
            ' Minutes divided by 60 gives hours with a fraction; e.g. 08:00 to 17:30 is 570
            ' minutes, which is 9.5.
            S_yTime = CStr(DateDiff("n", S_time, E_time) / 60)

            ' A break is filled in only when none was given: spans of 5 hours or more get 1 hour
            ' and shorter ones get 0. A nonzero break the user entered is kept.
            If ComboBox_Uke_JITU_TIME_KYUKEI.Text = "" Or ComboBox_Uke_JITU_TIME_KYUKEI.Text = "0" Then
                If CDbl(S_yTime) >= 5 Then

                    ComboBox_Uke_JITU_TIME_KYUKEI.Text = "1"

                Else

                    ComboBox_Uke_JITU_TIME_KYUKEI.Text = "0"

                End If
            End If

            ' Overtime is the hours past 8 once the break is taken off. For example, 08:00 to
            ' 19:00 is 11 hours; minus a 1-hour break that leaves 10, so overtime is 2. At exactly
            ' 8 net hours it is 0.
            If CDbl(S_yTime) - CDbl(ComboBox_Uke_JITU_TIME_KYUKEI.Text) > 8 Then
                ComboBox_Uke_Zangyo_Time.Text = CDbl(S_yTime) - CDbl(ComboBox_Uke_JITU_TIME_KYUKEI.Text) - 8
            Else
                ComboBox_Uke_Zangyo_Time.Text = "0"
            End If

            ' Lateness is counted only when a planned start exists and sorts before the actual
            ' start, and it is measured from the planned date-time; e.g. planned 08:00 and actual
            ' 08:30 give 0.5.
            If ComboBox_Yotei_sTime.Text <> "" And ComboBox_Yotei_sTime.Text < ComboBox_Uke_Jitu_Time_Start.Text Then
                ComboBox_Uke_Chikoku_Time.Text = CStr(DateDiff("n", CDate(sy_time), S_time) / 60)
            Else
                ComboBox_Uke_Chikoku_Time.Text = "0"
            End If
        Else
            ComboBox_Uke_JITU_TIME_KYUKEI.Text = "0"
            ComboBox_Uke_Zangyo_Time.Text = "0"
            ComboBox_Uke_Chikoku_Time.Text = "0"

        End If

    End Sub
    ''' <summary>
    ''' Prices the overtime and late hours with their rates. It then adds the base rate times a
    ''' count, plus the _Add amounts, into the sale and cost totals and commits them to
    ''' BindingSource_N_SITAUKE. Blank inputs are set to 0 first, so the numeric checks succeed.
    ''' </summary>
    Private Sub Uke_Kei()

        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        TextBox_Uke_JITU_URI_Zan.Text = "0"
        TextBox_Uke_JITU_KAI_Zan.Text = "0"

        If ComboBox_Uke_Zangyo_Time.Text = "" Then ComboBox_Uke_Zangyo_Time.Text = "0"
        If TextBox_Uke_MONEY_URI_Zan.Text = "" Then TextBox_Uke_MONEY_URI_Zan.Text = "0"
        If TextBox_Uke_MONEY_KAI_Zan.Text = "" Then TextBox_Uke_MONEY_KAI_Zan.Text = "0"

        Dim cZangyo_Time As String
        Dim cMONEY_URI As String
        Dim cMONEY_KAI As String

        cZangyo_Time = ComboBox_Uke_Zangyo_Time.Text
        cMONEY_URI = TextBox_Uke_MONEY_URI_Zan.Text
        cMONEY_KAI = TextBox_Uke_MONEY_KAI_Zan.Text

        If IsNumeric(cZangyo_Time) And IsNumeric(cMONEY_URI) Then
            ' The rate goes through CInt, so a fractional rate is rounded before it is multiplied
            ' by the hours.
            TextBox_Uke_JITU_URI_Zan.Text = CDbl(cZangyo_Time) * CInt(cMONEY_URI)
        End If
        If IsNumeric(cZangyo_Time) And IsNumeric(cMONEY_KAI) Then
            TextBox_Uke_JITU_KAI_Zan.Text = CDbl(cZangyo_Time) * CInt(cMONEY_KAI)
        End If

        TextBox_Uke_JITU_URI_Cikoku.Text = "0"
        TextBox_Uke_JITU_KAI_Cikoku.Text = "0"

        If ComboBox_Uke_Chikoku_Time.Text = "" Then ComboBox_Uke_Chikoku_Time.Text = "0"
        If TextBox_Uke_MONEY_URI_Cikoku.Text = "" Then TextBox_Uke_MONEY_URI_Cikoku.Text = "0"
        If TextBox_Uke_MONEY_KAI_Cikoku.Text = "" Then TextBox_Uke_MONEY_KAI_Cikoku.Text = "0"

        ' The same variables are reused here for the late hours and the late rates.
        cZangyo_Time = ComboBox_Uke_Chikoku_Time.Text
        cMONEY_URI = TextBox_Uke_MONEY_URI_Cikoku.Text
        cMONEY_KAI = TextBox_Uke_MONEY_KAI_Cikoku.Text

        If IsNumeric(cZangyo_Time) And IsNumeric(cMONEY_URI) Then
            TextBox_Uke_JITU_URI_Cikoku.Text = CDbl(cZangyo_Time) * CInt(cMONEY_URI)
        End If
        If IsNumeric(cZangyo_Time) And IsNumeric(cMONEY_KAI) Then
            TextBox_Uke_JITU_KAI_Cikoku.Text = CDbl(cZangyo_Time) * CInt(cMONEY_KAI)
        End If

        Dim Jitu_Uri As Double
        Dim Jitu_Kai As Double
        Jitu_Uri = 0
        Jitu_Kai = 0

        If TextBox_Uke_MONEY_URI.Text = "" Then TextBox_Uke_MONEY_URI.Text = CStr(0)
        If TextBox_Uke_JITU_URI_Zan.Text = "" Then TextBox_Uke_JITU_URI_Zan.Text = CStr(0)
        If TextBox_Uke_JITU_URI_Cikoku.Text = "" Then TextBox_Uke_JITU_URI_Cikoku.Text = CStr(0)
        If TextBox_Uke_JITU_URI_Add.Text = "" Then TextBox_Uke_JITU_URI_Add.Text = CStr(0)

        If TextBox_Uke_MONEY_KAI.Text = "" Then TextBox_Uke_MONEY_KAI.Text = CStr(0)
        If TextBox_Uke_JITU_KAI_Zan.Text = "" Then TextBox_Uke_JITU_KAI_Zan.Text = CStr(0)
        If TextBox_Uke_JITU_KAI_Cikoku.Text = "" Then TextBox_Uke_JITU_KAI_Cikoku.Text = CStr(0)
        If TextBox_Uke_JITU_KAI_Add.Text = "" Then TextBox_Uke_JITU_KAI_Add.Text = CStr(0)

        Dim cKosu As Integer = 0

        ' The count that multiplies the base rate follows TextBox_Uke_Oya: 車両 uses the car count,
        ' 社員 the staff count, and any other value the Bihi count. A non-numeric count stays 0, so
        ' the base amount drops out.
        If TextBox_Uke_Oya.Text = "車両" Then

            If IsNumeric(TextBox_Uke_Car_Cnt.Text) Then cKosu = CInt(TextBox_Uke_Car_Cnt.Text)
        ElseIf TextBox_Uke_Oya.Text = "社員" Then

            If IsNumeric(TextBox_Uke_Sya_Cnt.Text) Then cKosu = CInt(TextBox_Uke_Sya_Cnt.Text)
        Else
            If IsNumeric(TextBox_Uke_Bihi_Cnt.Text) Then cKosu = CInt(TextBox_Uke_Bihi_Cnt.Text)
        End If

        ' Worked example: base 15000 with count 2 is 30000, 2 overtime hours at 2000 add 4000,
        ' late is 0, and add is 1000, giving 35000. Late amounts are added here, not subtracted.
        If IsNumeric(TextBox_Uke_MONEY_URI.Text) Then Jitu_Uri += CDbl(TextBox_Uke_MONEY_URI.Text) * cKosu
        If IsNumeric(TextBox_Uke_JITU_URI_Zan.Text) Then Jitu_Uri += CDbl(TextBox_Uke_JITU_URI_Zan.Text)
        If IsNumeric(TextBox_Uke_JITU_URI_Cikoku.Text) Then Jitu_Uri += CDbl(TextBox_Uke_JITU_URI_Cikoku.Text)
        If IsNumeric(TextBox_Uke_JITU_URI_Add.Text) Then Jitu_Uri += CDbl(TextBox_Uke_JITU_URI_Add.Text)

        If IsNumeric(TextBox_Uke_MONEY_KAI.Text) Then Jitu_Kai += CDbl(TextBox_Uke_MONEY_KAI.Text) * cKosu
        If IsNumeric(TextBox_Uke_JITU_KAI_Zan.Text) Then Jitu_Kai += CDbl(TextBox_Uke_JITU_KAI_Zan.Text)
        If IsNumeric(TextBox_Uke_JITU_KAI_Cikoku.Text) Then Jitu_Kai += CDbl(TextBox_Uke_JITU_KAI_Cikoku.Text)
        If IsNumeric(TextBox_Uke_JITU_KAI_Add.Text) Then Jitu_Kai += CDbl(TextBox_Uke_JITU_KAI_Add.Text)

        TextBox_Uke_JITU_URI.Text = CStr(Jitu_Uri)
        TextBox_Uke_JITU_KAI.Text = CStr(Jitu_Kai)
        BindingSource_N_SITAUKE.EndEdit()

    End Sub


    Private Sub Button_Uke_Kei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Uke_Kei.Click
        Uke_Kei()
    End Sub

    ''' <summary>
    ''' A left press on a data row selects it and moves BindingSource_B_Move to the record whose ID
    ''' equals the row's YBI_ID. It then starts a copy drag carrying text shaped as 備品||code|number,
    ''' where the second field is always empty.
    ''' </summary>
    Private Sub DataGridView_B_Move_CellMouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_B_Move.CellMouseDown
        If e.RowIndex >= 0 And e.Button = Windows.Forms.MouseButtons.Left Then
            DataGridView_B_Move.Rows(e.RowIndex).Selected = True
            BindingSource_B_Move.Position = BindingSource_B_Move.Find("ID", DataGridView_B_Move.Rows(e.RowIndex).Cells("YBI_ID").Value)

            Dim dataS As String
            dataS = "備品"
            dataS += "|"
            dataS += "|" & DataGridView_B_Move.Rows(e.RowIndex).Cells("BI_BIHIN_CODE").Value
            dataS += "|" & DataGridView_B_Move.Rows(e.RowIndex).Cells("BI_BIHIN_NO").Value

            Dim gg As DataGridView = CType(sender, DataGridView)
            gg.DoDragDrop(dataS, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the B_Move grid: it positions BindingSource_N_Other by YO_ID and
    ''' drags text shaped as その他||serial|name.
    ''' </summary>
    Private Sub DataGridView_Other_CellMouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_Other.CellMouseDown
        If e.RowIndex >= 0 And e.Button = Windows.Forms.MouseButtons.Left Then
            DataGridView_Other.Rows(e.RowIndex).Selected = True
            BindingSource_N_Other.Position = BindingSource_N_Other.Find("ID", DataGridView_Other.Rows(e.RowIndex).Cells("YO_ID").Value)

            Dim dataS As String
            dataS = "その他"
            dataS += "|"
            dataS += "|" & DataGridView_Other.Rows(e.RowIndex).Cells("NOTHER_SERIAL").Value
            dataS += "|" & DataGridView_Other.Rows(e.RowIndex).Cells("NOTHER_NAME1").Value

            Dim gg As DataGridView = CType(sender, DataGridView)
            gg.DoDragDrop(dataS, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Positions BindingSource_N_Other by the row's YBU_ID and drags text shaped as
    ''' 出来高||serial|name, again with an empty second field.
    ''' </summary>
    Private Sub DataGridView_N_BUAI_CellMouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_N_BUAI.CellMouseDown
        If e.RowIndex >= 0 And e.Button = Windows.Forms.MouseButtons.Left Then
            DataGridView_N_BUAI.Rows(e.RowIndex).Selected = True
            BindingSource_N_Other.Position = BindingSource_N_Other.Find("ID", DataGridView_N_BUAI.Rows(e.RowIndex).Cells("YBU_ID").Value)

            Dim dataS As String
            dataS = "出来高"
            dataS += "|"
            dataS += "|" & DataGridView_N_BUAI.Rows(e.RowIndex).Cells("BUAI_SERIAL").Value
            dataS += "|" & DataGridView_N_BUAI.Rows(e.RowIndex).Cells("BUAI_NAME1").Value

            Dim gg As DataGridView = CType(sender, DataGridView)
            gg.DoDragDrop(dataS, DragDropEffects.Copy)
        End If
    End Sub

End Class
