' Drives the employee master screen, which lists employees and shows each one's schedule days and
' work records. On load it fills the datasets and builds every picker from CRLF-separated lists.
' It also sets the shared date range in TextBox_YO_Start/TextBox_YO_End to today. Mst_Filter_Cng
' rebuilds the employee list filter from the kana tab and the show-all box and reloads the photo.
' A change of employee code runs Filter_Cng, which refreshes the schedule grid and the work-record
' grid; both read the shared date range and day class. Button_Y_Day_Set recomputes that range, and
' Button_Yotei_Add inserts schedule rows by SQL for it.
Partial Public Class Form_SYAIN
    Inherits System.Windows.Forms.Form

    Private Sub Form_SYAIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Employee rows are loaded before WIN_LOAD runs, and the product master is limited to type
        ' "A".
        Me.TableAdapter_J_SYAIN.Fill(Me.PriviVexDataSet1.J_SYAIN)
        Me.TableAdapter_J_SYOHIN_MST.FillBy_Type(Me.PriviVexDataSet1.J_SYOHIN_MST, "A")

        Call WIN_LOAD(Me)

        Dim wSTR As String
        Dim wARY() As String
        Dim ii As Integer

        '社員マスタフィルタ
        BindingSource_SYA.Filter = "HISTORY_FLG='0'"

        '稼動開始予定稼動区分
        FS_KadouKubun_CheckedListBox.Items.Clear()
        ' Each list helper returns items joined by CRLF, and blank pieces are skipped. For
        ' example, "A" CRLF "B" CRLF splits into "A", "B" and "", so two items are added.
        wSTR = BW_ST_PuruS_ListGET("SYAIN", "")
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then FS_KadouKubun_CheckedListBox.Items.Add(wARY(ii))
        Next

        '日付区分
        ComboBox_Y_Day_Kubun.Items.Clear()
        ' The leading blank item lets the day class be left unset. The grid refreshes then apply
        ' no day-class filter, and Button_Yotei_Add refuses to run.
        ComboBox_Y_Day_Kubun.Items.Add("")
        wSTR = BW_DaySel_PuruS_ListGET()
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then ComboBox_Y_Day_Kubun.Items.Add(wARY(ii))
        Next

        '稼動ステータス
        ComboBox_Kadou_St.Items.Clear()
        wSTR = BW_PuruB_ListGET("稼動ステータス")
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then ComboBox_Kadou_St.Items.Add(wARY(ii))
        Next

        '敬称マスタ
        ComboBox_Keisyou.Items.Clear()
        wSTR = BW_PuruB_ListGET("敬称")
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then ComboBox_Keisyou.Items.Add(wARY(ii))
        Next

        '入社区分
        ComboBox_Nyusya.Items.Clear()
        wSTR = BW_PuruB_ListGET("入社区分")
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then ComboBox_Nyusya.Items.Add(wARY(ii))
        Next

        'BLAD_PH
        ComboBox_BLAD_PH.Items.Clear()
        wSTR = BW_PuruB_ListGET("血液型_PH")
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then ComboBox_BLAD_PH.Items.Add(wARY(ii))
        Next

        'BLAD_AB
        ComboBox_BLAD_AB.Items.Clear()
        wSTR = BW_PuruB_ListGET("血液型_AB")
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then ComboBox_BLAD_AB.Items.Add(wARY(ii))
        Next

        '予定日関連-------------------------------------
        '締め日
        ComboBox_Y_Simebi.Items.Clear()
        ' A blank closing day is handled like "末日" in Button_Y_Day_Set and gives a whole calendar
        ' month.
        ComboBox_Y_Simebi.Items.Add("")
        wSTR = BW_PuruB_ListGET("閉日2")
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then ComboBox_Y_Simebi.Items.Add(wARY(ii))
        Next

        'コンボボックス初期化（年月）
        ComboBox_Y_Month.Items.Clear()
        wSTR = PuruDataGet_YearMonth()
        wARY = Split(wSTR, vbCrLf)
        For ii = 0 To wARY.Length - 1
            If wARY(ii) <> "" Then ComboBox_Y_Month.Items.Add(wARY(ii))
        Next

        ' The first seven characters of the current date-time text are the year and month when the
        ' date is formatted year-first.
        ComboBox_Y_Month.Text = Mid(Now, 1, 7)

        'システム日付の設定（当月）
        TextBox_YO_Start.Text = Mid(Now(), 1, 10)
        TextBox_YO_End.Text = Mid(Now(), 1, 10)

        ' TabPages.Item(key) looks the pages up by their Name, and both pages are dropped from the
        ' detail tab control.
        TabControl_F_SYAIN_DATA.TabPages.Remove(TabControl_F_SYAIN_DATA.TabPages.Item("社員ｽｷﾙ"))
        TabControl_F_SYAIN_DATA.TabPages.Remove(TabControl_F_SYAIN_DATA.TabPages.Item("家族"))

        GroupBox_Status.Visible = False
    End Sub
    ''' <summary>
    ''' Rebuilds the employee list filter from the selected kana tab and the show-all checkbox, then
    ''' reloads the photo for the current row. It runs after every position change, so moving
    ''' between employees also swaps the picture.
    ''' </summary>
    Private Sub Mst_Filter_Cng()
        Dim wPuru_SEL As String = TabControl_Sel.SelectedTab.Text
        Dim wPuru_SEL_R As String = ""

        ' The caption of the next tab is the exclusive upper bound of the kana range. The tabs
        ' must therefore run in ascending kana order, and every tab except "AB" needs a tab after
        ' it.
        If wPuru_SEL <> "AB" Then
            wPuru_SEL_R = TabControl_Sel.TabPages(TabControl_Sel.SelectedIndex + 1).Text
        End If

        Dim wFilter As String = "History_Flg='0'"
        ' "全て" keeps only the history condition.
        If wPuru_SEL = "全て" Then
            wFilter &= ""
        ElseIf wPuru_SEL = "ワ" Then
            ' "ワ" is the last kana group, so it has no upper bound.
            wFilter &= " And SYAIN_FURI >= 'ワ'"
        ElseIf wPuru_SEL = "AB" Then
            ' The "AB" range runs from 'a' up to just before 'あ', which catches readings stored in
            ' Latin letters.
            wFilter &= " And SYAIN_FURI >= 'a' And SYAIN_FURI < 'あ'"

        ElseIf wPuru_SEL <> "" Then
            ' For example, a "カ" tab followed by a "サ" tab gives SYAIN_FURI >= 'カ' And SYAIN_FURI
            ' < 'サ'.
            wFilter &= " And SYAIN_FURI >= '" & wPuru_SEL & "' And SYAIN_FURI < '" & wPuru_SEL_R & "'"
        End If
        ' When the show-all box is unchecked, only rows with Division_Flg='0' are listed.
        If CheckBox_List_All.Checked = False Then wFilter &= " And Division_Flg='0'"
        BindingSource_SYA.Filter = wFilter


        Dim Txt_Name As String
        Dim Txt_Path As String
        Txt_Name = TextBox_File_Name.Text
        ' NOTHING.jpg is used when the file name is blank or the file is not in FilePath.
        Txt_Path = FilePath & "NOTHING.jpg"
        If TextBox_File_Name.Text <> "" Then
            If My.Computer.FileSystem.FileExists(FilePath & Txt_Name) = True Then Txt_Path = FilePath & Txt_Name
        End If

        Dim Image1 As System.Drawing.Bitmap
        ' A Bitmap loaded from a file keeps that file open. Copying it and disposing the source
        ' inside Using releases the file, so it can be replaced later.
        Using wSrc As New System.Drawing.Bitmap(Txt_Path)
            Image1 = New System.Drawing.Bitmap(wSrc)
        End Using
        ' The new image is assigned before the old one is disposed, so the PictureBox never shows
        ' a disposed image and the old GDI+ resources are freed.
        Dim wOldImage As System.Drawing.Image = PictureBox_Sya.Image
        PictureBox_Sya.Image = CType(Image1, System.Drawing.Image)
        If wOldImage IsNot Nothing Then wOldImage.Dispose()


    End Sub
    Private Sub BindingSource_SYA_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource_SYA.PositionChanged
        Mst_Filter_Cng()
    End Sub

    Private Sub TabControl_F_SYAIN_NAME_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_Sel.Click
        Mst_Filter_Cng()
    End Sub

    Private Sub CheckBox_List_All_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_List_All.CheckedChanged
        Mst_Filter_Cng()
    End Sub
    ''' <summary>
    ''' Reloads both grids for the code now in the text box. The header panel and detail tabs are
    ''' disabled while no employee code is present.
    ''' </summary>
    Private Sub Filter_Cng()
        Dim Cd_f As String = TextBox_SYain_Code.Text

        Call Yotei_Grid_Reflesh()
        Call Keltuka_Grid_Reflesh()

        If Cd_f = "" Then
            Panel_Head.Enabled = False
            TabControl_F_SYAIN_DATA.Enabled = False
        Else
            Panel_Head.Enabled = True
            TabControl_F_SYAIN_DATA.Enabled = True
        End If
    End Sub
    Private Sub TextBox_SYain_Code_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_SYain_Code.TextChanged
        Call Filter_Cng()

    End Sub
    ''' <summary>
    ''' Reloads the company data, the schedule days, product use and usage details for the current
    ''' code and text date range. It then totals ME_GOUKEI into TextBox_Mei_Kei.
    ''' </summary>
    Public Sub Yotei_Grid_Reflesh()
        Dim MEI_KEI As Double
        Dim COde_F As String
        Dim DAY_F As String
        Dim DAy_T As String
        Dim CNT As Integer
        Dim ROW As Integer

        COde_F = TextBox_SYain_Code.Text

        '商社情報
        Me.TableAdapter_J_KAISYA.Fill(Me.PriviVexDataSet1.J_KAISYA)
        Me.BindingSource_Jisya.MoveFirst()

        '予定日
        DAY_F = TextBox_YO_Start.Text
        DAy_T = TextBox_YO_End.Text
        Me.TableAdapter_J_SYAIN_YOTEI.FillBy_sCodeDayDay(PriviVexDataSet1.J_SYAIN_YOTEI, COde_F, DAY_F, DAy_T)

        '予定日区分フィルター
        BindingSource_S_YOTEI.Filter = "HISTORY_FLG='0'"
        If ComboBox_Y_Day_Kubun.Text <> "" Then BindingSource_S_YOTEI.Filter = BindingSource_S_YOTEI.Filter & " And SY_DAY_CLASS = '" & ComboBox_Y_Day_Kubun.Text & "'"


        '商品使用
        Me.TableAdapter_J_SYOHIN_USE.FillByOyaCode(Me.PriviVexDataSet1.J_SYOHIN_USE, COde_F)
        '商品単価
        BindingSource_Tanka.Filter = "HISTORY_FLG='0'"

        '使用内容明細
        Me.TableAdapter_MEISAI.FillBy_mCode_DayDay(PriviVexDataSet1.N_MEISAI, COde_F, DAY_F, DAy_T)

        ' The total reads the grid rows as displayed and skips DBNull cells. For example, 1200,
        ' null and 300 give 1500.
        CNT = DataGridView_Meisai.RowCount
        For ROW = 0 To CNT - 1
            If IsDBNull(DataGridView_Meisai.Rows(ROW).Cells("ME_GOUKEI").Value) = False Then
                MEI_KEI = MEI_KEI + CDbl(DataGridView_Meisai.Rows(ROW).Cells("ME_GOUKEI").Value)
            End If
        Next
        TextBox_Mei_Kei.Text = CStr(MEI_KEI)
    End Sub
    Private Sub ComboBox_Month_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call Yotei_Grid_Reflesh()
    End Sub
    ''' <summary>
    ''' Loads the work-record view for the current code and date range, filters it, and shows the
    ''' row count plus sales, purchase and difference totals.
    ''' </summary>
    Public Sub Keltuka_Grid_Reflesh()
        Dim wCode As String
        Dim ROW As Integer
        Dim CNT As Integer
        Dim JITU_URI_F As Double
        Dim JITU_KAI_F As Double


        wCode = TextBox_SYain_Code.Text


        ' With either date blank, the method returns and the grid and totals keep their previous
        ' values.
        If TextBox_YO_Start.Text = "" Or TextBox_YO_End.Text = "" Then Exit Sub

        Dim DAY_F As String
        Dim DAY_T As String

        DAY_F = TextBox_YO_Start.Text
        DAY_T = TextBox_YO_End.Text

        ' The upper bound sent to the query is one day after the displayed end date.
        DAY_T = DateAdd("d", 1, CDate(DAY_T))


        If DAY_F <> "" And DAY_T <> "" Then
            If DAY_F <= DAY_T Then
                Me.TableAdapter_VIEW_NITEI_SYAIN_LIST.FillBy_sCodeDayDay(Me.PriviVexDataSet1.VIEW_NITEI_SYAIN_LIST, wCode, DAY_F, DAY_T)
            End If
        End If


        ' The filter is rebuilt from scratch, keeping only rows that have a NITEI_CODE.
        BindingSource_S_Yotei_List.Filter = "NITEI_CODE IS NOT NULL AND NITEI_CODE <> ''"

        'フィルター
        Dim day_kbn As String
        day_kbn = ComboBox_Y_Day_Kubun.Text
        If day_kbn <> "" Then BindingSource_S_Yotei_List.Filter = BindingSource_S_Yotei_List.Filter & " And SY_DAY_CLASS = '" & ComboBox_Y_Day_Kubun.Text & "'"
        ' The two checkboxes hide rows whose end flag or closing flag is already set.
        If CheckBox_Y_Genba.Checked = True Then BindingSource_S_Yotei_List.Filter = BindingSource_S_Yotei_List.Filter & " And SYAIN_END_FLG = 'False'"
        If CheckBox_Y_Sime.Checked = True Then BindingSource_S_Yotei_List.Filter = BindingSource_S_Yotei_List.Filter & " And SYAIN_SHIME_FLG = 'False'"


        ' The count and sums are taken after the filter is applied. Totals stay blank when zero;
        ' for example, sales 5000 and purchase 3000 show a difference of 2000, and if both are
        ' zero all three boxes stay blank.
        TextBox_K_CNT.Text = CStr(DataGridView_Kadou.RowCount)
        TextBox_JITU_URI.Text = ""
        TextBox_JITU_KAI.Text = ""
        TextBox_JITU_KEI.Text = ""
        CNT = DataGridView_Kadou.RowCount - 1
        For ROW = 0 To CNT
            If IsDBNull(DataGridView_Kadou.Rows(ROW).Cells("SA_JITU_URI").Value) = False Then
                JITU_URI_F = JITU_URI_F + CDbl(DataGridView_Kadou.Rows(ROW).Cells("SA_JITU_URI").Value)
            End If
            If IsDBNull(DataGridView_Kadou.Rows(ROW).Cells("SA_JITU_KAI").Value) = False Then
                JITU_KAI_F = JITU_KAI_F + CDbl(DataGridView_Kadou.Rows(ROW).Cells("SA_JITU_KAI").Value)
            End If
        Next ROW

        If JITU_URI_F <> 0 Then TextBox_JITU_URI.Text = CStr(JITU_URI_F)
        If JITU_KAI_F <> 0 Then TextBox_JITU_KAI.Text = CStr(JITU_KAI_F)
        If JITU_URI_F <> 0 Or JITU_KAI_F <> 0 Then TextBox_JITU_KEI.Text = CStr(JITU_URI_F - JITU_KAI_F)

    End Sub


    Private Sub Button_Y_Day_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Y_Day_Set.Click
        ' Both dates stay today if no mode matches or the closing-day text is neither blank, "末日"
        ' nor numeric.
        Dim Day_F As String = Mid(Now(), 1, 10)
        Dim Day_T As String = Mid(Now(), 1, 10)
        Dim BFR_Txt As String
        Dim CHK_Txt As String


        BFR_Txt = ""

        ' Period mode copies the two pickers directly.
        If RadioButton_SEL_KIKAN.Checked = True Then
            Day_F = Mid(DateTimePicker_K_ST.Value, 1, 10)
            Day_T = Mid(DateTimePicker_K_ED.Value, 1, 10)

        ElseIf RadioButton_SEL_Tuki.Checked = True Or RadioButton_SEL_SYA1.Checked = True Or RadioButton_SEL_SYA2.Checked = True Or RadioButton_SEL_SYA3.Checked = True Then

            ' The month and closing-day modes all need a year-month, and they stop with a message
            ' if it is blank.
            If ComboBox_Y_Month.Text = "" Then
                MsgBox("年月が未設定です。")
                Exit Sub
            Else
                CHK_Txt = ComboBox_Y_Month.Text
            End If


            ' Month mode takes the closing day from the combo, and each SYA radio button takes it
            ' from its own text box.
            If RadioButton_SEL_Tuki.Checked = True Then BFR_Txt = ComboBox_Y_Simebi.Text

            If RadioButton_SEL_SYA1.Checked = True Then BFR_Txt = TextBox_SEL_SYA1.Text
            If RadioButton_SEL_SYA2.Checked = True Then BFR_Txt = TextBox_SEL_SYA2.Text
            If RadioButton_SEL_SYA3.Checked = True Then BFR_Txt = TextBox_SEL_SYA3.Text


            ' Month-end mode runs from the 1st to the 1st of the next month minus one day. For
            ' example, February in a non-leap year gives the 1st to the 28th.
            If BFR_Txt = "" Or BFR_Txt = "末日" Then
                Day_F = CHK_Txt & "/01"
                Day_T = DateAdd("m", 1, CDate(Day_F))
                Day_T = DateAdd("d", -1, CDate(Day_T))
            ElseIf IsNumeric(BFR_Txt) = True Then
                Dim AAA As String
                AAA = Sime_Day_Get(CDate(CHK_Txt & "/01"), BFR_Txt)
                Day_F = CDate(Sime_Day_Get(DateAdd("m", -1, CDate(AAA)), BFR_Txt))
                Day_F = CDate(DateAdd("d", 1, CDate(Day_F)))
                Day_T = AAA
            End If
        End If

        TextBox_YO_Start.Text = Mid(Day_F, 1, 10)
        TextBox_YO_End.Text = Mid(Day_T, 1, 10)

        ' The work-record grid is refreshed first and the schedule grid second, both with the new
        ' range.
        Call Keltuka_Grid_Reflesh()
        Call Yotei_Grid_Reflesh()
    End Sub

    Private Sub ComboBox_Y_Day_Kubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Y_Day_Kubun.SelectedIndexChanged
        Call Keltuka_Grid_Reflesh()
    End Sub

    Private Sub CheckBox_Y_Genba_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Y_Genba.CheckedChanged
        Call Keltuka_Grid_Reflesh()
    End Sub

    Private Sub CheckBox_Y_Sime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Y_Sime.CheckedChanged
        Call Keltuka_Grid_Reflesh()
    End Sub

    ''' <summary>
    ''' Inserts one schedule row per day in the date range for the current employee and day class,
    ''' skipping days that already have one. Then it commits and reloads.
    ''' </summary>
    Private Sub Button_Yotei_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yotei_Add.Click
        Dim DayST As String 'スタート日
        Dim DayED As String 'エンド日
        Dim SET_Day As String 'セット日
        Dim JYOKEN As String
        Dim Sya_Code_F As String
        Dim DAy_KBN As String
        Dim SQL_txt As String
        Dim CNT As Integer
        Dim Day_CNT As Integer


        DAy_KBN = ""
        Sya_Code_F = ""
        JYOKEN = ""
        SQL_txt = ""
        CNT = 0

        If TextBox_SYain_Code.Text = "" Then
            MsgBox("コード1設定エラー！")
            Exit Sub
        End If

        If TextBox_YO_Start.Text = "" Or TextBox_YO_End.Text = "" Then
            MsgBox("日付未設定！")
            Exit Sub
        End If

        DAy_KBN = ComboBox_Y_Day_Kubun.Text
        If DAy_KBN = "" Then
            MsgBox("日付区分が選択されていません！")
            Exit Sub
        End If

        DayST = TextBox_YO_Start.Text
        ' DayED is an exclusive bound, one day after the end date.
        DayED = Mid(DateAdd("d", 1, CDate(TextBox_YO_End.Text)), 1, 10)

        Sya_Code_F = TextBox_SYain_Code.Text


        Day_CNT = 0
        ' The loop compares dates as ten-character text, so it relies on that text sorting in date
        ' order.
        While Mid(DateAdd("d", Day_CNT, CDate(DayST)), 1, 10) < DayED
            SET_Day = Mid(DateAdd("d", Day_CNT, CDate(DayST)), 1, 10)
            ' The count checks live rows with the same employee, day class and date. Only a count
            ' of zero leads to an insert, so duplicates are skipped without a message.
            JYOKEN = "SELECT COUNT(*) From J_SYAIN_YOTEI WHERE History_Flg='0' And Division_Flg='0'"
            JYOKEN = JYOKEN & " And SYAIN_CODE='" & Replace(Sya_Code_F, "'", "''") & "'"
            JYOKEN = JYOKEN & " And SY_DAY_CLASS='" & Replace(DAy_KBN, "'", "''") & "'"
            JYOKEN = JYOKEN & " And SET_DAY='" & SET_Day & "'"

            subReader = Access_Execute_Sub(JYOKEN)
            subReader.Read()
            If subReader(0) = 0 Then
                SQL_txt = "INSERT INTO J_SYAIN_YOTEI ("
                SQL_txt = SQL_txt & "SYAIN_CODE,"
                SQL_txt = SQL_txt & "HISTORY_FLG,"
                SQL_txt = SQL_txt & "DIVISION_FLG,"
                SQL_txt = SQL_txt & "ENTRY_DAY,"
                SQL_txt = SQL_txt & "SY_DAY_CLASS,"
                SQL_txt = SQL_txt & "SET_DAY,"
                SQL_txt = SQL_txt & "SYAIN_NAME,"
                SQL_txt = SQL_txt & "SYAIN_FURI,"
                SQL_txt = SQL_txt & "SY_YOTEI_FLG1"

                SQL_txt = SQL_txt & ") VALUES ("
                SQL_txt = SQL_txt & "'" & Replace(Sya_Code_F, "'", "''") & "',"
                SQL_txt = SQL_txt & "'0',"
                SQL_txt = SQL_txt & "'0',"
                ' ENTRY_DAY is written as a #-delimited date literal from the current date-time.
                SQL_txt = SQL_txt & "#" & Now() & "#,"
                SQL_txt = SQL_txt & "'" & Replace(DAy_KBN, "'", "''") & "',"
                SQL_txt = SQL_txt & "'" & SET_Day & "',"
                SQL_txt = SQL_txt & "'" & Replace(TextBox_Name.Text, "'", "''") & "',"
                SQL_txt = SQL_txt & "'" & Replace(TextBox_Name_Furi.Text, "'", "''") & "',"
                ' The checkbox value is appended as its Boolean text, True or False.
                SQL_txt = SQL_txt & CheckBox_Kadou_First_Set.Checked
                SQL_txt = SQL_txt & ")"
                Call Access_Execute(SQL_txt)

                CNT = CNT + 1
            Else
                '重複！！！！
            End If
            ' The reader is closed on every pass before the next query opens a new one.
            subReader.Close()

            Day_CNT = Day_CNT + 1

            ' The loop stops after at most 501 days.
            If Day_CNT > 500 Then Exit While
        End While

        ' All inserts are committed once, after the loop.
        Access_Commit()

        Call Yotei_Grid_Reflesh()

        ' CNT counts only the rows actually inserted.
        If CNT = 0 Then
            MsgBox("予定日の追加は有りません！")
        Else
            MsgBox(CNT & "件の予定日を追加しました！")
        End If


    End Sub

    Private Sub Button_Yotei_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yotei_Write.Click
        ' Writes the edits made in the schedule grid back through the table adapter, then reloads
        ' it from the database.
        Me.TableAdapter_J_SYAIN_YOTEI.Update(Me.PriviVexDataSet1.J_SYAIN_YOTEI)

        Call Yotei_Grid_Reflesh()

        MsgBox("予定日を保存しました。")
    End Sub

    Private Sub Button_Y_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Y_Cancel.Click
        ' CancelEdit reverts only the row being edited, and the grid is then reloaded.
        BindingSource_S_YOTEI.CancelEdit()
        Call Yotei_Grid_Reflesh()
    End Sub

    Private Sub Button_Map_View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View.Click
        ' The coordinate text is used as the address to navigate, and each click opens a new child
        ' window.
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

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim CP_Button As New OpenFileDialog()
        Dim NEW_FILE As String

        ' The photo is copied into FilePath under the name code_originalname, which needs an
        ' employee code first.
        If TextBox_SYain_Code.Text <> "" Then

            If CP_Button.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If CP_Button.FileName <> "" Then
                    NEW_FILE = TextBox_SYain_Code.Text & "_" & CP_Button.SafeFileName

                    FileCopy(CP_Button.FileName, FilePath & NEW_FILE)
                    TextBox_File_Name.Text = NEW_FILE

                    ' EndEdit pushes the new file name into the bound row, and Mst_Filter_Cng then
                    ' shows the copied photo.
                    BindingSource_SYA.EndEdit()
                    Call Mst_Filter_Cng()

                End If
            End If

        End If

    End Sub
End Class
