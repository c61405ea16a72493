' Windows Forms screen for browsing and editing rows of the T_KAISYA table through
' BindingSource_TORI, plus a schedule list and price grids for the selected code. Load fills the
' table and the combo boxes, and Mst_Filter_Cng narrows the list by reading tab and the list-all
' check. New_Add, Button_Save_Click and Button_Cancel_Click bracket one edit: Bottun_Look locks
' navigation and sets ope_mode to "新規", and Bottun_Ok releases the lock and clears it.
' Keltuka_Grid_Reflesh and Tanka_Grid_Reflesh reload their child tables using the code in
' TextBox_Torihiki_Code. Closing only hides the form, so the same instance and its pending state
' are reused when it is shown again.
Partial Public Class Form_TorihikiSaki
    Inherits System.Windows.Forms.Form

    Private Sub Form_Tori_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        ' Calls WIN_LOAD on showing and WIN_SAVE on hiding, and keeps Form_Main's
        ' ToolStripButton_Kaisya checked only while this form is visible.
        If Me.Visible Then
            Call WIN_LOAD(Me)
            Form_Main.ToolStripButton_Kaisya.Checked = True

        Else
            Call WIN_SAVE(Me)
            Form_Main.ToolStripButton_Kaisya.Checked = False

        End If

    End Sub

    Private Sub Form_TorihikiSaki_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub

    Private Sub Form_TorihikiSaki_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is turned into hiding, so the instance survives and VisibleChanged runs the hide
        ' branch instead of the form being disposed.
        e.Cancel = True
        Me.Visible = False
    End Sub
    '****************************************
    '* コンストラクタ                       *
    '****************************************
    Public Sub Form_Init(ByVal fMode As String, ByVal sCode As String)

        TabControl_Sel.SelectTab("ア")
        TabControl_TORI_DATA.SelectedIndex = 0
        TabControl_Mny_Sel.SelectedIndex = 0

        ' "追加" starts a new row, and "参照" jumps to the row whose TORIHIKI_CODE equals sCode; any
        ' other mode only resets the tabs.
        If fMode = "追加" Then
            ' Button_Add is disabled by Bottun_Look while a new row is unsaved, so a second add is
            ' refused until that row is saved or cancelled.
            If Not Button_Add.Enabled Then
                MsgBox("別データ追加中です！保存後追加して下さい")
                Exit Sub
            End If
            ' The filter is cleared before AddNew so that the new row is not hidden by the
            ' history, reading or division conditions.
            BindingSource_TORI.Filter = ""
            Call New_Add()
        ElseIf fMode = "参照" Then
            ' Only rows with History_Flg '0' can be found; Find returns -1 when no such row has
            ' the code, which leads to the message.
            BindingSource_TORI.Filter = "History_Flg='0'"
            Dim DATA As Integer
            DATA = BindingSource_TORI.Find("TORIHIKI_CODE", sCode)
            If DATA >= 0 Then
                BindingSource_TORI.Position = DATA
            Else
                MsgBox("会社情報が有りません！" & vbCrLf & "コード[" & sCode & "]")
            End If
        End If

    End Sub
    Private Sub Form_TorihikiSaki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        '←----（付加）----→
        Dim sPuru As String
        Dim delimstr() As String
        '←--------------→

        '---画面情報初期化------
        Me.TableAdapter_T_KAISYA.Fill(Me.PriviVexDataSet1.T_KAISYA)

        Call WIN_LOAD(Me)
        TabControl_Sel.SelectTab("ア")
        TabControl_TORI_DATA.SelectedIndex = 0
        TabControl_Mny_Sel.SelectedIndex = 0
        Call Jisya_Data_Set()
        ' This filter is replaced at the end of Load when Mst_Filter_Cng rebuilds it from the
        ' selected reading tab.
        BindingSource_TORI.Filter = "HISTORY_FLG='0'"

        '*****************************************************************
        '★敬称コンボボックスにコード情報汎用マスタ値をセットする 2013/04/22
        '*****************************************************************
        ComboBox_Keisyou.Items.Clear()

        ' Each list comes back as one string of CRLF-separated entries; blank entries, such as one
        ' after a trailing CRLF, are skipped.
        sPuru = BW_PuruB_ListGET("敬称")

        '追加したタブ名はスプリットして配列に格納
        delimstr = Split(sPuru, vbCrLf)
        For i = 0 To delimstr.Length - 1
            '文字が存在したらタブで展開
            If delimstr(i) <> "" Then

                ComboBox_Keisyou.Items.Add(delimstr(i))

            End If
        Next


        '***********************************************************************
        '★閉日（先方1等）コンボボックスにコード情報汎用マスタ値をセットする 2013/04/22
        '***********************************************************************
        ComboBox_Sime_G1.Items.Clear()
        ComboBox_Sime_S1.Items.Clear()
        ComboBox_Sime_N1.Items.Clear()
        ComboBox_Sime_G2.Items.Clear()
        ComboBox_Sime_S2.Items.Clear()
        ComboBox_Sime_N2.Items.Clear()
        ComboBox_Sime_G3.Items.Clear()
        ComboBox_Sime_S3.Items.Clear()
        ComboBox_Sime_N3.Items.Clear()

        ' The same "閉日2" list feeds all nine closing-day combos, so every group offers identical
        ' choices.
        sPuru = BW_PuruB_ListGET("閉日2")

        '追加したタブ名はスプリットして配列に格納
        delimstr = Split(sPuru, vbCrLf)
        For i = 0 To delimstr.Length - 1
            '文字が存在したらタブで展開
            If delimstr(i) <> "" Then

                ComboBox_Sime_G1.Items.Add(delimstr(i))
                ComboBox_Sime_S1.Items.Add(delimstr(i))
                ComboBox_Sime_N1.Items.Add(delimstr(i))
                ComboBox_Sime_G2.Items.Add(delimstr(i))
                ComboBox_Sime_S2.Items.Add(delimstr(i))
                ComboBox_Sime_N2.Items.Add(delimstr(i))
                ComboBox_Sime_G3.Items.Add(delimstr(i))
                ComboBox_Sime_S3.Items.Add(delimstr(i))
                ComboBox_Sime_N3.Items.Add(delimstr(i))

            End If
        Next

        '*****************************************************************
        '★締日コンボボックスにコード情報汎用マスタ値をセットする 2013/06/04
        '*****************************************************************
        ComboBox_Y_Simebi.Items.Clear()
        ' A leading blank item allows "no closing day", which Button_Y_Day_Set_Click treats the
        ' same as "末日", the end of the month.
        ComboBox_Y_Simebi.Items.Add("")

        sPuru = BW_PuruB_ListGET("閉日2")

        '********************************
        '追加したタブ名はスプリットして配列に格納
        '********************************
        delimstr = Split(sPuru, vbCrLf)
        For i = 0 To delimstr.Length - 1
            '文字が存在したらタブで展開
            If delimstr(i) <> "" Then
                ComboBox_Y_Simebi.Items.Add(delimstr(i))
            End If
        Next
        '*****************************************************************
        '★日付区分コンボボックスにコード情報汎用マスタ値をセットする 2013/03/28
        '*****************************************************************
        ComboBox_Y_Day_Kubun.Items.Clear()
        ' A blank day class means Keltuka_Grid_Reflesh adds no N_DAY_CLASS condition.
        ComboBox_Y_Day_Kubun.Items.Add("")

        sPuru = BW_DaySel_PuruS_ListGET()

        '追加したタブ名はスプリットして配列に格納
        delimstr = Split(sPuru, vbCrLf)
        For i = 0 To delimstr.Length - 1
            '文字が存在したらタブで展開
            If delimstr(i) <> "" Then

                ComboBox_Y_Day_Kubun.Items.Add(delimstr(i))

            End If
        Next

        '*****************************************************************
        '★年月コンボボックスにコード情報汎用マスタ値をセットする 2013/04/01
        '*****************************************************************
        ComboBox_Y_Month.Items.Clear()
        ' A blank month is a valid selection here, but Button_Y_Day_Set_Click refuses to search
        ' with it when a month-based option is chosen.
        ComboBox_Y_Month.Items.Add("")

        sPuru = PuruDataGet_YearMonth()

        '追加したタブ名はスプリットして配列に格納
        delimstr = Split(sPuru, vbCrLf)
        For i = 0 To delimstr.Length - 1
            '文字が存在したらタブで展開
            If delimstr(i) <> "" Then

                ComboBox_Y_Month.Items.Add(delimstr(i))

            End If
        Next

        '今月をセット
        ComboBox_Y_Month.Text = Mid(Now, 1, 7)

        '****************************************
        '単価タイプをセットする 2013/06/05
        '****************************************
        ComboBox_Tanka_Type.Items.Clear()

        sPuru = BW_PuruB_ListGET("単価タイプ")

        '追加したタブ名はスプリットして配列に格納
        delimstr = Split(sPuru, vbCrLf)
        For i = 0 To delimstr.Length - 1
            '文字が存在したらタブで展開
            If delimstr(i) <> "" Then

                ComboBox_Tanka_Type.Items.Add(delimstr(i))

            End If
        Next

        ' Both schedule dates start as the first ten characters of the current date-time text, so
        ' Keltuka_Grid_Reflesh has two non-empty dates to work with.
        TextBox_YO_Start.Text = Mid(Now, 1, 10)
        TextBox_YO_End.Text = Mid(Now, 1, 10)


        ' Runs last so that the list filter reflects the reading tab selected above and the state
        ' of the list-all check.
        Mst_Filter_Cng()

    End Sub

    Private Sub Bottun_Look()
        ' Every control that could move to another row or start another add is disabled, so that
        ' the current row stays the one being edited until save or cancel.
        TabControl_Sel.Enabled = False
        DataGridView_Torihiki.Enabled = False
        Button_Add.Enabled = False
        Button_Del.Enabled = False
        Panel_Tan_Head.Enabled = False
        Panel_Syohin_Head.Enabled = False
        Panel_Gen_Head.Enabled = False
        BindingNavigator_TORI.Enabled = False
        Panel_Sel.Enabled = False
        Button_Data_Chk.Visible = True
        ' Button_Save_Click runs the duplicate check only while ope_mode is "新規".
        ope_mode = "新規"
    End Sub

    Private Sub Bottun_Ok()
        TabControl_Sel.Enabled = True
        DataGridView_Torihiki.Enabled = True
        Button_Add.Enabled = True
        Button_Del.Enabled = True
        Panel_Tan_Head.Enabled = True
        Panel_Syohin_Head.Enabled = True
        Panel_Gen_Head.Enabled = True
        BindingNavigator_TORI.Enabled = True
        Panel_Sel.Enabled = True
        Button_Data_Chk.Visible = False
        ope_mode = ""
    End Sub

    ''' <summary>
    ''' Sets the flag cells through the grid's CurrentRow, so it relies on AddNew making the grid's
    ''' current row the new one.
    ''' </summary>
    Private Sub New_Add()
        Dim W_Str As String
        Dim W_Num As Integer

        BindingSource_TORI.AddNew()
        DataGridView_Torihiki.CurrentRow.Cells("K_History_FLG").Value = "0"
        DataGridView_Torihiki.CurrentRow.Cells("K_DIVISION_FLG").Value = "0"

        ' The prefix is "T" followed by characters 3 and 4 of the current date-time text, so codes
        ' are numbered separately per prefix.
        W_Str = Last_Num_Get("T_KAISYA", "TORIHIKI_CODE", "T" & Mid(Now, 3, 2))
        ' CInt needs characters 4 to 7 of the returned code (the serial after "T" and the year) to
        ' be digits; that number plus one becomes the new code.
        W_Num = CInt(Mid(W_Str, 4, 4))
        TextBox_Torihiki_Code.Text = Serial_Make("T", W_Num + 1)

        DataGridView_Torihiki.Invalidate()
        Call Bottun_Look()
    End Sub

    '----------------------------
    ' ボタン追加 2013/01/15
    '----------------------------
    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click
        Call New_Add()
    End Sub
    '----------------------------
    ' ボタン保存 2013/02/06
    '----------------------------
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click

        Dim R_MSG As String
        Dim WK_MSG As String
        Dim W_Code As String
        Dim W_Int As Integer
        R_MSG = ""
        WK_MSG = ""
        ' Each empty required field adds its own line, so the user sees every missing item in one
        ' message rather than one at a time.
        If TextBox_Kaisya_F.Text = "" Then
            R_MSG = R_MSG & "会社名が未設定です" & vbCrLf
        End If
        If TextBox_Kaisya_Furi.Text = "" Then
            R_MSG = R_MSG & "会社名フリガナが未設定です" & vbCrLf
        End If
        If TextBox_K_Tel1.Text = "" Then
            R_MSG = R_MSG & "会社情報のTEL1が未設定です" & vbCrLf
        End If

        '必須項目が未設定時、エラーメッセージ
        If R_MSG <> "" Then
            R_MSG = "必須情報に不備が有ります" & vbCrLf & vbCrLf & R_MSG & vbCrLf
            R_MSG = R_MSG & "黄色の必須情報を補充して下さい、保存を中止します！"

            MsgBox(R_MSG)

        Else

            '必須項目入力済の場合、更新チェック
            If MsgBox("変更データを登録します、よろしいですか？", MsgBoxStyle.OkCancel) = vbOK Then
                '新規データの場合、名称のダブり確認
                '************************************************
                '01/23 追加 追加データの差異チェック
                If ope_mode = "新規" Then


                    ' Same_Chk returns message text; an empty string means no match was reported,
                    ' and otherwise the user must confirm again or the save stops here.
                    R_MSG = Same_Chk()
                    If R_MSG <> "" Then

                        R_MSG = R_MSG & vbCrLf & vbCrLf & "登録しますか？"
                        If MsgBox(R_MSG, MsgBoxStyle.OkCancel) <> vbOK Then Exit Sub

                    End If
                End If

                '入力日保存   2012/02/17 
                If IsDBNull(DataGridView_Torihiki.CurrentRow.Cells("K_ENTRY_DAY").Value) Then
                    DataGridView_Torihiki.CurrentRow.Cells("K_ENTRY_DAY").Value = Now
                End If

                ' The code is captured before Fill reloads the table, because reloading can move
                ' the position; it is used to select the saved row again afterwards.
                W_Code = TextBox_Torihiki_Code.Text
                Me.BindingSource_TORI.EndEdit()
                ' Update writes every pending change in T_KAISYA, including rows marked by
                ' Button_Del_Click since the last save.
                Me.TableAdapter_T_KAISYA.Update(Me.PriviVexDataSet1.T_KAISYA)
                Me.TableAdapter_T_KAISYA.Fill(Me.PriviVexDataSet1.T_KAISYA)
                W_Int = BindingSource_TORI.Find("TORIHIKI_CODE", W_Code)
                ' A match at any index, 0 too, moves the position.
                If W_Int >= 0 Then
                    BindingSource_TORI.Position = W_Int
                End If
                Call Bottun_Ok()
                MsgBox("保存しました")
            End If
        End If
    End Sub
    '----------------------------
    ' ボタンキャンセル 2013/02/06
    ' 直前の保存まで戻す
    '----------------------------
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' Reverts uncommitted edits to the current row and unlocks the screen with Bottun_Ok,
        ' without touching the database.
        BindingSource_TORI.CancelEdit()
        Call Bottun_Ok()
    End Sub
    '----------------------------
    ' ボタン削除 2013/02/06
    ' 削除フラグセット
    '----------------------------
    Private Sub Button_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del.Click

        If MsgBox("データを削除します、よろしいですか？", MsgBoxStyle.OkCancel) <> vbOK Then
        Else
            '削除処理
            DataGridView_Torihiki.CurrentRow.Cells("K_DIVISION_FLG").Value = "削除"

            Me.BindingSource_TORI.EndEdit()
            DataGridView_Torihiki.Refresh()


        End If

    End Sub


    Private Sub Mst_Filter_Cng()

        Dim sSel As String
        Dim sSelN As String

        sSel = TabControl_Sel.SelectedTab.Text
        sSelN = ""
        ' The upper bound is the text of the next tab page, so every tab except "AB" needs a page
        ' after it or the index is out of range.
        If sSel <> "AB" Then
            sSelN = TabControl_Sel.TabPages(TabControl_Sel.SelectedIndex + 1).Text
        End If


        ' The history condition always comes first, and the tab and division conditions are
        ' appended to it with And.
        BindingSource_TORI.Filter = "HISTORY_FLG='0'"
        If sSel = "全て" Then
            BindingSource_TORI.Filter = "HISTORY_FLG='0'"
        ElseIf sSel = "ワ" Then
            BindingSource_TORI.Filter &= " And HONTEN_FURI >= 'ワ'"
        ElseIf sSel = "AB" Then '全ての英数字及びあ以前の記号
            BindingSource_TORI.Filter &= " And HONTEN_FURI >= 'a' And HONTEN_FURI < 'あ'"
        ElseIf sSel <> "" Then
            ' A kana tab covers readings from its own text up to, but not including, the next
            ' tab's text; for a tab "カ" followed by "サ" this gives HONTEN_FURI >= 'カ' And
            ' HONTEN_FURI < 'サ'.
            BindingSource_TORI.Filter &= " And HONTEN_FURI >= '" & sSel & "' And HONTEN_FURI < '" & sSelN & "'"
        End If

        If CheckBox_List_All.Checked = False Then
            ' Unless "list all" is checked, only rows whose Division_Flg is '0' are shown, which
            ' hides rows marked "削除".
            BindingSource_TORI.Filter &= " And Division_Flg='0'"
        End If


    End Sub

    Private Sub TabControl_T_KAISYA_NAME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl_Sel.Click

        Call Mst_Filter_Cng()

    End Sub

    Private Sub CheckBox_List_All_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_List_All.CheckedChanged

        Call Mst_Filter_Cng()

    End Sub
    ''' <summary>
    ''' Reloads NITEI_MST for the current code and date range, narrows it with the combo and check
    ''' boxes, then counts and sums what the grid shows.
    ''' </summary>
    Public Sub Keltuka_Grid_Reflesh()

        Dim iW_Tori_CODE As String
        Dim w_urikin As Double, w_haraikin As Double
        Dim w_Day1 As String
        Dim w_Day2 As String
        Dim i As Integer, n As Integer
        Dim w_DayClass As String

        iW_Tori_CODE = TextBox_Torihiki_Code.Text

        ' With either date empty nothing is reloaded, and the count and totals keep their previous
        ' values.
        If TextBox_YO_Start.Text = "" Or TextBox_YO_End.Text = "" Then
            Exit Sub
        End If

        '開始日、終了日指定
        w_Day1 = TextBox_YO_Start.Text
        w_Day2 = TextBox_YO_End.Text
        ' The day after the entered end date is passed as the second date to the query.
        w_Day2 = DateAdd("d", 1, CDate(w_Day2))


        If w_Day1 <> "" And w_Day2 <> "" Then
            ' Both dates are compared as text here, so the query runs only when the start text
            ' sorts at or before the end text.
            If w_Day1 <= w_Day2 Then '01/26 動作チェック付加
                Me.TableAdapter_NITEI_MST.FillByTcodeDayDay(Me.PriviVexDataSet1.NITEI_MST, iW_Tori_CODE, w_Day1, w_Day2)

            End If
        End If


        BindingSource_NITEI_MST.Filter = "History_Flg='0' And NITEI_CODE IS NOT NULL And NITEI_CODE <> ''"

        '日付区分
        w_DayClass = ComboBox_Y_Day_Kubun.Text
        If w_DayClass <> "" Then
            BindingSource_NITEI_MST.Filter &= " And N_DAY_CLASS = '" & ComboBox_Y_Day_Kubun.Text & "'"
        End If
        '現場終了日
        If CheckBox_Y_Genba.Checked Then
            ' Both end-date checks keep only rows whose flag column holds the text 'False'.
            BindingSource_NITEI_MST.Filter &= " And GENBA_END_FLG = '" & "False" & "'"
        End If
        '取引終了日
        If CheckBox_Y_Sime.Checked Then
            BindingSource_NITEI_MST.Filter &= " And TORIHIKI_END_FLG = '" & "False" & "'"
        End If

        ' The count and sums come from the grid rows, so they reflect the filter built above and
        ' not the whole loaded table.
        TextBox_K_CNT.Text = DataGridView_NITEI_VIEW.RowCount

        TextBox_JITU_URI.Text = ""
        TextBox_JITU_KAI.Text = ""
        TextBox_JITU_KEI.Text = ""

        w_urikin = 0
        w_haraikin = 0
        For n = 0 To DataGridView_NITEI_VIEW.RowCount - 1

            ' DBNull amounts are skipped, so a row without an amount counts as zero.
            If Not IsDBNull(DataGridView_NITEI_VIEW.Rows(n).Cells("SEIKYU_KINGAKU").Value) Then
                w_urikin = w_urikin + CDbl(DataGridView_NITEI_VIEW.Rows(n).Cells("SEIKYU_KINGAKU").Value)
            End If

            If Not IsDBNull(DataGridView_NITEI_VIEW.Rows(n).Cells("SIHARAI_KINGAKU").Value) Then
                w_haraikin = w_haraikin + CDbl(DataGridView_NITEI_VIEW.Rows(n).Cells("SIHARAI_KINGAKU").Value)
            End If
        Next

        ' Nothing compares as zero for a Double, so a box stays blank when its total is zero; for
        ' example sales of 5000 and payments of 3000 show 5000, 3000 and 2000, while two zero
        ' totals leave all three boxes blank.
        If w_urikin <> Nothing Then
            TextBox_JITU_URI.Text = CStr(w_urikin)
        End If
        If w_haraikin <> Nothing Then
            TextBox_JITU_KAI.Text = CStr(w_haraikin)
        End If
        If w_urikin <> Nothing Or w_haraikin <> Nothing Then
            TextBox_JITU_KEI.Text = CStr(w_urikin - w_haraikin)
        End If

    End Sub

    ' 作業予定 再検索ボタン 
    Private Sub Button_Y_Day_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Y_Day_Set.Click
        Dim w_str As String
        Dim d1 As String
        Dim d2 As String
        Dim Y_Str As String
        Dim Y_Simebi As String


        d1 = Mid(Now, 1, 10)
        d2 = Mid(Now, 1, 10)
        Y_Simebi = ""

        ' The period option takes both dates from the pickers, and if no option is selected the
        ' range stays today to today.
        If RadioButton_SEL_KIKAN.Checked = True Then
            d1 = Mid(DateTimePicker_K_ST.Value, 1, 10)
            d2 = Mid(DateTimePicker_K_ED.Value, 1, 10)
        ElseIf RadioButton_SEL_Tuki.Checked = True Or RadioButton_SEL_SYA1.Checked = True Or RadioButton_SEL_SYA2.Checked = True Or RadioButton_SEL_SYA3.Checked = True Then
            '年月
            If ComboBox_Y_Month.Text = "" Then
                MsgBox("年月が未設定です。")
                Exit Sub
            End If

            Y_Str = ComboBox_Y_Month.Text
            If RadioButton_SEL_Tuki.Checked Then
                Y_Simebi = ComboBox_Y_Simebi.Text
            End If
            If RadioButton_SEL_SYA1.Checked Then
                Y_Simebi = ComboBox_Sime_G1.Text
            End If
            If RadioButton_SEL_SYA2.Checked Then
                Y_Simebi = ComboBox_Sime_G2.Text
            End If
            If RadioButton_SEL_SYA3.Checked Then
                Y_Simebi = ComboBox_Sime_G3.Text
            End If
            ' Month end: "YYYY/MM" plus "/01" gives the first day, one month later minus one day
            ' gives the last day, so a month with 30 days gives the 1st to the 30th.
            If Y_Simebi = "" Or Y_Simebi = "末日" Then
                '末日の場合
                d1 = Y_Str & "/01"              '開始日
                d2 = DateAdd("m", 1, CDate(d1)) '01月度　翌月1日取得
                d2 = DateAdd("d", -1, CDate(d2)) '末日取得
            ElseIf IsNumeric(Y_Simebi) Then
                '数値の場合
                w_str = Sime_Day_Get(CDate(Y_Str & "/01"), Y_Simebi)
                d1 = Sime_Day_Get(DateAdd("m", -1, CDate(w_str)), Y_Simebi) '1月マイナス
                d1 = DateAdd("d", 1, CDate(d1)) '1日プラス
                d2 = w_str
            End If
        End If

        ' The computed dates are written to the text boxes first, because Keltuka_Grid_Reflesh
        ' reads its range from them.
        TextBox_YO_Start.Text = Mid(d1, 1, 10)
        TextBox_YO_End.Text = Mid(d2, 1, 10)

        Call Keltuka_Grid_Reflesh()
    End Sub

    '作業予定 再検索　日付区分変更
    Private Sub ComboBox_Y_Day_Kubun_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Y_Day_Kubun.SelectedIndexChanged

        Call Keltuka_Grid_Reflesh()

    End Sub

    '作業予定 再検索　現場終了日変更
    Private Sub CheckBox_Y_Genba_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Y_Genba.CheckedChanged

        Call Keltuka_Grid_Reflesh()

    End Sub

    '作業予定 再検索　取引終了日変更
    Private Sub CheckBox_Y_Sime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Y_Sime.CheckedChanged

        Call Keltuka_Grid_Reflesh()

    End Sub
    ''' <summary>
    ''' The shared product list is loaded by the selected price type and the per-code list by the
    ''' current code, and both are then narrowed by the same OYA value.
    ''' </summary>
    Public Sub Tanka_Grid_Reflesh()

        Dim iW_Tori_CODE As String

        iW_Tori_CODE = TextBox_Torihiki_Code.Text
        '共通商品　商品マスタ読込
        Me.TableAdapter_J_SYOHIN_MST.FillBy_Type(Me.PriviVexDataSet1.J_SYOHIN_MST, ComboBox_Tanka_Type.Text)

        '個別商品　使用マスタ読込
        Me.TableAdapter_J_SYOHIN_USE.FillByOyaCode(Me.PriviVexDataSet1.J_SYOHIN_USE, iW_Tori_CODE)

        '01/24 追加
        BindingSource_Tanka.Filter = ""
        BindingSource_SHO.Filter = ""
        ' Index 0 and a tab named "全て" both leave the two filters empty, so every row is shown.
        If TabControl_Mny_Sel.SelectedIndex > 0 Then
            'タブ選択時
            If TabControl_Mny_Sel.SelectedTab.Text <> "全て" Then
                'OYA（種別)で出力
                BindingSource_Tanka.Filter = "OYA='" & TabControl_Mny_Sel.SelectedTab.Text & "'"
                BindingSource_SHO.Filter = "OYA='" & TabControl_Mny_Sel.SelectedTab.Text & "'"
            End If
        End If

    End Sub
    Private Sub TabControl_Mny_Sel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_Mny_Sel.SelectedIndexChanged
        Call Tanka_Grid_Reflesh()

    End Sub

End Class
