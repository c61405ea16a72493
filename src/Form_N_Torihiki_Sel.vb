''' <summary>
''' Lets the user pick a trading-partner company from the T_KAISYA table and hands its code and name
''' back to the screen that opened it. It also lets new companies be added and saved. The caller is
''' read from Form_Main.TSel_MOTO_F into motForm at Load, and that value both narrows the base
''' filter and decides which caller's controls receive the choice on double-click. Tab clicks
''' rebuild the filter from selFilter plus a reading range. Closing only hides the form, so one
''' instance is reused, and each time it becomes visible the table is refilled and Form_Main's
''' toolbar button is synced.
''' </summary>
Public Class Form_N_Torihiki_Sel
    Dim motForm As String
    Dim selFilter As String

    Private Sub Form_N_Torihiki_Sel_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Runs on every visibility change, including the hide done by FormClosing, before the
        ' show/hide branch below.
        WIN_SAVE(Me)      '位置とサイズを保存
        If Me.Visible Then
            Form_Main.ToolStripButton_Tori_Sel.Checked = True
            Form_Main.ToolStripButton_Tori_Sel.Visible = True
            ' Refilled on every show so the list reflects the database each time, while the
            ' BindingSource filter is left as it was.
            Me.TableAdapter_T_KAISYA.Fill(Me.PriviVexDataSet1.T_KAISYA)
        Else
            Form_Main.ToolStripButton_Tori_Sel.Checked = False
            Form_Main.ToolStripButton_Tori_Sel.Visible = False
        End If
    End Sub

    Private Sub Form_N_Torihiki_Sel_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling and hiding keeps this instance alive, so the Close calls in the double-click
        ' and clear handlers also end here, and VisibleChanged then unchecks and hides the toolbar
        ' button.
        e.Cancel = True
        Me.Visible = False
    End Sub

    Private Sub Form_Torihiki_Sel_Load(sender As Object, e As EventArgs) Handles Me.Load
        TabControl_T_KAISYA_NAME.SelectedIndex = 0

        WIN_LOAD(Me)      '位置とサイズを参照

        ' メニューのＦ１にセットされた情報（画面）をもとに処理をする。
        motForm = Form_Main.TSel_MOTO_F
        ' motForm is set only in this handler, so the caller mode chosen here stays in force until
        ' Load runs again.
        If motForm = "日程サブ" Then
            Me.Button_N_CLR.Visible = True
        Else
            Me.Button_N_CLR.Visible = False
        End If

        If motForm = "日程サブ" Then
            ' The appended text starts with And, so it relies on the filter already holding a
            ' condition; other callers keep the base filter unchanged.
            Me.BindingSource_TORI.Filter &= " And Moto_Uke_Flg=True"
        ElseIf motForm = "日程サブ・下請会社" Then
            Me.BindingSource_TORI.Filter &= " And Sita_Uke_Flg=True"
        End If
        ' Saved as the base that each tab click restores before adding its own range, so ranges
        ' never stack.
        selFilter = Me.BindingSource_TORI.Filter
    End Sub

    '***************************************************************
    '   セルをダブルクリックした場合
    '***************************************************************
    Private Sub DataGridView_Torihiki_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView_Torihiki.CellMouseDoubleClick
        Dim r As Integer = e.RowIndex
        Dim errMsg As String = ""
        ' Header double-clicks give RowIndex -1 and are ignored.
        If r >= 0 Then
            ' Cells 0 and 1 are read by position as the company code and name.
            Dim torihikiCode As String = DataGridView_Torihiki.Rows(e.RowIndex).Cells(0).Value
            Dim torihikiName As String = DataGridView_Torihiki.Rows(e.RowIndex).Cells(1).Value

            ' メニューのＦ１にセットされた情報（画面）をもとに処理をする。
            If motForm = "日程サブ" Then
                If Form_Main.MDIChild_N_Sub.IsDisposed Then
                    errMsg = "呼出元の日程詳細が有りません、処理を中止します"
                Else
                    Form_Main.MDIChild_N_Sub.TextBox_N_Torihiki_Code.Text = torihikiCode
                    Form_Main.MDIChild_N_Sub.TextBox_Kaisya_Name.Text = torihikiName
                End If
            ElseIf motForm = "日程サブ・下請会社" Then
                If Form_Main.MDIChild_N_Sub.IsDisposed Then
                    errMsg = "呼出元の日程詳細が有りません、処理を中止します"
                Else
                    ' The subcontractor case passes both values to Uke_Data_Make on the caller
                    ' instead of filling text boxes.
                    Form_Main.MDIChild_N_Sub.Uke_Data_Make(torihikiCode, torihikiName)
                End If
            ElseIf motForm = "日程" Then
                If Form_Main.MDIChildNitei.IsDisposed Then
                    errMsg = "呼出元の日程表が有りません、処理を中止します"
                Else
                    ' Only the code is sent to the schedule list; the name is not.
                    Form_Main.MDIChildNitei.TextBox_Torihiki_Code.Text = torihikiCode
                End If
            ElseIf motForm = "現場" Then
                If Form_Main.MDIChildGenba.IsDisposed Then
                    errMsg = "呼出元の現場台帳が有りません、処理を中止します"
                Else
                    Form_Main.MDIChildGenba.TextBox_Torihiki_Code.Text = torihikiCode
                    Form_Main.MDIChildGenba.TextBox_Kaisya_Name.Text = torihikiName
                End If
            ElseIf motForm = "担当" Then
                If Form_Main.MDIChildTantou.IsDisposed Then
                    errMsg = "呼出元の取引先担当者が有りません、処理を中止します"
                Else
                    Form_Main.MDIChildTantou.TextBox_Torihiki_Code.Text = torihikiCode
                    Form_Main.MDIChildTantou.TextBox_Kaisya_Name.Text = torihikiName
                End If
            End If
            If errMsg <> "" Then
                MsgBox(errMsg)
            Else
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button_N_CLR.Click
        If motForm = "日程サブ" Then
            ' Besides the company fields, the site code and site name on the schedule detail are
            ' emptied too; for any other caller the button just closes the form.
            Form_Main.MDIChild_N_Sub.TextBox_N_Torihiki_Code.Text = ""
            Form_Main.MDIChild_N_Sub.TextBox_Kaisya_Name.Text = ""
            Form_Main.MDIChild_N_Sub.TextBox_N_Genba_Code.Text = ""
            Form_Main.MDIChild_N_Sub.ComboBox_Genba_Name.Text = ""
        End If
        Close()
    End Sub
    Private Sub TabControl_T_KAISYA_NAME_Click(sender As Object, e As EventArgs) Handles TabControl_T_KAISYA_NAME.Click
        Dim index As String = TabControl_T_KAISYA_NAME.SelectedTab.Text
        Dim next_one As String = ""
        Dim filtStr As String = ""
        ' The AB tab reads no next tab; every other tab takes the next tab's text as the exclusive
        ' upper bound, though 全て and ワ read it without using it.
        If index = "AB" Then
        Else
            next_one = TabControl_T_KAISYA_NAME.TabPages(TabControl_T_KAISYA_NAME.SelectedIndex + 1).Text
        End If

        If index = "全て" Then
            filtStr = ""

        ElseIf index = "ワ" Then
            filtStr = "HONTEN_FURI >= 'ワ'"

        ElseIf index = "AB" Then
            filtStr = "HONTEN_FURI >= 'a' And HONTEN_FURI < 'あ'"
        Else
            If index <> "" Then
                ' Example: a tab titled カ followed by one titled サ gives HONTEN_FURI >= 'カ' And
                ' HONTEN_FURI < 'サ', a half-open range in string order.
                filtStr = "HONTEN_FURI >= '" + index + "' And HONTEN_FURI < '" + next_one + "'"
            End If
        End If
        ' The tab's range is added to the filter set in Load (the designer's DIVISION_FLG condition
        ' and the caller's flag).
        Me.BindingSource_TORI.Filter = selFilter
        If filtStr <> "" Then
            Me.BindingSource_TORI.Filter += " And " + filtStr
        End If
    End Sub

    ''' <summary>
    ''' Enters editing mode: only the name-reading and phone boxes plus Cancel and Save stay usable,
    ''' while navigation, tabs and grid are locked so the current row cannot change mid-edit.
    ''' </summary>
    Private Sub Data_Cng()
        Me.TextBox_KAISYA_NAME_F.Enabled = True
        Me.TextBox_TEL1.Enabled = True
        Me.BindingNavigatorMoveFirstItem.Enabled = False
        Me.BindingNavigatorMovePreviousItem.Enabled = False
        Me.BindingNavigatorMoveNextItem.Enabled = False
        Me.BindingNavigatorMoveLastItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.NaviCancelButton.Enabled = True
        Me.NaviSaveButton.Enabled = True
        Me.TabControl_T_KAISYA_NAME.Enabled = False
        Me.DataGridView_Torihiki.Enabled = False
    End Sub
    ''' <summary>
    ''' Reverse of Data_Cng, returning to browsing mode after Cancel or Save.
    ''' </summary>
    Private Sub Data_Look()
        Me.TextBox_KAISYA_NAME_F.Enabled = False
        Me.TextBox_TEL1.Enabled = False
        Me.BindingNavigatorMoveFirstItem.Enabled = True
        Me.BindingNavigatorMovePreviousItem.Enabled = True
        Me.BindingNavigatorMoveNextItem.Enabled = True
        Me.BindingNavigatorMoveLastItem.Enabled = True
        Me.BindingNavigatorAddNewItem.Enabled = True
        Me.NaviCancelButton.Enabled = False
        Me.NaviSaveButton.Enabled = False
        Me.TabControl_T_KAISYA_NAME.Enabled = True
        Me.DataGridView_Torihiki.Enabled = True
    End Sub
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

        Data_Cng()

    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Paint(sender As Object, e As PaintEventArgs) Handles BindingNavigatorMoveFirstItem.Paint
        ' Paint fires repeatedly, so this acts as a watch: a current row whose code box is empty
        ' (codes are assigned only on save) keeps the form in editing mode.
        If Me.BindingSource_TORI.Count > 0 AndAlso Me.TextBox_Torihiki_Code.Text = "" Then
            Call Data_Cng()

        End If
    End Sub

    Private Sub NaviCancelButton_Click(sender As Object, e As EventArgs) Handles NaviCancelButton.Click
        ' Discards pending edits on the current row, then unlocks browsing.
        Me.BindingSource_TORI.CancelEdit()

        Call Data_Look()
    End Sub

    Private Sub NaviSaveButton_Click(sender As Object, e As EventArgs) Handles NaviSaveButton.Click
        If MsgBox("変更データを登録します、よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            Me.BindingSource_TORI.EndEdit()

            'NEXT CODE SET
            Dim Next_Code As String = Last_Num_Get("T_KAISYA", "TORIHIKI_CODE", "T" + Mid(CStr(Now()), 3, 2))
            ' Characters 4 to 7 of the returned code become the counter, e.g. T240012 gives 12,
            ' and each new row then takes the next number.
            Dim i_num As Integer = CInt(Mid(Next_Code, 4, 4))

            Dim dtaRow() As PRIVIVEXDataSet.T_KAISYARow
            dtaRow = PriviVexDataSet1.Tables("T_KAISYA").Select()

            ' Every row is scanned, but only null fields are filled: a null code gets a serial,
            ' and null HISTORY_FLG, DIVISION_FLG and ENTRY_DAY get defaults, so existing rows keep
            ' their values.
            For cnt As Integer = 0 To dtaRow.Length - 1
                If IsDBNull(dtaRow(cnt).Item("TORIHIKI_CODE")) Then   '新規データのキー項目にシリアルをセットする
                    i_num += 1
                    dtaRow(cnt).Item("TORIHIKI_CODE") = Serial_Make("T", i_num)
                End If
                If IsDBNull(dtaRow(cnt).Item("HISTORY_FLG")) Then 'HISTORY_FLGの初期化
                    dtaRow(cnt).Item("HISTORY_FLG") = "0"
                End If
                If IsDBNull(dtaRow(cnt).Item("DIVISION_FLG")) Then 'DIVISION_FLGの初期化
                    dtaRow(cnt).Item("DIVISION_FLG") = "0"
                End If
                If IsDBNull(dtaRow(cnt).Item("ENTRY_DAY")) Then 'ENTRY_DAYの初期化
                    dtaRow(cnt).Item("ENTRY_DAY") = Now()
                End If
            Next
            ' Update writes the changes, then Fill reloads so the grid shows the rows as stored.
            Me.TableAdapter_T_KAISYA.Update(Me.PriviVexDataSet1.T_KAISYA)
            Me.TableAdapter_T_KAISYA.Fill(Me.PriviVexDataSet1.T_KAISYA)
            Call Data_Look()

        End If

    End Sub

End Class
