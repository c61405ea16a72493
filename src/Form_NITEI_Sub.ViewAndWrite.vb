' Builds and saves one work-schedule entry: NITEI_Sub_View_Again fills every choice list from
' lookup queries, hides tabs for unused features, then either creates a new NITEI_MST row (add
' mode "追加") or loads the row for the code passed in through Form_Main, and loads the related
' day-range and code-keyed tables. Yotei_Ok unlocks the work sections once client, date class and
' site are filled. The write button commits pending edits, validates, then pushes each table
' adapter's changes. The delete button marks the entry and its linked rows with DIVISION_FLG '9'
' instead of removing them. Cancel discards pending edits.
Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    Sub NITEI_Sub_View_Again()
        ' ViewWrite_Flg stays "On" for the whole load and is cleared only near the end, after
        ' View_Mode_Cng has run.
        ViewWrite_Flg = "On"

        ' Mode and code come from fields on Form_Main, so these must be set there before this form
        ' is shown.
        selMode = Form_Main.N_SUB_SelMode
        openMode = Form_Main.N_SUB_openMode
        Dim nCode As String = Form_Main.N_SUB_nCode
        Dim setday As String
        '画面の大きさを取得
        WIN_LOAD(Me)

        TabControl_Sel_Mode.SelectedIndex = 0
        ' The planned and set counts for cars and staff restart at zero on every load.
        yotCarCnt = 0 : yotSyaCnt = 0 : setCarCnt = 0 : setSyaCnt = 0
        '自社データ設定
        Jisya_Data_Set()

        'コンボボックス初期化
        '日付区分
        ComboBox_Day_Class.Items.Clear()
        ' A blank first item lets the user clear the choice. Every list below follows the same
        ' pattern.
        ComboBox_Day_Class.Items.Add("")
        Dim strMst, strMsts(0), sData As String
        Dim cnt As Integer
        strMst = BW_DaySel_PuruS_ListGET()
        ' The lookup returns one value per CRLF-separated line. Empty lines, including the one
        ' after a trailing CRLF, are skipped by the check inside the loop.
        strMsts = Split(strMst, vbCrLf)
        '取得データを展開（完全データ）
        For cnt = 0 To strMsts.Length - 1
            If strMsts(cnt) <> "" Then
                ComboBox_Day_Class.Items.Add(strMsts(cnt))
            End If
        Next

        ComboBox_Start_Time.Items.Clear()
        ComboBox_End_Time.Items.Clear()

        ComboBox_C_Start_Time.Items.Clear()
        ComboBox_C_End_Time.Items.Clear()
        ComboBox_C_Jitu_Time_Start.Items.Clear()
        ComboBox_C_Jitu_Time_End.Items.Clear()

        ComboBox_S_Start_Time.Items.Clear()
        ComboBox_S_End_Time.Items.Clear()
        ComboBox_SA_Jitu_Time_Start.Items.Clear()
        ComboBox_SA_Jitu_Time_End.Items.Clear()

        ComboBox_BI_TIME_END.Items.Clear()
        ComboBox_BI_TIME_START.Items.Clear()
        ComboBox_BI_Jitu_Time_Start.Items.Clear()
        ComboBox_BI_Jitu_Time_End.Items.Clear()

        ComboBox_Yotei_sTime.Items.Clear()
        ComboBox_Yotei_eTime.Items.Clear()

        ComboBox_Uke_Jitu_Time_Start.Items.Clear()
        ComboBox_Uke_Jitu_Time_End.Items.Clear()

        ' These combos get a leading blank item. ComboBox_Start_Time and ComboBox_End_Time are
        ' cleared but get none, so their lists hold only the time values.
        ComboBox_C_Start_Time.Items.Add("")
        ComboBox_C_End_Time.Items.Add("")
        ComboBox_C_Jitu_Time_Start.Items.Add("")
        ComboBox_C_Jitu_Time_End.Items.Add("")

        ComboBox_S_Start_Time.Items.Add("")
        ComboBox_S_End_Time.Items.Add("")
        ComboBox_SA_Jitu_Time_Start.Items.Add("")
        ComboBox_SA_Jitu_Time_End.Items.Add("")

        ComboBox_BI_TIME_END.Items.Add("")
        ComboBox_BI_TIME_START.Items.Add("")
        ComboBox_BI_Jitu_Time_Start.Items.Add("")
        ComboBox_BI_Jitu_Time_End.Items.Add("")

        ComboBox_Yotei_sTime.Items.Add("")
        ComboBox_Yotei_eTime.Items.Add("")

        ComboBox_Uke_Jitu_Time_Start.Items.Add("")
        ComboBox_Uke_Jitu_Time_End.Items.Add("")

        ' One time list feeds all the start and end pickers, so every such combo offers the same
        ' choices.
        strMst = PuruDataGet_Time()
        strMsts = Split(strMst, vbCrLf)
        '取得データを展開（完全データ）
        For cnt = 0 To strMsts.Length - 1
            If strMsts(cnt) <> "" Then
                ComboBox_Start_Time.Items.Add(strMsts(cnt))
                ComboBox_End_Time.Items.Add(strMsts(cnt))

                ComboBox_C_Start_Time.Items.Add(strMsts(cnt))
                ComboBox_C_End_Time.Items.Add(strMsts(cnt))
                ComboBox_C_Jitu_Time_Start.Items.Add(strMsts(cnt))
                ComboBox_C_Jitu_Time_End.Items.Add(strMsts(cnt))

                ComboBox_S_Start_Time.Items.Add(strMsts(cnt))
                ComboBox_S_End_Time.Items.Add(strMsts(cnt))
                ComboBox_SA_Jitu_Time_Start.Items.Add(strMsts(cnt))
                ComboBox_SA_Jitu_Time_End.Items.Add(strMsts(cnt))

                ComboBox_BI_TIME_END.Items.Add(strMsts(cnt))
                ComboBox_BI_TIME_START.Items.Add(strMsts(cnt))
                ComboBox_BI_Jitu_Time_Start.Items.Add(strMsts(cnt))
                ComboBox_BI_Jitu_Time_End.Items.Add(strMsts(cnt))

                ComboBox_Yotei_sTime.Items.Add(strMsts(cnt))
                ComboBox_Yotei_eTime.Items.Add(strMsts(cnt))

                ComboBox_Uke_Jitu_Time_Start.Items.Add(strMsts(cnt))
                ComboBox_Uke_Jitu_Time_End.Items.Add(strMsts(cnt))
            End If
        Next

        ComboBox_C_Jitu_Time_KYUKEI.Items.Clear()
        ComboBox_C_Zangyo_Time.Items.Clear()
        ComboBox_C_Chikoku_Time.Items.Clear()

        ComboBox_SA_JITU_TIME_KYUKEI.Items.Clear()
        ComboBox_SA_Zangyo_Time.Items.Clear()
        ComboBox_SA_Chikoku_Time.Items.Clear()

        ComboBox_Uke_JITU_TIME_KYUKEI.Items.Clear()
        ComboBox_Uke_Zangyo_Time.Items.Clear()
        ComboBox_Uke_Chikoku_Time.Items.Clear()

        ComboBox_C_Jitu_Time_KYUKEI.Items.Add("")
        ComboBox_C_Zangyo_Time.Items.Add("")
        ComboBox_C_Chikoku_Time.Items.Add("")

        ComboBox_SA_JITU_TIME_KYUKEI.Items.Add("")
        ComboBox_SA_Zangyo_Time.Items.Add("")
        ComboBox_SA_Chikoku_Time.Items.Add("")

        ComboBox_Uke_JITU_TIME_KYUKEI.Items.Add("")
        ComboBox_Uke_Zangyo_Time.Items.Add("")
        ComboBox_Uke_Chikoku_Time.Items.Add("")

        ' A separate list fills the break, overtime and late-time pickers of the three sections.
        strMst = PuruDataGet_ZanTime()
        strMsts = Split(strMst, vbCrLf)
        '取得データを展開（完全データ）
        For cnt = 0 To strMsts.Length - 1
            If strMsts(cnt) <> "" Then
                ComboBox_C_Jitu_Time_KYUKEI.Items.Add(strMsts(cnt))
                ComboBox_C_Zangyo_Time.Items.Add(strMsts(cnt))
                ComboBox_C_Chikoku_Time.Items.Add(strMsts(cnt))

                ComboBox_SA_JITU_TIME_KYUKEI.Items.Add(strMsts(cnt))
                ComboBox_SA_Zangyo_Time.Items.Add(strMsts(cnt))
                ComboBox_SA_Chikoku_Time.Items.Add(strMsts(cnt))

                ComboBox_Uke_JITU_TIME_KYUKEI.Items.Add(strMsts(cnt))
                ComboBox_Uke_Zangyo_Time.Items.Add(strMsts(cnt))
                ComboBox_Uke_Chikoku_Time.Items.Add(strMsts(cnt))
            End If
        Next

        '作業記録内売上商品選択
        ComboBox_S_Syohin.Items.Clear()
        ComboBox_S_Syohin.Items.Add("")
        ' Only products whose OYA is '社員' are offered for the sales item choice.
        strMst = BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST Where OYA='社員' Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        strMsts = Split(strMst, vbCrLf)
        '取得データを展開（完全データ）
        For cnt = 0 To strMsts.Length - 1
            If strMsts(cnt) <> "" Then
                ComboBox_S_Syohin.Items.Add(strMsts(cnt))
            End If
        Next

        ComboBox_NO_NAME1.Items.Clear()
        ComboBox_NO_NAME1.Items.Add("")
        strMst = BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST WHERE OYA='その他' Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        strMsts = Split(strMst, vbCrLf)
        '取得データを展開（完全データ）
        For cnt = 0 To strMsts.Length - 1
            If strMsts(cnt) <> "" Then
                ComboBox_NO_NAME1.Items.Add(strMsts(cnt))
            End If
        Next

        ComboBox_NB_NAME1.Items.Clear()
        ComboBox_NB_NAME1.Items.Add("")
        ' UNION merges the names from J_SYOHIN_MST and N_BUAI and drops names that appear in both.
        ' Order By then sorts the merged result.
        sData = "SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST WHERE OYA='出来高'"
        sData = sData & " UNION "
        sData = sData & "SELECT DISTINCT BUAI_NAME1 As SYOHIN_NAME FROM N_BUAI"
        sData = sData & " Order By SYOHIN_NAME ASC"
        strMst = BW_SQL_TextGET(sData, "SYOHIN_NAME")
        strMsts = Split(strMst, vbCrLf)
        '取得データを展開（完全データ）
        For cnt = 0 To strMsts.Length - 1
            If strMsts(cnt) <> "" Then
                ComboBox_NB_NAME1.Items.Add(strMsts(cnt))
            End If
        Next

        ComboBox_S_ADD_Bunrui.Items.Clear()
        ComboBox_S_ADD_Bunrui.Items.Add("")
        ' Categories come from both product tables and are limited to rows with History_Flg '0'.
        sData = "SELECT DISTINCT OYA FROM N_SYOHIN WHERE History_Flg='0'"
        sData = sData & " UNION "
        sData = sData & "SELECT DISTINCT OYA FROM J_SYOHIN_MST WHERE History_Flg='0'"
        sData = sData & " Order By OYA ASC"
        strMst = BW_SQL_TextGET(sData, "OYA")
        strMsts = Split(strMst, vbCrLf)
        '取得データを展開（完全データ）
        For cnt = 0 To strMsts.Length - 1
            If strMsts(cnt) <> "" Then
                ComboBox_S_ADD_Bunrui.Items.Add(strMsts(cnt))
            End If
        Next

        ComboBox_Yotei_Sel.Items.Clear()
        ComboBox_Yotei_Sel.Items.Add("")
        ' The selected tab's caption is read before any tabs are removed below. Its text is placed
        ' directly into the query as the OYA filter.
        strMst = TabControl_Yotei_Sel.SelectedTab.Text
        If strMst <> "" Then
            sData = "SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST WHERE History_Flg='0' And History_Flg='0' And OYA='" & strMst & "'Order By SYOHIN_NAME ASC"
            strMst = BW_SQL_TextGET(sData, "SYOHIN_NAME")
            strMsts = Split(strMst, vbCrLf)
            '取得データを展開（完全データ）
            For cnt = 0 To strMsts.Length - 1
                If strMsts(cnt) <> "" Then
                    ComboBox_Yotei_Sel.Items.Add(strMsts(cnt))
                End If
            Next
        End If

        '車両数
        ComboBox_Yotei_Car_Cnt.Items.Clear()
        ComboBox_Yotei_Sya_Cnt.Items.Clear()
        ComboBox_Yotei_Bihi_Cnt.Items.Clear()
        ComboBox_Yotei_Car_Cnt.Items.Add("")
        ComboBox_Yotei_Sya_Cnt.Items.Add("")
        ComboBox_Yotei_Bihi_Cnt.Items.Add("")
        ' Each count picker offers a blank item followed by 0 through 6.
        For cnt = 0 To 6
            ComboBox_Yotei_Car_Cnt.Items.Add(CStr(cnt))
            ComboBox_Yotei_Sya_Cnt.Items.Add(CStr(cnt))
            ComboBox_Yotei_Bihi_Cnt.Items.Add(CStr(cnt))
        Next
        ' Tabs are removed from the highest index down so the lower indices still point at the
        ' intended pages. For example, if OTHER and BIHIN are both off, index 4 goes first and
        ' index 3 is still the BIHIN page. Removing upward would shift the pages and remove the
        ' wrong ones. Index 2 is removed in every case.
        If sData_UseF_OTHER = False Then TabControl_Yotei_Sel.TabPages.Remove(TabControl_Yotei_Sel.TabPages(4))
        If sData_UseF_BIHIN = False Then TabControl_Yotei_Sel.TabPages.Remove(TabControl_Yotei_Sel.TabPages(3))
        TabControl_Yotei_Sel.TabPages.Remove(TabControl_Yotei_Sel.TabPages(2))
        If sData_UseF_SYAIN = False Then TabControl_Yotei_Sel.TabPages.Remove(TabControl_Yotei_Sel.TabPages(1))
        If sData_UseF_CAR = False Then TabControl_Yotei_Sel.TabPages.Remove(TabControl_Yotei_Sel.TabPages(0))

        ' The same top-down order applies here. Index 0 of this control is never removed, so at
        ' least one tab remains.
        If sData_UseF_BUAI = False Then TabControl_Sel_Mode.TabPages.Remove(TabControl_Sel_Mode.TabPages(5))
        If sData_UseF_OTHER = False Then TabControl_Sel_Mode.TabPages.Remove(TabControl_Sel_Mode.TabPages(4))
        If sData_UseF_BIHIN = False Then TabControl_Sel_Mode.TabPages.Remove(TabControl_Sel_Mode.TabPages(3))
        If sData_UseF_SYAIN = False Then TabControl_Sel_Mode.TabPages.Remove(TabControl_Sel_Mode.TabPages(2))
        If sData_UseF_CAR = False Then TabControl_Sel_Mode.TabPages.Remove(TabControl_Sel_Mode.TabPages(1))

        '作業日程データ選択
        nCode = Form_Main.N_SUB_nCode
        ' The window caption gets the open mode appended in brackets.
        Me.Text = Me.Text & " [" & openMode & "]"
        If openMode = "追加" Then
            '日付取得
            setday = Form_Main.N_SUB_nDay
            ' AddNew makes the new row the current row of the bound grid, and the cell writes
            ' below depend on that.
            BindingSource_NITEI_MST.AddNew()
            '作業日程CODEの取得
            Dim Day_From, Day_Next As String
            ' The prefix is "N" plus two characters of Now converted to text, so its value depends
            ' on the system date format. Characters 4 to 7 of the last code are taken as the
            ' running number. For a last code of N240012, Mid gives "0012", CInt gives 12 and the
            ' next number is 13.
            Day_From = Last_Num_Get("NITEI_MST", "NITEI_CODE", "N" & Mid(Now, 3, 2))
            Day_Next = CInt(Mid(Day_From, 4, 4)) + 1
            nCode = Serial_Make("N", Day_Next)
            DataGridView_NITEI_MST.CurrentRow.Cells("NM_NITEI_CODE").Value = nCode
            DataGridView_NITEI_MST.CurrentRow.Cells("NM_SET_DAY").Value = setday
            DataGridView_NITEI_MST.CurrentRow.Cells("NM_HISTORY_FLG").Value = "0"
            DataGridView_NITEI_MST.CurrentRow.Cells("NM_DIVISION_FLG").Value = "0"
            DataGridView_NITEI_MST.CurrentRow.Cells("NM_ENTRY_DAY").Value = Now

            ' EndEdit commits the new row into NITEI_MST so the later fills and the save can see
            ' it.
            BindingSource_NITEI_MST.EndEdit()
        Else
            ' In every mode other than add, the entry is loaded by code. The date then comes from
            ' the text box once the fill has run.
            TableAdapter_NITEI_MST.FillBy_nCode(PriviVexDataSet1.NITEI_MST, nCode)
            setday = TextBox_N_Set_Day.Text
        End If

        'タイムカード等の作成
        DataGridView_NITEI_MST.CurrentRow.Cells("NM_Change_DAY").Value = Now
        ' Each Yotei_Make call gets the same date as both start and end, so it covers only this
        ' entry's day. This happens before the day-filtered tables below are filled.
        Car_Yotei_Make(setday, setday)
        SYAIN_Yotei_Make(setday, setday)
        BIHIN_Yotei_Make(setday, setday)

        ' The schedule, move, BUAI and OTHER tables are loaded for the single day. The tables that
        ' follow are keyed by the entry code instead.
        TableAdapter_J_SYAIN_YOTEI.FillByDate(PriviVexDataSet1.J_SYAIN_YOTEI, setday)
        TableAdapter_J_CAR_YOTEI.FillByDate(PriviVexDataSet1.J_CAR_YOTEI, setday)
        TableAdapter_J_BIHIN_MOVE.FillByDayDay(PriviVexDataSet1.J_BIHIN_MOVE, setday, setday)
        TableAdapter_N_BUAI.FillByDayDay(PriviVexDataSet1.N_BUAI, setday, setday)
        TableAdapter_N_OTHER.FillByDayDay(PriviVexDataSet1.N_OTHER, setday, setday)

        TableAdapter_N_SYOHIN.FillBy_nCode(PriviVexDataSet1.N_SYOHIN, nCode)
        TableAdapter_N_SEIKYU.FillBy_nCode(PriviVexDataSet1.N_SEIKYU, nCode)
        TableAdapter_MEISAI.FillBy_nCode(PriviVexDataSet1.N_MEISAI, nCode)
        TableAdapter_N_SITAUKE.FillBy_nCode(PriviVexDataSet1.N_SITAUKE, nCode)
        TableAdapter_J_SYOHIN_MST.Fill(PriviVexDataSet1.J_SYOHIN_MST)

        '操作ボタンの制限
        If openMode = "追加" Then
            ' A new entry starts with the work sections locked. Yotei_Ok unlocks them once the
            ' required header fields are filled.
            Button_Kaisya.Enabled = True
            ComboBox_Genba_Name.Enabled = True
            GroupBox_Sagyo.Enabled = False
            GroupBox_End.Enabled = False
            TabControl_Sel_Mode.Enabled = False
        Else
            ' For an existing entry the client and site can no longer be changed.
            Button_Kaisya.Enabled = False
            Button_Genba.Enabled = False
            ComboBox_Genba_Name.Enabled = False

            ' The grids are filtered to this entry's day before their rows are counted.
            Filter_Cng()
            ' The car tab is preferred when it has rows; otherwise the staff tab is chosen. If
            ' neither grid has rows, the tab set to 0 earlier stays selected.
            If DataGridView_Car.RowCount > 0 Then
                TabControl_Sel_Mode.SelectTab("車両")
            ElseIf DataGridView_Sya.RowCount > 0 Then
                TabControl_Sel_Mode.SelectTab("社員")
            End If
        End If
        ' Filter_Cng runs here in both modes, so in edit mode it runs twice.
        Filter_Cng()

        '全体表示
        DataGridView_Car.Show()
        DataGridView_Sya.Show()
        DataGridView_B_Move.Show()
        DataGridView_Other.Show()
        DataGridView_N_BUAI.Show()

        View_Mode_Cng()
        ViewWrite_Flg = ""
        '受付制限
        If sData_UseF_UKE = False Then Panel_Uke.Visible = False

    End Sub

    Private Sub Yotei_Ok()
        ' All three fields must be non-empty to unlock the sections. If any one is cleared later,
        ' they are locked again.
        If TextBox_N_Torihiki_Code.Text <> "" And _
            ComboBox_Day_Class.Text <> "" And _
            ComboBox_Genba_Name.Text <> "" Then
            GroupBox_Sagyo.Enabled = True
            GroupBox_End.Enabled = True
            TabControl_Sel_Mode.Enabled = True
        Else
            GroupBox_Sagyo.Enabled = False
            GroupBox_End.Enabled = False
            TabControl_Sel_Mode.Enabled = False
        End If
    End Sub

    Private Sub Data_End_Edit()

        ' Pending edits in the child sources are pushed into their tables before the master
        ' NITEI_MST, so each table holds the current control values before the save reads it.
        BindingSource_N_SYOHIN.EndEdit()
        BindingSource_S_YOTEI.EndEdit()
        BindingSource_C_YOTEI.EndEdit()
        BindingSource_B_Move.EndEdit()
        BindingSource_N_BUAI.EndEdit()
        BindingSource_N_Other.EndEdit()
        BindingSource_N_SITAUKE.EndEdit()

        BindingSource_NITEI_MST.EndEdit()

    End Sub

    Private Sub Data_Cancel_Edit()

        ' Pending edits on the listed child sources and then the master are rolled back. Rows
        ' already committed by an EndEdit are not affected.
        BindingSource_S_YOTEI.CancelEdit()
        BindingSource_C_YOTEI.CancelEdit()
        BindingSource_B_Move.CancelEdit()
        BindingSource_N_BUAI.CancelEdit()
        BindingSource_N_Other.CancelEdit()
        BindingSource_N_SITAUKE.CancelEdit()

        BindingSource_NITEI_MST.CancelEdit()

    End Sub

    Private Sub Button_Data_W_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Write.Click
        ' Edits are committed first so the checks below see the values the user typed.
        Data_End_Edit()
        '未設定フィールドの確認
        Dim SFLD, SFLDC As String
        SFLD = ""
        SFLDC = ""
        ' Each missing field adds one CRLF-ended line. All the messages are collected before a
        ' single message box is shown.
        If TextBox_N_Set_Day.Text = "" Then SFLD = SFLD & "日付が未設定です" & vbCrLf
        If TextBox_N_Torihiki_Code.Text = "" Then SFLD = SFLD & "取引先が未設定です" & vbCrLf
        If ComboBox_Genba_Name.Text = "" Then SFLD = SFLD & "現場が未設定です" & vbCrLf
        If ComboBox_Day_Class.Text = "" Then SFLD = SFLD & "日付区分が未設定です" & vbCrLf
        If ComboBox_Start_Time.Text = "" Then SFLD = SFLD & "開始時間が未設定です" & vbCrLf

        If DataGridView_S_Yotei.RowCount = 0 Then SFLD = SFLD & "予定作業が未設定です" & vbCrLf

        ' An empty or zero head count is accepted when DataGridView_Sitauke has at least one row.
        If TextBox_Ninzu.Text = "" Or TextBox_Ninzu.Text = "0" Then
            If DataGridView_Sitauke.RowCount = 0 Then SFLD = SFLD & "作業人数が0です" & vbCrLf
        End If

        If SFLD <> "" Then
            SFLD = "情報に不備が有ります" & vbCrLf & vbCrLf & SFLD & vbCrLf
            SFLD = SFLD & "黄色の必須情報を補充して下さい、保存を中止します！"
            MsgBox((SFLD))
            Exit Sub
        End If

        '桁数確認
        SFLDC = SFLDC & DataChk_Date(TextBox_N_Set_Day.Text, "日付")
        SFLDC = SFLDC & DataChk_StrLen(TextBox_N_NITEI_CODE.Text, "日程コード", 20)
        SFLDC = SFLDC & DataChk_StrLen(ComboBox_Day_Class.Text, "日付区分", 20)
        SFLDC = SFLDC & DataChk_Time(ComboBox_Start_Time.Text, "開始時間")
        SFLDC = SFLDC & DataChk_Time(ComboBox_End_Time.Text, "終了時間")
        SFLDC = SFLDC & DataChk_Num(TextBox_Ninzu.Text, "人数")
        SFLDC = SFLDC & DataChk_Num(TextBox_Car_Cnt.Text, "車両台数")
        SFLDC = SFLDC & DataChk_StrLen(ComboBox_Tantou1.Text, "主担当者", 20)
        SFLDC = SFLDC & DataChk_StrLen(ComboBox_Tantou2.Text, "担当者2", 20)
        SFLDC = SFLDC & DataChk_StrLen(ComboBox_Tantou3.Text, "担当者3", 20)
        SFLDC = SFLDC & DataChk_StrLen(TextBox_Jyusyo.Text, "現場住所", 250)
        SFLDC = SFLDC & DataChk_StrLen(TextBox_Syugou.Text, "集合場所", 250)
        SFLDC = SFLDC & DataChk_Num(TextBox_Seikyu_Kingaku.Text, "請求金額")

        If SFLDC <> "" Then
            MsgBox((SFLDC))
            Exit Sub
        End If
        '書込み
        If MsgBox("変更データを登録します、よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then

            ' The adapters are written one after another. BUAI and OTHER go through their own save
            ' routines instead of a direct Update.
            TableAdapter_N_SYOHIN.Update(PriviVexDataSet1.N_SYOHIN)
            TableAdapter_J_SYAIN_YOTEI.Update(PriviVexDataSet1.J_SYAIN_YOTEI)
            TableAdapter_J_CAR_YOTEI.Update(PriviVexDataSet1.J_CAR_YOTEI)
            TableAdapter_J_BIHIN_MOVE.Update(PriviVexDataSet1.J_BIHIN_MOVE)
            N_BUAI_Save()
            N_OTHER_Save()
            TableAdapter_N_SITAUKE.Update(PriviVexDataSet1.N_SITAUKE)

            ' NITEI_MST is committed again right before its update so any edit made after the
            ' first commit is included.
            BindingSource_NITEI_MST.EndEdit()
            TableAdapter_NITEI_MST.Update(PriviVexDataSet1.NITEI_MST)
            TableAdapter_N_SEIKYU.Update(PriviVexDataSet1.N_SEIKYU)
            TableAdapter_MEISAI.Update(PriviVexDataSet1.N_MEISAI)

            ' The main list reloads only when its form still exists. If it has been disposed, this
            ' form also stays open after saving.
            If Not Form_Main.MDIChildNitei.IsDisposed() Then
                Form_Main.MDIChildNitei.Main_Data_Load()
            End If
            MsgBox("データ保存終了！")
            If Not Form_Main.MDIChildNitei.IsDisposed() Then
                Me.Close()
            End If
        End If

    End Sub

    Private Sub Button_Data_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Del.Click
        '削除処理	Button_Data_Del

        Dim nCode As String = TextBox_N_NITEI_CODE.Text
        Dim sql As String
        ' An entry with no code has never been saved, so there is nothing to delete.
        If nCode = "" Then
            MsgBox("未登録です、処理を中止します！")
            Exit Sub
        End If
        '削除確認
        If MsgBox("データを削除します、関連データも全て削除します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            Data_End_Edit()
            '商品
            sql = "UPDATE N_SYOHIN SET DIVISION_FLG='9' WHERE " & _
                              "HISTORY_FLG='0' And " & _
                              "NITEI_CODE='" & nCode.Replace("'", "''") & "'"
            Access_Execute_Sub(sql)
            '部材
            sql = "UPDATE N_BUAI SET DIVISION_FLG='9' WHERE " & _
                              "HISTORY_FLG='0' And " & _
                              "BUAI_SERIAL Like '" & nCode.Replace("'", "''") & "_%'"
            Access_Execute_Sub(sql)
            'その他
            sql = "UPDATE N_OTHER SET DIVISION_FLG='9' WHERE " & _
                              "HISTORY_FLG='0' And " & _
                              "NOTHER_SERIAL Like '" & nCode.Replace("'", "''") & "_%'"
            Access_Execute_Sub(sql)

            sql = "UPDATE NITEI_MST SET DIVISION_FLG='9' WHERE " & _
                              "HISTORY_FLG='0' And " & _
                              "NITEI_CODE='" & nCode.Replace("'", "''") & "'"
            Access_Execute_Sub(sql)
            ' The four updates are sent first, and the commit comes only after all of them have
            ' run.
            Access_Commit_Sub()
            MsgBox("データ削除終了！")
            ' The list is refreshed and the form closed only when the main list form still exists.
            If Not Form_Main.MDIChildNitei.IsDisposed() Then
                Form_Main.MDIChildNitei.Main_Data_Load()
                Me.Close()
            End If

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Cancel.Click
        ' Pending edits are discarded before closing so no half-edited rows stay in the shared
        ' dataset.
        Data_Cancel_Edit()
        Me.Close()
    End Sub


    Private Sub ComboBox_Yotei_Sagyo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Yotei_eTime.SelectedIndexChanged, ComboBox_Yotei_sTime.SelectedIndexChanged, ComboBox_Yotei_Sagyo2.SelectedIndexChanged
        ' Committing on each selection writes the chosen time or item into the current NITEI_MST
        ' row at once, without waiting for the save.
        BindingSource_NITEI_MST.EndEdit()
    End Sub

End Class
