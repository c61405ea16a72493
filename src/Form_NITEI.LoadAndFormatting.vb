' Shows schedule entries for the date range picked in MonthCalendar_Nit, with totals and
' colour-coded grids for the entry whose code is in TextBox_NITEI_CODE. Load restores the window,
' fills the day-kind combo and sets up the sub-list check boxes. It then runs Main_Data_Load
' (range data and totals), NITEI_CODE_ViewSet (sub tables for the current code) and Filter_Cng, in
' that order. A calendar change reruns the range load, and a code change reruns the sub-table
' load. The field oCode carries the entry being opened or edited, so the next range load can
' reselect it; nit_vFlg tracks visibility and gates the sub-table load.
Partial Public Class Form_NITEI
    Inherits System.Windows.Forms.Form

#Region "全体設定"

    ''' <summary>
    ''' Runs on every show and hide. nit_vFlg follows visibility, so NITEI_CODE_ViewSet does nothing
    ''' while the form is hidden. Window placement is restored on show and saved on hide, and the
    ''' main toolbar button mirrors the state.
    ''' </summary>
    Private Sub Form_Nitei_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        'メニュー表示フラグ  
        nit_vFlg = Me.Visible

        If Me.Visible = True Then
            WIN_LOAD(Me) '画面位置等の復元
            Form_Main.ToolStripButton_Yotei.Checked = True
        Else
            WIN_SAVE(Me) '画面位置等の保存          
            Form_Main.ToolStripButton_Yotei.Checked = False
        End If

    End Sub

    Private Sub Form_NITEI_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    Private Sub Form_NITEI_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close and hiding keeps this instance alive so it can be shown again. The
        ' hide raises VisibleChanged, which saves the window placement.
        e.Cancel = True
        Me.Visible = False
    End Sub

    Private Sub Form_NITEI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter


        ' Reapplied each time focus enters the form, so the filter and sub-list visibility follow
        ' any changes made in other windows.
        Filter_Cng()
        SubList_VisibelChange()

    End Sub

    Private Sub Form_NITEI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ウィンドウ情報復元
        WIN_LOAD(Me)

        ' Cleared so the first Main_Data_Load has no code to reselect and leaves the binding
        ' position where the fill puts it.
        oCode = ""

        Dim abc As String
        Dim ary() As String

        If Form_Main.MDIChild_N_Sub.IsDisposed = False Then
        End If

        Jisya_Data_Set()

        ComboBox_Day_Kubun.Items.Clear()
        ' The blank first item lets the combo hold no day kind.
        ComboBox_Day_Kubun.Items.Add("")

        abc = BW_DaySel_PuruS_ListGET()

        ' The list comes back as one CRLF-separated string; empty pieces such as the one after a
        ' trailing CRLF are skipped, so "A" CRLF "B" CRLF adds only A and B.
        ary = Split(abc, vbCrLf)
        For i As Integer = 0 To ary.Length - 1
            If ary(i) = "" Then
            Else
                ComboBox_Day_Kubun.Items.Add(ary(i))
            End If
        Next

        ' The UseF flags hide the sub-list check boxes and the DefF flags untick them.
        ' NITEI_CODE_ViewSet fills a sub table only when its box is both visible and checked, so
        ' either flag stops that fill.
        If sData_UseF_CAR = False Then
            CheckBox_Sub_Car.Visible = False
        End If


        If sData_UseF_SYAIN = False Then
            CheckBox_Sub_Syain.Visible = False
        End If


        If sData_UseF_BIHIN = False Then
            CheckBox_Sub_Bihin.Visible = False
        End If

        If sData_UseF_OTHER = False Then
            CheckBox_Sub_Other.Visible = False
        End If

        If sData_UseF_BUAI = False Then
            CheckBox_Sub_Buai.Visible = False
        End If

        If sData_DefF_CAR = False Then
            CheckBox_Sub_Car.Checked = False
        End If
        If sData_DefF_SYAIN = False Then
            CheckBox_Sub_Syain.Checked = False
        End If
        If sData_DefF_BIHIN = False Then
            CheckBox_Sub_Bihin.Checked = False
        End If
        If sData_DefF_OTHER = False Then
            CheckBox_Sub_Other.Checked = False
        End If
        If sData_DefF_BUAI = False Then
            CheckBox_Sub_Buai.Checked = False
        End If

        If sData_UseF_UKE = False Then
            CheckBox_Sub_Sitauke.Visible = False
        End If


        If sData_DefF_UKE = False Then
            CheckBox_Sub_Sitauke.Checked = False
        End If


        ' Set here as well as in VisibleChanged so the nit_vFlg guard in NITEI_CODE_ViewSet does
        ' not skip the first sub-table load.
        nit_vFlg = True
        ' Order matters: the range data must be loaded before the sub tables are filled for the
        ' current code, and the filter and Data_Look then act on the loaded rows.
        Main_Data_Load()
        NITEI_CODE_ViewSet()
        Filter_Cng()
        Data_Look()


        ' The add and copy buttons are shown when either flag is exactly "OK" and hidden
        ' otherwise.
        If (BAN_Share_FLG = "OK") Or (BAN_Use_FLG = "OK") Then
            Button_Data_Add.Visible = True
            Button_Yotei_Copy.Visible = True
        Else
            Button_Data_Add.Visible = False
            Button_Yotei_Copy.Visible = False
        End If


        ' Button_Deb is hidden only when OnceClick_Flg is "ON"; in other cases it keeps its
        ' designer visibility.
        If OnceClick_Flg = "ON" Then
            Button_Deb.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Reloads everything tied to the calendar range: the schedule master, the staff and car lists
    ''' and the billing table. It then reselects the last edited entry and recomputes the row count
    ''' and the billed, paid and net totals from the main grid's rows.
    ''' </summary>
    Sub Main_Data_Load()

        Dim S_Start As String '検索時の開始日付
        Dim S_End As String  '検索時の終了日付

        Dim idx As Integer
        Dim i As Integer

        ' The selected dates are turned into text implicitly; those same strings are shown in the
        ' text boxes and passed to every FillByDayDay query below.
        S_Start = MonthCalendar_Nit.SelectionRange.Start
        S_End = MonthCalendar_Nit.SelectionRange.End

        TextBox_Sel_Date_Start.Text = S_Start
        TextBox_Sel_Date_END.Text = S_End

        If (S_Start <> "") And (S_End <> "") Then

            TableAdapter_NITEI_MST.FillByDayDay(PriviVexDataSet1.NITEI_MST, S_Start, S_End)

            ' Find returns -1 when the refilled range no longer contains oCode; in that case the
            ' position is left where the fill put it.
            If oCode <> "" Then
                idx = BindingSource_NITEI_MST.Find("NITEI_CODE", oCode)
                If idx >= 0 Then
                    Me.BindingSource_NITEI_MST.Position = idx
                End If
            End If


            TableAdapter_VIEW_NITEI_SYAIN_LIST.FillByDayDay(PriviVexDataSet1.VIEW_NITEI_SYAIN_LIST, S_Start, S_End)
            TableAdapter_VIEW_NITEI_CAR_LIST.FillByDayDay(PriviVexDataSet1.VIEW_NITEI_CAR_LIST, S_Start, S_End)


            TableAdapter_N_SEIKYU.FillBy_DayDay(PriviVexDataSet1.N_SEIKYU, S_Start, S_End)

        End If


        TextBox_K_CNT.Text = DataGridView_NITEI_VIEW.RowCount
        TextBox_JITU_URI.Text = ""
        TextBox_JITU_KAI.Text = ""
        TextBox_JITU_KEI.Text = ""

        Dim d_S As Double
        Dim d_k As Double

        d_S = 0
        d_k = 0

        ' DBNull amounts are skipped rather than counted as zero. Example: billed 1000, null, 500
        ' and paid 300, 200, null give d_S = 1500 and d_k = 500.
        For i = 0 To DataGridView_NITEI_VIEW.RowCount - 1
            If IsDBNull(DataGridView_NITEI_VIEW.Rows(i).Cells("SEIKYU_KINGAKU").Value) = False Then
                d_S = d_S + CDbl(DataGridView_NITEI_VIEW.Rows(i).Cells("SEIKYU_KINGAKU").Value)
            End If
            If IsDBNull(DataGridView_NITEI_VIEW.Rows(i).Cells("SIHARAI_KINGAKU").Value) = False Then
                d_k = d_k + CDbl(DataGridView_NITEI_VIEW.Rows(i).Cells("SIHARAI_KINGAKU").Value)
            End If
        Next

        ' A zero total leaves its box blank instead of showing 0. The net box is filled if either
        ' total is non-zero: billed 0 and paid 200 leave URI blank, show KAI 200 and KEI -200.
        If d_S <> 0 Then
            TextBox_JITU_URI.Text = d_S
        End If

        If d_k <> 0 Then
            TextBox_JITU_KAI.Text = d_k
        End If

        If (d_S <> 0) Or (d_k <> 0) Then
            TextBox_JITU_KEI.Text = (d_S - d_k)
        End If

    End Sub


    Private Sub MonthCalendar_Nit_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar_Nit.DateChanged
        ' oCode still holds the last opened code, so the reload reselects that entry if it falls
        ' inside the new range.
        Main_Data_Load()
        Filter_Cng()
    End Sub

    ''' <summary>
    ''' Opens the shared add/edit window through Form_Main in "日程" mode. "追加" passes the calendar's
    ''' start date and an empty code, "変更" passes the current code and an empty date, and any other
    ''' mode passes both empty.
    ''' </summary>
    Private Sub Nitei_Sub_Open(ByVal oMode As String)

        Dim S_Date As String = ""

        oCode = ""

        If oMode = "追加" Then
            S_Date = MonthCalendar_Nit.SelectionRange.Start
        ElseIf oMode = "変更" Then
            oCode = TextBox_NITEI_CODE.Text
        End If

        Form_Main.N_Yotei_SEL_Open("日程", oMode, oCode, S_Date)


    End Sub

    Private Sub Button_Data_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Add.Click

        Nitei_Sub_Open("追加")

    End Sub

    Private Sub Button_Data_Cng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Cng.Click

        ' oCode keeps this code after the edit window is opened, so a later Main_Data_Load puts
        ' the grid back on this entry.
        oCode = TextBox_NITEI_CODE.Text

        Nitei_Sub_Open("変更")

    End Sub

    Private Sub DataGridView_NITEI_VIEW_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_NITEI_VIEW.CellMouseDoubleClick

        ' Uses whatever code is in TextBox_NITEI_CODE, not a value read from the clicked cell's
        ' row.
        oCode = TextBox_NITEI_CODE.Text

        Nitei_Sub_Open("変更")

    End Sub

    ''' <summary>
    ''' Runs for every cell, so each row gets one colour. The first matching test wins: flag False
    ''' gives red, closed gives cyan, finished gives light cyan, and a linked schedule code gives
    ''' light yellow. The end-state check below then overrides any of these, so a closed row whose
    ''' state is "現着中止" shows pink.
    ''' </summary>
    Private Sub DataGridView_Syain_List_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Syain_List.CellFormatting

        If (DataGridView_Syain_List.Rows(e.RowIndex).Cells("NSY_YOTEI_FLG1").Value = False) Then
            e.CellStyle.BackColor = Color.Red
        ElseIf (DataGridView_Syain_List.Rows(e.RowIndex).Cells("L_SYAIN_SHIME_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_Syain_List.Rows(e.RowIndex).Cells("L_SYAIN_END_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.LightCyan
        ElseIf (IsDBNull(DataGridView_Syain_List.Rows(e.RowIndex).Cells("NITEI_CODE").Value) = False) Then
            e.CellStyle.BackColor = Color.LightYellow
        Else
            e.CellStyle.BackColor = Color.White
        End If

        If (IsDBNull(DataGridView_Syain_List.Rows(e.RowIndex).Cells("SL_END_STATE").Value) = False) Then
            If (DataGridView_Syain_List.Rows(e.RowIndex).Cells("SL_END_STATE").Value = "中止") Then
                e.CellStyle.BackColor = Color.Red
            ElseIf (DataGridView_Syain_List.Rows(e.RowIndex).Cells("SL_END_STATE").Value = "現着中止") Then
                e.CellStyle.BackColor = Color.Pink
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same scheme as the staff list. Here the close and end flags are used directly as Booleans in
    ''' the conditions.
    ''' </summary>
    Private Sub DataGridView_Car_Y_All_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Car_Y_All.CellFormatting

        If (DataGridView_Car_Y_All.Rows(e.RowIndex).Cells("SY_YOTEI_FLG1").Value = False) Then
            e.CellStyle.BackColor = Color.Red
        ElseIf (DataGridView_Car_Y_All.Rows(e.RowIndex).Cells("CL_CAR_SHIME_FLG").Value) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_Car_Y_All.Rows(e.RowIndex).Cells("CL_CAR_END_FLG").Value) Then
            e.CellStyle.BackColor = Color.LightCyan
        ElseIf (IsDBNull(DataGridView_Car_Y_All.Rows(e.RowIndex).Cells("CA_NITEI_CODE").Value) = False) Then
            e.CellStyle.BackColor = Color.LightYellow
        Else
            e.CellStyle.BackColor = Color.White
        End If

        If (IsDBNull(DataGridView_Car_Y_All.Rows(e.RowIndex).Cells("CL_END_STATE").Value) = False) Then
            If (DataGridView_Car_Y_All.Rows(e.RowIndex).Cells("CL_END_STATE").Value = "中止") Then
                e.CellStyle.BackColor = Color.Red
            ElseIf (DataGridView_Car_Y_All.Rows(e.RowIndex).Cells("CL_END_STATE").Value = "現着中止") Then
                e.CellStyle.BackColor = Color.Pink
            End If
        End If

    End Sub


    Private Sub DataGridView_NITEI_VIEW_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_NITEI_VIEW.CellFormatting

        ' The billing flag outranks the transaction-end flag, which outranks the site-end flag.
        ' The end-state override below then beats all three.
        If (DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("TORIHIKI_SEIKYU_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.GreenYellow
        ElseIf (DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_TORIHIKI_END_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_GENBA_END_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.LightCyan
        Else
            e.CellStyle.BackColor = Color.White
        End If

        If (IsDBNull(DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value) = False) Then
            If (DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value = "中止") Then
                e.CellStyle.BackColor = Color.Red
            ElseIf (DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value = "現着中止") Then
                e.CellStyle.BackColor = Color.Pink
            End If
        End If

    End Sub

    Private Sub DataGridView_Car_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Car.CellFormatting

        ' Two levels here: closed gives cyan, otherwise finished gives light cyan. The end-state
        ' override still applies afterwards.
        If (DataGridView_Car.Rows(e.RowIndex).Cells("YC_CAR_SHIME_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_Car.Rows(e.RowIndex).Cells("CAR_END_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.LightCyan
        Else
            e.CellStyle.BackColor = Color.White
        End If

        If (IsDBNull(DataGridView_Car.Rows(e.RowIndex).Cells("NC_END_STATE").Value) = False) Then
            If (DataGridView_Car.Rows(e.RowIndex).Cells("NC_END_STATE").Value = "中止") Then
                e.CellStyle.BackColor = Color.Red
            ElseIf (DataGridView_Car.Rows(e.RowIndex).Cells("NC_END_STATE").Value = "現着中止") Then
                e.CellStyle.BackColor = Color.Pink
            End If
        End If

    End Sub

    Private Sub DataGridView_Syain_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Syain.CellFormatting

        ' Same two-level scheme as the car grid, using the staff close and end flags.
        If (DataGridView_Syain.Rows(e.RowIndex).Cells("N_SYAIN_SHIME_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_Syain.Rows(e.RowIndex).Cells("N_SYAIN_END_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.LightCyan
        Else
            e.CellStyle.BackColor = Color.White
        End If

        If (IsDBNull(DataGridView_Syain.Rows(e.RowIndex).Cells("NS_END_STATE").Value) = False) Then
            If (DataGridView_Syain.Rows(e.RowIndex).Cells("NS_END_STATE").Value = "中止") Then
                e.CellStyle.BackColor = Color.Red
            ElseIf (DataGridView_Syain.Rows(e.RowIndex).Cells("NS_END_STATE").Value = "現着中止") Then
                e.CellStyle.BackColor = Color.Pink
            End If
        End If

    End Sub

    Private Sub DataGridView_B_Move_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_B_Move.CellFormatting

        ' Closed and returned both give cyan and share the top rank; only when neither is set does
        ' the end flag give light cyan.
        If (DataGridView_B_Move.Rows(e.RowIndex).Cells("BIHIN_SHIME_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_B_Move.Rows(e.RowIndex).Cells("RETURN_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_B_Move.Rows(e.RowIndex).Cells("BIHIN_END_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.LightCyan
        Else

            e.CellStyle.BackColor = Color.White

        End If

        If (IsDBNull(DataGridView_B_Move.Rows(e.RowIndex).Cells("YBI_END_STATE").Value) = False) Then
            If (DataGridView_B_Move.Rows(e.RowIndex).Cells("YBI_END_STATE").Value = "中止") Then
                e.CellStyle.BackColor = Color.Red
            ElseIf (DataGridView_B_Move.Rows(e.RowIndex).Cells("YBI_END_STATE").Value = "現着中止") Then
                e.CellStyle.BackColor = Color.Pink
            End If
        End If


    End Sub

    Private Sub DataGridView_N_Other_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_N_Other.CellFormatting

        ' This grid has no end-state override, so its colour comes from the two flags alone.
        If (DataGridView_N_Other.Rows(e.RowIndex).Cells("YOTH_SHIME_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_N_Other.Rows(e.RowIndex).Cells("NOT_GENBA_END_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.LightCyan
        Else
            e.CellStyle.BackColor = Color.White
        End If

    End Sub

    Private Sub DataGridView_N_BUAI_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_N_BUAI.CellFormatting

        ' As with the other-items grid, only the close and site-end flags set the colour here.
        If (DataGridView_N_BUAI.Rows(e.RowIndex).Cells("YDEKI_SHIME_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.Cyan
        ElseIf (DataGridView_N_BUAI.Rows(e.RowIndex).Cells("YDEKI_GENBA_END_FLG").Value = True) Then
            e.CellStyle.BackColor = Color.LightCyan
        Else
            e.CellStyle.BackColor = Color.White
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Refills the sub tables for the code in TextBox_NITEI_CODE. The local oCode hides the form
    ''' field, so nothing here changes the code that Main_Data_Load reselects.
    ''' </summary>
    Private Sub NITEI_CODE_ViewSet()

        Dim oCode As String

        ' Skips all queries while the form is hidden.
        If nit_vFlg = False Then Exit Sub

        TextBox_Sel_Date_Start.Text = MonthCalendar_Nit.SelectionRange.Start
        TextBox_Sel_Date_END.Text = MonthCalendar_Nit.SelectionRange.End

        oCode = TextBox_NITEI_CODE.Text

        If oCode = "" Then
            Button_Data_Cng.Enabled = False
        Else
            Button_Data_Cng.Enabled = True
        End If

        ' An empty code is replaced by "----" before the fills, and the edit button is disabled
        ' first. With no entry selected, the queries still run on that string instead of an empty
        ' one.
        If oCode = "" Then
            oCode = "----"
        End If


        ' N_SYOHIN is refilled every time. Each table below is refilled only when its check box is
        ' visible and checked; otherwise it keeps whatever rows it last held.
        TableAdapter_N_SYOHIN.FillBy_nCode(PriviVexDataSet1.N_SYOHIN, oCode)

        If CheckBox_Sub_Syain.Visible = True And CheckBox_Sub_Syain.Checked = True Then
            TableAdapter_J_SYAIN_YOTEI.FillBy_nCode(PriviVexDataSet1.J_SYAIN_YOTEI, oCode)
        End If

        If CheckBox_Sub_Car.Visible = True And CheckBox_Sub_Car.Checked = True Then
            TableAdapter_J_CAR_YOTEI.FillBy_nCode(PriviVexDataSet1.J_CAR_YOTEI, oCode)
        End If


        If CheckBox_Sub_Bihin.Visible = True And CheckBox_Sub_Bihin.Checked = True Then
            TableAdapter_J_BIHIN_MOVE.FillBy_nCode(PriviVexDataSet1.J_BIHIN_MOVE, oCode)
        End If

        If CheckBox_Sub_Other.Visible = True And CheckBox_Sub_Other.Checked = True Then
            TableAdapter_N_OTHER.FillBy_nCode(PriviVexDataSet1.N_OTHER, oCode)
        End If

        If CheckBox_Sub_Buai.Visible = True And CheckBox_Sub_Buai.Checked = True Then
            TableAdapter_N_BUAI.FillBy_nCode(PriviVexDataSet1.N_BUAI, oCode)
        End If

        If CheckBox_Sub_Sitauke.Visible = True And CheckBox_Sub_Sitauke.Checked = True Then
            TableAdapter_N_SITAUKE.FillBy_nCode(PriviVexDataSet1.N_SITAUKE, oCode)
        End If

        ' Reapplied after each refill, so these seven bindings show only rows whose Division_Flg
        ' is the text '0'.
        BindingSource_B_Move.Filter = "Division_Flg='0'"
        BindingSource_N_BUAI.Filter = "Division_Flg='0'"
        BindingSource_N_Other.Filter = "Division_Flg='0'"
        BindingSource_NS_Yotei.Filter = "Division_Flg='0'"
        BindingSource_NC_Yotei.Filter = "Division_Flg='0'"
        BindingSource_N_SYOHIN.Filter = "Division_Flg='0'"
        BindingSource_N_SITAUKE.Filter = "Division_Flg='0'"

        Filter_Cng()

    End Sub

    Private Sub TextBox_NITEI_CODE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_NITEI_CODE.TextChanged
        ' Each change of the code text reruns all the sub-table queries.
        NITEI_CODE_ViewSet()
    End Sub
End Class
