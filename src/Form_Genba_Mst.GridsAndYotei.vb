' Keeps the site master form's secondary views in step with the site and trading-partner codes.
' Filter_Cng is the central refresh: it reloads the result, unit-price, schedule and work grids
' through their table adapters and rebuilds the three contact drop-downs. It runs whenever either
' code box changes and after each save or insert in this file. Each grid refresh refills its table
' for the current site code, then rebuilds its BindingSource filter from the form's selectors, so
' filters never build up across calls. Schedule rows are written as SQL text through
' Access_Execute and Access_Commit, while grid edits go back through the adapters' Update. New_Add
' adds a site row and locks the form with Bottun_Look, and Bottun_Ok reverses that lock.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class Form_Genba_Mst
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the scheduled-day table for the site over the chosen date span and narrows it
    ''' through BindingSource_NITEI_MST. It then counts and totals the rows left visible in
    ''' DataGridView_NITEI_VIEW. Nothing happens until both span boxes hold text, so clearing either
    ''' one leaves the grid and totals as they were.
    ''' </summary>
    Sub Keltuka_Grid_Reflesh()

        Dim T_Comp As String = TextBox_Torihiki_Code.Text
        Dim G_Comp As String = TextBox_Genba_Code.Text

        If TextBox_YO_Start.Text = "" Or TextBox_YO_End.Text = "" Then Exit Sub

        Dim ST_Date As String = TextBox_YO_Start.Text
        Dim ED_Date As String = TextBox_YO_End.Text

        ' The end day is moved one day later before it is handed to FillByGcodeDayDay, so the span
        ' passed on reaches past the chosen last day; an end on the 31st of a month is sent as the
        ' 1st of the next month.
        ED_Date = DateAdd("d", +1, CDate(ED_Date))


        If (ST_Date <> "") And (ED_Date <> "") Then
            If (ST_Date <= ED_Date) Then
                Me.TableAdapter_NITEI_MST.FillByGcodeDayDay(Me.PriviVexDataSet1.NITEI_MST, G_Comp, ST_Date, ED_Date)
            End If
        End If

        ' The filter is assigned here rather than appended, so every call starts from the
        ' active-row base condition and the optional clauses below never pile up from earlier
        ' calls.
        BindingSource_NITEI_MST.Filter = "History_Flg='0' And NITEI_CODE IS NOT NULL And NITEI_CODE <> ''"

        Dim D_KUBUN As String = ComboBox_Y_Day_Kubun.Text

        If D_KUBUN <> "" Then
            ' The day class narrows the rows only when one is picked; an empty combo keeps all
            ' classes.
            BindingSource_NITEI_MST.Filter += " And N_DAY_CLASS = '" + ComboBox_Y_Day_Kubun.Text + "'"
        End If

        If CheckBox_Y_Genba.Checked = True Then
            ' Each ticked box hides rows whose end flag is set, by comparing against the text
            ' False.
            BindingSource_NITEI_MST.Filter += " And GENBA_END_FLG = 'False'"
        End If

        If CheckBox_Y_Sime.Checked = True Then
            BindingSource_NITEI_MST.Filter += " And TORIHIKI_END_FLG = 'False'"
        End If

        ' Read after the filter is set, so the count and the sums below cover only the rows that
        ' pass it.
        TextBox_K_CNT.Text = DataGridView_NITEI_VIEW.RowCount

        TextBox_JITU_URI.Text = ""
        TextBox_JITU_KAI.Text = ""
        TextBox_JITU_KEI.Text = ""
        Dim SE_KIN As Double
        Dim SI_KIN As Double
        Dim I As Integer

        ' Empty money cells are skipped instead of being converted. Example: billed 5000 and 2000
        ' with paid 3000 gives sales 7000, purchases 3000 and margin 4000.
        For I = 0 To DataGridView_NITEI_VIEW.RowCount - 1
            If Not IsDBNull(DataGridView_NITEI_VIEW.Rows(I).Cells("SEIKYU_KINGAKU").Value) Then SE_KIN += CDbl(DataGridView_NITEI_VIEW.Rows(I).Cells("SEIKYU_KINGAKU").Value)
            If Not IsDBNull(DataGridView_NITEI_VIEW.Rows(I).Cells("SIHARAI_KINGAKU").Value) Then SI_KIN += CDbl(DataGridView_NITEI_VIEW.Rows(I).Cells("SIHARAI_KINGAKU").Value)
        Next

        ' A total of zero leaves its box blank, while the margin is shown when either total is
        ' non-zero; billed 0 and paid 3000 show only purchases 3000 and margin -3000.
        If SE_KIN <> 0 Then TextBox_JITU_URI.Text = SE_KIN
        If SI_KIN <> 0 Then TextBox_JITU_KAI.Text = SI_KIN
        If SE_KIN <> 0 Or SI_KIN <> 0 Then TextBox_JITU_KEI.Text = SE_KIN - SI_KIN

    End Sub

    ''' <summary>
    ''' Fills the start and end span boxes from the selected range mode, then refreshes the result
    ''' grid. Both ends default to today, taken as the first ten characters of Now's text form. They
    ''' stay at today when no mode matches, or when a month mode's closing day is neither empty, 末日,
    ''' nor numeric.
    ''' </summary>
    Private Sub Button_Y_Day_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Y_Day_Set.Click
        Dim r_st_day As String = Mid(Now, 1, 10)
        Dim r_ed_day As String = Mid(Now, 1, 10)
        Dim w_month As String = ""
        Dim wstg1 As String
        Dim Nengetu As String

        If RadioButton_SEL_KIKAN.Checked = True Then
            r_st_day = Mid(DateTimePicker_K_ST.Value, 1, 10)
            r_ed_day = Mid(DateTimePicker_K_ED.Value, 1, 10)
        ElseIf RadioButton_SEL_Tuki.Checked = True Or RadioButton_SEL_SYA1.Checked = True _
            Or RadioButton_SEL_SYA2.Checked = True Or RadioButton_SEL_SYA3.Checked = True Then
            ' The month modes need a year-month; without one a message is shown, the boxes are
            ' left untouched and no refresh runs.
            If ComboBox_Y_Month.Text = "" Then
                MsgBox("年月が未設定です。")
                Exit Sub
            End If

            Nengetu = ComboBox_Y_Month.Text

            ' The closing day comes from the combo tied to the checked mode; if more than one were
            ' checked, the later line would win.
            If RadioButton_SEL_Tuki.Checked = True Then w_month = ComboBox_Y_Simebi.Text

            If RadioButton_SEL_SYA1.Checked = True Then w_month = ComboBox_Sime_G1.Text

            If RadioButton_SEL_SYA2.Checked = True Then w_month = ComboBox_Sime_G2.Text

            If RadioButton_SEL_SYA3.Checked = True Then w_month = ComboBox_Sime_G3.Text

            ' Empty or 末日 means the calendar month: take the first day, add one month, then
            ' subtract one day, so a February month runs from the 1st to the 28th or 29th.
            If w_month = "" Or w_month = "末日" Then
                r_st_day = Nengetu + "/01"
                r_ed_day = DateAdd("m", +1, CDate(r_st_day))
                r_ed_day = DateAdd("d", -1, CDate(r_ed_day))

            ElseIf IsNumeric(w_month) = True Then
                ' A numeric closing day gives a span that ends on the closing date Sime_Day_Get
                ' returns for this month and starts the day after the one it returns for the month
                ' before. If it returns the 20th each time, the span runs from the 21st of the
                ' previous month to the 20th of this one.
                wstg1 = Sime_Day_Get(CDate(Nengetu + "/01"), w_month)
                r_st_day = Sime_Day_Get(DateAdd("m", -1, CDate(wstg1)), w_month)
                r_st_day = DateAdd("d", +1, CDate(r_st_day))
                r_ed_day = wstg1

            End If


        End If

        ' Both values are cut to ten characters, the same length used for today's default above.
        Me.TextBox_YO_Start.Text = Mid(r_st_day, 1, 10)
        Me.TextBox_YO_End.Text = Mid(r_ed_day, 1, 10)

        Me.Keltuka_Grid_Reflesh()

    End Sub

    ''' <summary>
    ''' Changing the day class or either end-flag box re-runs the whole result refresh, including
    ''' its reload from the database.
    ''' </summary>
    Private Sub ComboBox_Y_Day_Kubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Y_Day_Kubun.SelectedIndexChanged
        Me.Keltuka_Grid_Reflesh()

    End Sub

    Private Sub CheckBox_Y_Genba_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Y_Genba.CheckedChanged
        Me.Keltuka_Grid_Reflesh()

    End Sub

    Private Sub CheckBox_Y_Sime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Y_Sime.CheckedChanged
        Me.Keltuka_Grid_Reflesh()

    End Sub

    ''' <summary>
    ''' Reloads the site's schedule-pattern rows and filters them to this site, adding the chosen
    ''' day class when one is picked. The filter is rebuilt on each call.
    ''' </summary>
    Sub Genba_Grid_Reflesh()

        Dim G_Comp As String = TextBox_Genba_Code.Text

        Me.TableAdapter_T_GENBA_YOTEI_S.FillByGcode(Me.PriviVexDataSet1.T_GENBA_YOTEI_S, G_Comp)
        BindingSource_G_YOTEI.Filter = "GENBA_CODE='" + G_Comp + "'"

        If ComboBox_Day_Kubun.Text <> "" Then
            BindingSource_G_YOTEI.Filter += " And GY_DAY_CLASS = '" + ComboBox_Day_Kubun.Text + "'"
        End If


    End Sub

    ''' <summary>
    ''' Loads the products of the chosen unit-price type and this site's product-usage rows, then
    ''' filters both by the selected parent tab. The unit-price filter starts empty, and the product
    ''' filter keeps only rows with HISTORY_FLG 0.
    ''' </summary>
    Sub Tanka_Grid_Reflesh()
        Dim G_Comp As String = TextBox_Genba_Code.Text

        Me.TableAdapter_J_SYOHIN_MST.FillBy_Type(Me.PriviVexDataSet1.J_SYOHIN_MST, ComboBox_Tanka_Type.Text)

        Me.TableAdapter_J_SYOHIN_USE.FillByOyaCode(Me.PriviVexDataSet1.J_SYOHIN_USE, G_Comp)


        'タブの選択を変更した時の処理
        BindingSource_Tanka.Filter = ""
        BindingSource_SHO.Filter = "HISTORY_FLG='0'"
        If TabControl_Mny_Sel.SelectedIndex > 0 Then
            ' The tab condition is added to the base filters set just above; the first tab and the
            ' one titled 全て add nothing.
            If TabControl_Mny_Sel.SelectedTab.Text <> "全て" Then
                BindingSource_Tanka.Filter = "OYA='" + TabControl_Mny_Sel.SelectedTab.Text + "'"
                BindingSource_SHO.Filter += " And OYA='" + TabControl_Mny_Sel.SelectedTab.Text + "'"
            End If
        End If

    End Sub

    Private Sub TabControl_Tan_Sel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl_Mny_Sel.SelectedIndexChanged
        'タブの選択を変更した時の処理
        Me.Tanka_Grid_Reflesh()
    End Sub

    Private Sub ComboBox_Tanka_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Tanka_Type.SelectedIndexChanged
        Me.Tanka_Grid_Reflesh()
    End Sub

    Private Sub Sagyo_Sel_Grid_Reflesh()
        Dim G_Comp As String = TextBox_Genba_Code.Text
        ' Loads the site's work-item rows with no filter applied.
        Me.TableAdapter_GENBA_SYOHIN.FillBy_gCode(Me.PriviVexDataSet1.T_GENBA_SYOHIN, G_Comp)
    End Sub

    ''' <summary>
    ''' Returns at once while FilePath is empty, so nothing loads before it is set. Otherwise it
    ''' refreshes the four grids in turn, refills the contact combos and enables the editing areas
    ''' only when a site code exists.
    ''' </summary>
    Private Sub Filter_Cng()

        If FilePath = "" Then Exit Sub

        Dim T_Comp As String = TextBox_Torihiki_Code.Text
        Dim G_Comp As String = TextBox_Genba_Code.Text

        Keltuka_Grid_Reflesh()

        Tanka_Grid_Reflesh()

        Genba_Grid_Reflesh()

        Sagyo_Sel_Grid_Reflesh()

        ' The three contact combos are cleared first, so a blank trading-partner code leaves them
        ' empty and repeated refreshes add no duplicates.
        ComboBox_Tantou1.Items.Clear()
        ComboBox_Tantou2.Items.Clear()
        ComboBox_Tantou3.Items.Clear()

        Dim wstg1 As String

        If T_Comp <> "" Then
            wstg1 = Module_PRIVIVEX.BM_User_PuruListGET(T_Comp)

            ' The list comes back as names separated by CRLF. Blank pieces, such as the one after
            ' a trailing line break, are skipped, and each name goes into all three combos.
            Dim W_Itmes() = Split(wstg1, vbCrLf)  'Vb6対応

            'データセットからコンボボックスへデータセット
            For I = 0 To W_Itmes.Length - 1
                If W_Itmes(I) <> "" Then
                    ComboBox_Tantou1.Items.Add(W_Itmes(I))
                    ComboBox_Tantou2.Items.Add(W_Itmes(I))
                    ComboBox_Tantou3.Items.Add(W_Itmes(I))
                End If
            Next
        End If

        ' Without a site code, the header panel and data tabs are disabled.
        If G_Comp = "" Then

            Panel_Head.Enabled = False
            TabControl_Gen_Data.Enabled = False
        Else
            Panel_Head.Enabled = True
            TabControl_Gen_Data.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Both code boxes end here, so each keystroke in either one, and the code New_Add writes, runs
    ''' the full Filter_Cng reload.
    ''' </summary>
    Private Sub TextBox_Genba_Code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Genba_Code.TextChanged, TextBox_Torihiki_Code.TextChanged
        Filter_Cng()

    End Sub


    ''' <summary>
    ''' Picking a day class first fills the start and end time combos with that class's times from
    ''' BW_DaySel_TimeStatusGET (S for start, E for end), then reloads; an empty class keeps the
    ''' current times.
    ''' </summary>
    Private Sub ComboBox_Day_Kubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Day_Kubun.SelectedIndexChanged
        Dim wstg1 As String = ComboBox_Day_Kubun.Text

        If wstg1 <> "" Then
            ComboBox_YO_TimeS.Text = BW_DaySel_TimeStatusGET(wstg1, "S")
            ComboBox_YO_TimeE.Text = BW_DaySel_TimeStatusGET(wstg1, "E")
        End If

        Filter_Cng()

    End Sub

    Private Sub MonthCalendar_ST_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs)
        Filter_Cng()

    End Sub

    Private Sub MonthCalendar_Ed_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs)
        Filter_Cng()

    End Sub

    ''' <summary>
    ''' Does the same full reload as Filter_Cng.
    ''' </summary>
    Sub Yotei_Grid_Reflesh()
        Filter_Cng()


    End Sub


    Private Sub RadioButton_Day_Sitei_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Day_Sitei.CheckedChanged
        ComboBox_Day_Sitei1.Enabled = RadioButton_Day_Sitei.Checked

    End Sub

    ''' <summary>
    ''' Looks up the reading and mobile number of the chosen contact for the current trading
    ''' partner. Single quotes in both values are doubled before they go into the SQL text, and the
    ''' query runs once per column through BW_SQL_TextGET.
    ''' </summary>
    Private Sub ComboBox_Tantou1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Tantou1.SelectedIndexChanged
        Dim T_Comp As String = TextBox_Torihiki_Code.Text.Replace("'", "''")
        Dim tantou As String = ComboBox_Tantou1.Text.Replace("'", "''")
        Dim wstg1 As String

        wstg1 = "Select TANTOU_FURI,TANTOU_KEITAI FROM T_TANTOU WHERE History_Flg='0'"
        wstg1 += " And TORIHIKI_CODE='" + T_Comp + "' And TANTOU_NAME='" + tantou + "'"

        TextBox_Tantou1_Furi.Text = BW_SQL_TextGET(wstg1, "TANTOU_FURI")
        TextBox_Tantou1_Tel.Text = BW_SQL_TextGET(wstg1, "TANTOU_KEITAI")

    End Sub

    ''' <summary>
    ''' Same lookup as for the first contact, feeding the second contact's boxes.
    ''' </summary>
    Private Sub ComboBox_Tantou2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Tantou2.SelectedIndexChanged
        Dim T_Comp As String = TextBox_Torihiki_Code.Text.Replace("'", "''")
        Dim tantou As String = ComboBox_Tantou2.Text.Replace("'", "''")
        Dim wstg1 As String

        wstg1 = "Select TANTOU_FURI,TANTOU_KEITAI FROM T_TANTOU WHERE History_Flg='0'"
        wstg1 += " And TORIHIKI_CODE='" + T_Comp + "' And TANTOU_NAME='" + tantou + "'"

        TextBox_Tantou2_Furi.Text = BW_SQL_TextGET(wstg1, "TANTOU_FURI")
        TextBox_Tantou2_Tel.Text = BW_SQL_TextGET(wstg1, "TANTOU_KEITAI")

    End Sub

    ''' <summary>
    ''' Same lookup again, feeding the third contact's boxes.
    ''' </summary>
    Private Sub ComboBox_Tantou3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Tantou3.SelectedIndexChanged
        Dim T_Comp As String = TextBox_Torihiki_Code.Text.Replace("'", "''")
        Dim tantou As String = ComboBox_Tantou3.Text.Replace("'", "''")
        Dim wstg1 As String

        wstg1 = "Select TANTOU_FURI,TANTOU_KEITAI FROM T_TANTOU WHERE History_Flg='0'"
        wstg1 += " And TORIHIKI_CODE='" + T_Comp + "' And TANTOU_NAME='" + tantou + "'"

        TextBox_Tantou3_Furi.Text = BW_SQL_TextGET(wstg1, "TANTOU_FURI")
        TextBox_Tantou3_Tel.Text = BW_SQL_TextGET(wstg1, "TANTOU_KEITAI")

    End Sub

    ''' <summary>
    ''' Opens a new web child window of Form_Main on the text in TextBox_Zahyou, or warns when that
    ''' box is empty. Each click makes a new window and replaces the one held in
    ''' Form_Main.MDIChildWeb.
    ''' </summary>
    Private Sub Button_Map_View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If TextBox_Zahyou.Text <> "" Then
            Form_Main.MDIChildWeb = New Form_WEB_VIEW
            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()
            Form_Main.MDIChildWeb.WebBrowser1.Navigate(TextBox_Zahyou.Text)
        Else
            MsgBox("座標データが登録されていません")
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the handler above; this is the one bound to Button_Map_View.Click.
    ''' </summary>
    Private Sub Button_Map_View_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View.Click

        If TextBox_Zahyou.Text <> "" Then
            Form_Main.MDIChildWeb = New Form_WEB_VIEW
            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()
            Form_Main.MDIChildWeb.WebBrowser1.Navigate(TextBox_Zahyou.Text)
        Else
            MsgBox("座標データが登録されていません")
        End If

    End Sub

    Private Sub Button_Map_View2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View2.Click

        If TextBox_Jyusho1.Text <> "" Then
            ' The address is percent-encoded with Uri.EscapeDataString before it goes into the map
            ' search query, so spaces and Japanese text pass through intact; for example, a space
            ' becomes %20.
            Dim spstring As String = "http://map.goo.ne.jp/search.php?MT=" + Uri.EscapeDataString(TextBox_Jyusho1.Text) + "&sw=0&from=web"
            Form_Main.MDIChildWeb = New Form_WEB_VIEW
            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()
            Form_Main.MDIChildWeb.WebBrowser1.Navigate(spstring)
        Else
            MsgBox("住所が登録されていません")
        End If

    End Sub


    Private Sub Button_Kaisya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Kaisya.Click
        ' 現場 is stored in the shared Form_Main.TSel_MOTO_F field before the trading-partner
        ' selection form opens as an MDI child.
        Form_Main.TSel_MOTO_F = "現場"
        Dim Form As New Form_N_Torihiki_Sel
        Form.MdiParent = Form_Main
        Form.Show()
        Form.Activate()

    End Sub

    ''' <summary>
    ''' Creates schedule-pattern rows for the site, either one per weekday or one for a picked day.
    ''' A mode, both codes and a day class must be set first, and each missing input stops the
    ''' method with a message before anything is written.
    ''' </summary>
    Private Sub Button_Yotei_Make_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yotei_Make.Click
        Dim i As Integer
        Dim w_youbi As String = ""
        Dim wstg1 As String = ""

        If (RadioButton_Day_Sitei.Checked = False) And (RadioButtonYoubi_Sitei.Checked = False) Then
            MsgBox("指定エラー！")
            Exit Sub
        End If

        If TextBox_Torihiki_Code.Text = "" Then
            MsgBox("コード1設定エラー！")
            Exit Sub
        End If

        If TextBox_Genba_Code.Text = "" Then
            MsgBox("コード2設定エラー！")
            Exit Sub
        End If

        ' Quotes are doubled once here, because the day class is pasted into several SQL strings
        ' below.
        Dim d_kubun As String = ComboBox_Day_Kubun.Text.Replace("'", "''")

        If d_kubun = "" Then
            MsgBox("日付区分が選択されていません！")
            Exit Sub
        End If

        If RadioButton_Day_Sitei.Checked = True And ComboBox_Day_Sitei1.Text = "" Then
            MsgBox("日付が選択されていません！")
            Exit Sub
        End If


        Dim T_Comp As String = TextBox_Torihiki_Code.Text
        Dim G_Comp As String = TextBox_Genba_Code.Text.Replace("'", "''")

        If RadioButtonYoubi_Sitei.Checked = True Then
            ' The weekday names come from the list stored under 曜日, one per line.
            Dim W_List As String = BW_PuruS_ListGET("曜日")

            Dim W_Itmes() = Split(W_List, vbCrLf)  'Vb6対応

            For i = 0 To W_Itmes.Length - 1
                If W_Itmes(i) <> "" Then


                    ' A weekday row is inserted only when no active row exists for this site,
                    ' weekday and day class, so pressing the button again adds nothing for
                    ' weekdays already present.
                    wstg1 = "SELECT COUNT(*) From T_GENBA_YOTEI_S WHERE History_Flg='0' And Division_Flg='0'"
                    wstg1 += " And GENBA_CODE='" + G_Comp + "'"
                    wstg1 += " And GY_YOUBI='" + W_Itmes(i) + "'"
                    wstg1 += " And GY_DAY_CLASS='" + d_kubun + "'"
                    subReader = Access_Execute_Sub(wstg1)
                    subReader.Read()
                    If subReader(0) = 0 Then
                        wstg1 = "INSERT INTO T_GENBA_YOTEI_S ("
                        wstg1 += "GENBA_CODE,"
                        wstg1 += "HISTORY_FLG,"
                        wstg1 += "DIVISION_FLG,"
                        wstg1 += "ENTRY_DAY,"
                        wstg1 += "GY_YOUBI,"
                        wstg1 += "GY_DAY_CLASS,"
                        wstg1 += "GY_YOTEI_FLG1,"
                        wstg1 += "VIEW_ORDER1,"
                        wstg1 += "GY_TIME_START,"
                        wstg1 += "GY_TIME_END"
                        wstg1 += ") VALUES ("
                        wstg1 += "'" + G_Comp + "',"
                        wstg1 += "'" + "0" + "',"
                        wstg1 += "'" + "0" + "',"
                        ' ENTRY_DAY is written as a #...# date literal built from Now's text form.
                        wstg1 += "#" + Now + "#,"
                        wstg1 += "'" + W_Itmes(i) + "',"
                        wstg1 += "'" + d_kubun + "',"
                        ' The checkbox's Boolean is concatenated without quotes, giving True or
                        ' False in the SQL.
                        wstg1 += CheckBox_Kadou_First_Set.Checked & ","
                        ' VIEW_ORDER1 takes the weekday's position in the list, so the first
                        ' weekday gets 0.
                        wstg1 += "'" + CStr(i) + "',"
                        wstg1 += "'" + ComboBox_YO_TimeS.Text.Replace("'", "''") + "',"
                        wstg1 += "'" + ComboBox_YO_TimeE.Text.Replace("'", "''") + "'"
                        wstg1 += ")"
                        Access_Execute(wstg1)

                    End If
                    ' The reader is closed and the work committed once per weekday, whether or not
                    ' a row was inserted.
                    subReader.Close()
                    Access_Commit()

                End If

            Next

        ElseIf RadioButton_Day_Sitei.Checked = True Then
            ' Day mode inserts one row with the chosen day text in GY_YOUBI and does not check for
            ' an existing row first. The loop counter is never set in this branch, so VIEW_ORDER1
            ' receives 0.
            wstg1 = "INSERT INTO T_GENBA_YOTEI_S ("
            wstg1 += "GENBA_CODE,"
            wstg1 += "HISTORY_FLG,"
            wstg1 += "DIVISION_FLG,"
            wstg1 += "ENTRY_DAY,"
            wstg1 += "GY_YOUBI,"
            wstg1 += "GY_DAY_CLASS,"
            wstg1 += "GY_YOTEI_FLG1,"
            wstg1 += "VIEW_ORDER1,"
            wstg1 += "GY_TIME_START,"
            wstg1 += "GY_TIME_END"
            wstg1 += ") VALUES ("
            wstg1 += "'" + G_Comp + "',"
            wstg1 += "'" + "0" + "',"
            wstg1 += "'" + "0" + "',"
            wstg1 += "#" + Now + "#,"
            wstg1 += "'" + ComboBox_Day_Sitei1.Text.Replace("'", "''") + "',"
            wstg1 += "'" + d_kubun + "',"
            wstg1 += CheckBox_Kadou_First_Set.Checked & ","
            wstg1 += "'" + CStr(i) + "',"
            wstg1 += "'" + ComboBox_YO_TimeS.Text.Replace("'", "''") + "',"
            wstg1 += "'" + ComboBox_YO_TimeE.Text.Replace("'", "''") + "'"
            wstg1 += ")"
            Access_Execute(wstg1)
            Access_Commit()
        End If

        Filter_Cng()

    End Sub

    ''' <summary>
    ''' Saves the edited schedule-pattern rows after an OK/Cancel confirmation; nothing happens
    ''' without a site code.
    ''' </summary>
    Private Sub Button_Yotei_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yotei_Write.Click
        Dim G_Comp As String = TextBox_Genba_Code.Text


        If G_Comp = "" Then Exit Sub

        If MsgBox("予定日を保存します、よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            ' EndEdit pushes the grid's pending edit into the table first, so a cell still being
            ' edited is included in the Update.
            BindingSource_G_YOTEI.EndEdit()
            TableAdapter_T_GENBA_YOTEI_S.Update(PriviVexDataSet1.T_GENBA_YOTEI_S)

            Filter_Cng()


        End If

    End Sub

    Private Sub Button_TYPE_COPY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TYPE_COPY.Click

        ' Passes two empty arguments and the site code to BW_Tanka_ADD, then reloads so the added
        ' unit prices appear.
        BW_Tanka_ADD("", "", TextBox_Genba_Code.Text)

        Filter_Cng()
    End Sub

    Private Sub Button_T_UP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_T_UP.Click
        ' Writes the changed product-usage rows back, then reloads every grid before showing the
        ' confirmation.
        TableAdapter_J_SYOHIN_USE.Update(PriviVexDataSet1.J_SYOHIN_USE)

        Filter_Cng()

        MsgBox("商品単価を登録しました")


    End Sub


    ''' <summary>
    ''' Locks selection, grids, add/delete and navigation after New_Add, leaving only the
    ''' trading-partner button usable; Bottun_Ok sets each of these controls to the opposite state.
    ''' </summary>
    Private Sub Bottun_Look()
        Panel_Sel.Enabled = False
        TabControl_Sel.Enabled = False
        DataGridView_GENBA.Enabled = False
        Button_Add.Enabled = False
        Button_Del.Enabled = False
        Panel_Yotei.Enabled = False
        Panel_Tanka.Enabled = False
        BindingNavigator_Gen.Enabled = False
        Button_Kaisya.Enabled = True

    End Sub

    Private Sub Bottun_Ok()
        Panel_Sel.Enabled = True
        TabControl_Sel.Enabled = True
        DataGridView_GENBA.Enabled = True
        Button_Add.Enabled = True
        Button_Del.Enabled = True
        Panel_Yotei.Enabled = True
        Panel_Tanka.Enabled = True
        BindingNavigator_Gen.Enabled = True
        Button_Kaisya.Enabled = False

    End Sub

    ''' <summary>
    ''' Adds a blank site row through BindingSource_Genba, marks it active and undivided, assigns
    ''' the next site code, then locks the form with Bottun_Look.
    ''' </summary>
    Public Sub New_Add()
        Dim wstg1 As String
        Dim wint1 As Integer

        'データセットへデータセット
        BindingSource_Genba.AddNew()

        DataGridView_GENBA.CurrentRow.Cells("G_History_FLG").Value = "0"
        DataGridView_GENBA.CurrentRow.Cells("G_DIVISION_FLG").Value = "0"

        ' The prefix is G plus the two characters of Now at positions 3-4. Characters 4 to 7 of
        ' the highest existing code (after G and the year) are read as the running number, e.g.
        ' 0012 gives 12 and the new code is made from 13.
        wstg1 = Last_Num_Get("T_GENBA", "GENBA_CODE", "G" + Mid(Now, 3, 2))
        wint1 = CInt(Mid(wstg1, 4, 4))

        ' Setting the code box fires its TextChanged handler, so Filter_Cng reloads the grids for
        ' the new code before the form is locked.
        TextBox_Genba_Code.Text = Serial_Make("G", wint1 + 1)
        DataGridView_GENBA.Invalidate()

        Bottun_Look()

    End Sub

    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click
        Me.New_Add()

    End Sub

End Class
