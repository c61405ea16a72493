' Validates the required site fields and the start and end times, then commits and writes the
' pending schedule, work and price child rows before the site table itself, reloads the site table
' and returns to the saved site code. Deleting only marks the current site row with a deletion
' flag in the dataset, so nothing reaches the database until a later save. Grid formatting
' handlers colour rows by status and flags. Double-clicking a master row adds a work row with
' default counts chosen by its category. The category tab and the product-name combo together
' rebuild the selection filter.
Partial Public Class Form_Genba_Mst
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Messages for missing required fields are collected so that every missing field is reported
    ''' in one box, not one at a time.
    ''' </summary>
    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        Dim msg As String = ""
        Dim msg2 As String = ""

        If TextBox_Genba_Name.Text = "" Then
            msg &= "現場名が未設定です" & vbCrLf
        End If
        If TextBox_Kaisya_Name.Text = "" Then
            msg &= "会社名が未設定です" & vbCrLf
        End If
        If ComboBox_Tantou1.Text = "" Then
            msg &= "主担当者の名前が未設定です" & vbCrLf
        End If
        If TextBox_Jyusho1.Text = "" Then
            msg &= "現場住所が未設定です" & vbCrLf
        End If

        ' If any required field is empty, the header, the list and the instruction are shown and
        ' the save stops before any table is written.
        If msg <> "" Then
            msg = "情報に不備が有ります" & vbCrLf & vbCrLf & msg & vbCrLf
            msg &= "黄色の必須情報を補充して下さい、保存を中止します！"
            MsgBox(msg)
            Exit Sub
        End If


        ' Time checks run only after the required fields pass, and any text returned by
        ' DataChk_Time blocks the save.
        msg2 &= DataChk_Time(ComboBox_Start.Text, "開始時間")
        msg2 &= DataChk_Time(ComboBox_End.Text, "終了時間")
        If msg2 <> "" Then
            MsgBox(msg2)
            Exit Sub
        End If

        If MsgBox("変更データを登録します、よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then

            ' The entry day is stamped only when it is null, so existing rows keep their first
            ' entry date.
            If IsDBNull(DataGridView_GENBA.CurrentRow.Cells("G_ENTRY_DAY").Value) Then
                DataGridView_GENBA.CurrentRow.Cells("G_ENTRY_DAY").Value = Now
            End If

            ' The code is read before Fill reloads the site table, because the reload can move the
            ' binding position; it is used afterwards to find the row again.
            Dim genba_code As String = TextBox_Genba_Code.Text

            ' Each EndEdit pushes the pending control edit into its dataset row before the
            ' matching adapter's Update, otherwise that edit would not be written.
            BindingSource_Genba.EndEdit()
            BindingSource_G_YOTEI.EndEdit()
            TableAdapter_T_GENBA_YOTEI_S.Update(PriviVexDataSet1.T_GENBA_YOTEI_S)
            BindingSource_G_SAGYO.EndEdit()
            TableAdapter_GENBA_SYOHIN.Update(PriviVexDataSet1.T_GENBA_SYOHIN)
            BindingSource_Tanka.EndEdit()
            TableAdapter_J_SYOHIN_USE.Update(PriviVexDataSet1.J_SYOHIN_USE)

            ' The site table is written after its child tables and then refilled, so the grid
            ' shows the stored rows.
            TableAdapter_T_GENBA.Update(PriviVexDataSet1.T_GENBA)
            TableAdapter_T_GENBA.Fill(PriviVexDataSet1.T_GENBA)

            '位置決め
            Dim idx As Integer = BindingSource_Genba.Find("GENBA_CODE", genba_code)
            ' Find returns -1 when the code is not present, for example when the code box was
            ' empty; the position then stays wherever Fill left it.
            If idx >= 0 Then
                BindingSource_Genba.Position = idx
            End If

            Call Bottun_Ok()

            DataGridView_GENBA.Invalidate()

            'メインに同期
            If Form_Main.MDIChildToriSaki.IsDisposed = False Then
                Form_Main.MDIChildToriSaki.Filter_Cng()
            End If

            MsgBox("保存しました")

        End If

    End Sub

    ''' <summary>
    ''' Only the uncommitted edit of the current site row is discarded; edits already ended into the
    ''' child binding sources stay pending.
    ''' </summary>
    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        BindingSource_Genba.CancelEdit()
        Call Bottun_Ok()
    End Sub

    ''' <summary>
    ''' Deletion is logical: the flag is committed to the dataset only and is written to the
    ''' database by the next save.
    ''' </summary>
    Private Sub Button_Del_Click(sender As Object, e As EventArgs) Handles Button_Del.Click
        If MsgBox("データを削除します、よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            DataGridView_GENBA.CurrentRow.Cells("G_DIVISION_FLG").Value = "削除"
            BindingSource_Genba.EndEdit()
            DataGridView_GENBA.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Status colours come first and a division flag other than "0" overrides them with red, so a
    ''' row with status "終了" and flag "削除" shows red.
    ''' </summary>
    Private Sub DataGridView_GENBA_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView_GENBA.CellFormatting

        'ステータス
        If IsDBNull(DataGridView_GENBA.Rows(e.RowIndex).Cells("G_GENBA_STATUS").Value) = False Then
            If DataGridView_GENBA.Rows(e.RowIndex).Cells("G_GENBA_STATUS").Value = "終了" Then
                e.CellStyle.BackColor = Color.LightPink
            ElseIf DataGridView_GENBA.Rows(e.RowIndex).Cells("G_GENBA_STATUS").Value = "休止" Then
                e.CellStyle.BackColor = Color.LightBlue
            End If
        End If

        If IsDBNull(DataGridView_GENBA.Rows(e.RowIndex).Cells("G_DIVISION_FLG").Value) = False Then
            If DataGridView_GENBA.Rows(e.RowIndex).Cells("G_DIVISION_FLG").Value <> "0" Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If

    End Sub

    ''' <summary>
    ''' One context menu serves three grids, and SourceControl tells which grid was right-clicked;
    ''' removed rows leave the database only when that table's adapter is next updated.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        Dim ctl = ContextMenuStrip1.SourceControl

        If ctl.Name = "DataGridView_G_YOTEI" Then
            BindingSource_G_YOTEI.RemoveCurrent()

        ElseIf ctl.Name = "DataGridView_Sagyo" Then
            BindingSource_G_SAGYO.RemoveCurrent()

        ElseIf ctl.Name = "DataGridView_Tanka_List" Then
            BindingSource_Tanka.RemoveCurrent()

        End If
    End Sub


    ''' <summary>
    ''' The trade-end flag outranks the site-end flag, and any non-null N_END_STATE then overrides
    ''' both: "現着中止" gives pink, and any value other than empty or "終了" gives red.
    ''' </summary>
    Private Sub DataGridView_NITEI_VIEW_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView_NITEI_VIEW.CellFormatting


        If DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_TORIHIKI_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightBlue
        ElseIf DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_GENBA_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightCyan
        End If

        If IsDBNull(DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value) = False Then
            If DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value = "現着中止" Then
                e.CellStyle.BackColor = Color.LightPink
            Else
                If Not ((DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value = "") Or (DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value = "終了")) Then
                    e.CellStyle.BackColor = Color.Red
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Shows the current filter strings of the schedule and price binding sources, so the active
    ''' selection can be inspected.
    ''' </summary>
    Private Sub Button_DEB_GO_Click(sender As Object, e As EventArgs) Handles Button_DEB_GO.Click
        '20150125
        Dim msg As String = ""
        msg &= "<日程>" & vbCrLf
        msg &= BindingSource_NITEI_MST.Filter & vbCrLf & vbCrLf
        msg &= "<単価>" & vbCrLf
        msg &= BindingSource_Tanka.Filter & vbCrLf & vbCrLf
        RichTextBox2.Text = msg

    End Sub

    ''' <summary>
    ''' Commits the pending site edit when the tab changes.
    ''' </summary>
    Private Sub TabControl_Gen_Data_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_Gen_Data.SelectedIndexChanged
        BindingSource_Genba.EndEdit()
    End Sub


    ''' <summary>
    ''' A double-click on the header row gives a negative row index and is ignored.
    ''' </summary>
    Private Sub DataGridView_Main_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_Main.CellDoubleClick
        Dim genba_code As String = TextBox_Genba_Code.Text
        Dim torihiki_code As String = TextBox_Torihiki_Code.Text
        Dim syohin_code As String
        Dim oya As String

        If e.RowIndex >= 0 Then

            syohin_code = DataGridView_Main.Rows(e.RowIndex).Cells("SM_SYOHIN_CODE").Value
            oya = DataGridView_Main.Rows(e.RowIndex).Cells("SM_OYA").Value

            ' AddNew makes the new row current in the work grid, which is why the following lines
            ' can fill it through CurrentRow.
            BindingSource_G_SAGYO.AddNew()
            DataGridView_Sagyo.CurrentRow.Cells("SA_TORIHIKI_CODE").Value = torihiki_code
            DataGridView_Sagyo.CurrentRow.Cells("SA_GENBA_CODE").Value = genba_code
            DataGridView_Sagyo.CurrentRow.Cells("SA_SYOHIN_CODE").Value = syohin_code
            DataGridView_Sagyo.CurrentRow.Cells("SA_HISTORY_FLG").Value = "0"
            DataGridView_Sagyo.CurrentRow.Cells("SA_DIVISION_FLG").Value = "0"
            DataGridView_Sagyo.CurrentRow.Cells("SA_ENTRY_DAY").Value = Now
            DataGridView_Sagyo.CurrentRow.Cells("SA_OYA").Value = oya
            DataGridView_Sagyo.CurrentRow.Cells("SA_SYOHIN_NAME").Value = DataGridView_Main.Rows(e.RowIndex).Cells("SM_SYOHIN_NAME").Value
            DataGridView_Sagyo.CurrentRow.Cells("SA_SAGYO_NAME").Value = DataGridView_Main.Rows(e.RowIndex).Cells("SM_SAGYO_NAME").Value
            DataGridView_Sagyo.CurrentRow.Cells("SA_SAGYO_NAME2").Value = DataGridView_Main.Rows(e.RowIndex).Cells("SM_SAGYO_NAME2").Value
            DataGridView_Sagyo.CurrentRow.Cells("SA_SYASU").Value = "0"
            DataGridView_Sagyo.CurrentRow.Cells("SA_NINZU").Value = "0"
            DataGridView_Sagyo.CurrentRow.Cells("SA_KOSU").Value = "0"

            ' Counts start at "0", and the category then raises some of them; for example "車両"
            ' sets one vehicle and one person, while "備品" sets one item.
            If oya = "車両" Then
                DataGridView_Sagyo.CurrentRow.Cells("SA_SYASU").Value = "1"
                DataGridView_Sagyo.CurrentRow.Cells("SA_NINZU").Value = "1"
            ElseIf oya = "社員" Then
                DataGridView_Sagyo.CurrentRow.Cells("SA_NINZU").Value = "1"
            ElseIf oya = "備品" Then
                DataGridView_Sagyo.CurrentRow.Cells("SA_KOSU").Value = "1"
            End If


            ' The row is only committed to the dataset here; it is written by the work save button
            ' or the main save.
            BindingSource_G_SAGYO.EndEdit()

        End If
    End Sub

    Private Sub DataGridView_Main_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_Main.CellContentDoubleClick


    End Sub

    Private Sub Button_Sagyo_Write_Click(sender As Object, e As EventArgs) Handles Button_Sagyo_Write.Click
        '20150124
        Dim genba_code As String = TextBox_Genba_Code.Text

        ' Without a site code, nothing is saved and no message is shown.
        If genba_code = "" Then
            Exit Sub
        End If

        If MsgBox("予定作業を保存します、よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            BindingSource_G_SAGYO.EndEdit()
            ' Only the work table is written here, and then the local filter is reapplied.
            TableAdapter_GENBA_SYOHIN.Update(PriviVexDataSet1.T_GENBA_SYOHIN)

            'ローカル
            Filter_Cng()

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the product-name combo from the master rows whose OYA equals the selected tab text,
    ''' with single quotes doubled in the SQL. The leading blank entry lets the user clear the
    ''' product selection.
    ''' </summary>
    Private Sub Sagyo_Puru_Set()
        Dim sql As String
        Dim str2() As String
        Dim sflg As String
        Dim i As Integer


        ComboBox_Yotei_Sel.Items.Clear()
        ComboBox_Yotei_Sel.Items.Add("")

        sflg = TabControl_Yotei_Sel.SelectedTab.Text

        If sflg <> "" Then
            sql = "SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST WHERE History_Flg='0' And History_Flg='0' And OYA='" & Replace(sflg, "'", "''") & "'Order By SYOHIN_NAME ASC"

            sflg = BW_SQL_TextGET(sql, "SYOHIN_NAME")
            ' The query result arrives as CRLF-separated text, so empty pieces such as a trailing
            ' line break are skipped.
            str2 = Split(sflg, vbCrLf)
            For i = 0 To str2.Length - 1
                If str2(i) <> "" Then
                    ComboBox_Yotei_Sel.Items.Add(str2(i))
                End If
            Next i

            ComboBox_Yotei_Sel.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' The combo is rebuilt first and its text reset, so the filter built next uses only the
    ''' category.
    ''' </summary>
    Private Sub TabControl_Sel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_Yotei_Sel.SelectedIndexChanged
        Call Sagyo_Puru_Set()
        Call Yotei_List_Filter()


    End Sub

    ''' <summary>
    ''' The filter adds OYA only when a tab is selected and SYOHIN_NAME only when the combo text is
    ''' not empty. For example, tab "社員" with a blank combo gives the base conditions plus "And
    ''' OYA='社員'".
    ''' </summary>
    Private Sub Yotei_List_Filter()
        Dim filter As String

        filter = "HISTORY_FLG='0' And DIVISION_FLG='0' And SYOHIN_FLG=True"

        If TabControl_Yotei_Sel.SelectedIndex > -1 Then
            filter &= " And OYA='" & Replace(TabControl_Yotei_Sel.SelectedTab.Text, "'", "''") & "'"
        End If

        'コンボ
        If ComboBox_Yotei_Sel.Text <> "" Then
            filter &= " And SYOHIN_NAME='" & Replace(ComboBox_Yotei_Sel.Text, "'", "''") & "'"
        End If

        BindingSource_SHO_Sel.Filter = filter

    End Sub
    Private Sub ComboBox_Yotei_Sel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Yotei_Sel.SelectedIndexChanged
        Call Yotei_List_Filter()
    End Sub


    ''' <summary>
    ''' Start and end times are looked up from the chosen category with "S" and "E"; an empty
    ''' selection leaves the times unchanged.
    ''' </summary>
    Private Sub ComboBox_Kadou_kubun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Kadou_kubun.SelectedIndexChanged


        Dim kubun As String = ComboBox_Kadou_kubun.Text

        If kubun = "" Then
            Exit Sub
        End If

        ComboBox_Start.Text = BW_DaySel_TimeStatusGET(kubun, "S")
        ComboBox_End.Text = BW_DaySel_TimeStatusGET(kubun, "E")

    End Sub

End Class
