''' <summary>
''' Maintains rows of the J_STATUS_MST table through a grid bound to BindingSource_ST, and the
''' selected tab decides which CLASS_B rows the filter shows. Load fills the table and the lookup
''' combo boxes. Add creates a row with a generated serial and locks navigation until Save or
''' Cancel, and Save assigns a display order when one is missing, writes the changes and reloads the
''' table. The Up and Down buttons swap View_Order values between neighbours of the same CLASS_S
''' only in the bound data, so the new order reaches the database only when Save runs. The flag
''' combo box and the grid's current row are kept in step in both directions.
''' </summary>
Public Class Form_Status

    ''' <summary>
    ''' Re-applies the tab filter whenever the form is entered, so the grid matches the current tab.
    ''' </summary>
    Private Sub Form_Status_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        '選択イベント発生によるフィルター変更
        Filter_Cng()
    End Sub

    Private Sub Form_Status_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '画面情報の保存
        Call WIN_SAVE(Me)
    End Sub

    ''' <summary>
    ''' Removing TabPage3 at the end leaves tab indices 0 and 1, which are the only indices that
    ''' Filter_Cng and Button_Add handle.
    ''' </summary>
    Private Sub Form_Status_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '管理ステータス設定テーブルの取り込み
        TableAdapter_J_STATUS_MST.Fill(PriviVexDataSet1.J_STATUS_MST)

        '画面情報の読込
        Call WIN_LOAD(Me)

        '小分類リストコンボボックス設定
        Dim i As Integer
        ComboBox_Class_S.Items.Clear()
        Dim Item1 As String
        Item1 = BW_ST_ClsS_ListGET()
        Dim Item_v() As String
        Item_v = Split(Item1, vbCrLf)

        ' The lookup list comes back as one CRLF-separated string, and empty entries are skipped,
        ' such as the one after a trailing CRLF.
        For i = 0 To Item_v.Length - 1
            If Item_v(i) <> "" Then
                ComboBox_Class_S.Items.Add(Item_v(i))
            End If
        Next

        '時間コンボボックス設定
        ComboBox_Start_Time.Items.Clear()
        ComboBox_End_Time.Items.Clear()
        Dim Item As String
        Item = PuruDataGet_Time()
        Dim Item_Ary() As String
        Item_Ary = Split(Item, vbCrLf)

        ' Each time entry is added to both the start and end combos, so the two combos always
        ' offer the same choices.
        For i = 0 To Item_Ary.Length - 1
            If Item_Ary(i) <> "" Then
                ComboBox_Start_Time.Items.Add(Item_Ary(i))
                ComboBox_End_Time.Items.Add(Item_Ary(i))
            End If
        Next

        'タブを削除
        TabControl_Sel.TabPages.Remove(TabControl_Sel.TabPages("TabPage3"))

    End Sub

    ''' <summary>
    ''' Colours every cell of a row by its DIVISION_FLG: LightCyan when the value is DBNull,
    ''' LightPink when the value compares equal to True, and white otherwise.
    ''' </summary>
    Private Sub DataGridView_Main_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Main.CellFormatting
        If IsDBNull(DataGridView_Main.Rows(e.RowIndex).Cells("DIVISION_FLG").Value) = True Then
            e.CellStyle.BackColor = Color.LightCyan
        ElseIf DataGridView_Main.Rows(e.RowIndex).Cells("DIVISION_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightPink
        Else
            e.CellStyle.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Tab 0 shows Day_Class rows, disables the small-class combo and shows the time group. Tab 1
    ''' shows SYAIN rows and hides the time group. For any other index the previous filter stays in
    ''' place, but the combo is still re-enabled first.
    ''' </summary>
    Private Sub Filter_Cng() 'フィルター変更
        'タブ選択による絞込切替

        Dim SelTab As Integer = TabControl_Sel.SelectedIndex
        ComboBox_Class_S.Enabled = True
        If SelTab = 0 Then '日付区分
            BindingSource_ST.Filter = "CLASS_B='Day_Class'"
            ComboBox_Class_S.Enabled = False
            GroupBox_Time.Visible = True
        ElseIf SelTab = 1 Then '社員付加情報
            BindingSource_ST.Filter = "CLASS_B='SYAIN'"
            GroupBox_Time.Visible = False
        End If
        DataGridView_Main.Refresh()
    End Sub

    Private Sub TabControl_Sel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl_Sel.SelectedIndexChanged
        '選択イベント発生によるフィルター変更
        Filter_Cng()
    End Sub

    ''' <summary>
    ''' Navigation is locked first so the new row stays current while its defaults are set. The tab
    ''' index decides CLASS_B, so the new row matches the active filter.
    ''' </summary>
    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click
        'ボタン追加
        Dim Shift_Tab As Integer = TabControl_Sel.SelectedIndex  'データグリッドと同じタブ状況を保つ

        Dim SerialNow As String
        Dim newCode As Integer

        Call Bottun_Look() '画面操作　無効
        BindingSource_ST.AddNew()

        ' A DIVISION_FLG of "0" corresponds to the 表示 choice, which the combo box is set to below.
        DataGridView_Main.CurrentRow.Cells("DIVISION_FLG").Value = "0"
        DataGridView_Main.CurrentRow.Cells("History_FLG").Value = "0"
        If Shift_Tab = 0 Then '日付区分　作成
            DataGridView_Main.CurrentRow.Cells("Class_B").Value = "Day_Class"
            DataGridView_Main.CurrentRow.Cells("Class_S").Value = "日付区分"
        ElseIf Shift_Tab = 1 Then '社員付加情報　作成
            DataGridView_Main.CurrentRow.Cells("Class_B").Value = "SYAIN"
        End If

        ComboBox_Divi_Flg.Text = "表示"

        ' The serial prefix is "ST" plus two characters of the current date-time's string form,
        ' starting at position 3. Last_Num_Get is asked for the latest ST_SERIAL with that prefix.
        SerialNow = Module_PRIVIVEX.Last_Num_Get("J_STATUS_MST", "ST_SERIAL", "ST" & Mid(Now(), 3, 2))
        ' Characters 5 to 8 of that serial are the running number. If they read "0012", newCode is
        ' 12 and Serial_Make receives 13.
        newCode = CInt(Mid(SerialNow, 5, 4))

        DataGridView_Main.CurrentRow.Cells("ST_SERIAL").Value = Module_PRIVIVEX.Serial_Make("ST", newCode + 1)


    End Sub

    ''' <summary>
    ''' CancelEdit drops the pending new or edited row, and then navigation is unlocked again.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        'キャンセル
        '編集取り消し
        BindingSource_ST.CancelEdit()
        Call Bottun_Ok() '画面操作 有効

    End Sub

    ''' <summary>
    ''' When View_Order is null, as on a row from Add, it gets one more than the largest View_Order
    ''' among rows of the same CLASS_S. With existing orders 1, 2 and 5 it becomes 6. With none it
    ''' becomes 1, because iVO starts at 0.
    ''' </summary>
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        '保存

        ''-----------------表示順Code生成---------------------
        If IsDBNull(DataGridView_Main.CurrentRow.Cells("View_Order").Value) = True Then
            Dim ClassS As String = DataGridView_Main.CurrentRow.Cells("CLASS_S").Value
            Dim iVO As Integer
            '現状最大の表示順をサーチ。
            For i As Integer = 0 To DataGridView_Main.RowCount - 1
                If IsDBNull(DataGridView_Main.Rows(i).Cells("View_Order").Value) = False Then
                    If ClassS = DataGridView_Main.Rows(i).Cells("CLASS_S").Value _
                        And iVO < CInt(DataGridView_Main.Rows(i).Cells("View_Order").Value) Then
                        iVO = DataGridView_Main.Rows(i).Cells("View_Order").Value
                    End If
                End If
            Next
            DataGridView_Main.CurrentRow.Cells("View_Order").Value = iVO + 1
        End If

        ''-----------------保存       ------------------------

        BindingSource_ST.EndEdit()
        ' EndEdit has already committed the grid edit to the table, so Update writes both inserts
        ' and changes. Fill then reloads the table so the grid reflects the database.
        TableAdapter_J_STATUS_MST.Update(PriviVexDataSet1.J_STATUS_MST)
        TableAdapter_J_STATUS_MST.Fill(PriviVexDataSet1.J_STATUS_MST)
        Call Bottun_Ok() '画面操作　有効

        MsgBox("保存しました")
    End Sub

    ''' <summary>
    ''' Writes the chosen flag back to the current row: 表示 stores "0" and 非表示 stores "9". Any other
    ''' text leaves the cell unchanged.
    ''' </summary>
    Private Sub ComboBox_Divi_Flg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Divi_Flg.SelectedIndexChanged
        '区分フラグコンボボックス　選択時
        If ComboBox_Divi_Flg.Text = "表示" Then
            DataGridView_Main.CurrentRow.Cells("Division_Flg").Value = "0"
        ElseIf ComboBox_Divi_Flg.Text = "非表示" Then
            DataGridView_Main.CurrentRow.Cells("Division_Flg").Value = "9"
        End If
    End Sub

    ''' <summary>
    ''' Disables tab switching, the grid and the Add, Up and Down buttons. Save and Cancel stay
    ''' enabled, and each of them calls Bottun_Ok to undo this.
    ''' </summary>
    Private Sub Bottun_Look() '編集ボタン　無効化
        TabControl_Sel.Enabled = False
        DataGridView_Main.Enabled = False
        Button_Add.Enabled = False
        Button_Up.Enabled = False
        Button_Down.Enabled = False
    End Sub

    Private Sub Bottun_Ok() '編集ボタン　有効化
        TabControl_Sel.Enabled = True
        DataGridView_Main.Enabled = True
        Button_Add.Enabled = True
        Button_Up.Enabled = True
        Button_Down.Enabled = True
    End Sub

    ''' <summary>
    ''' Swaps the current row with the row one place higher in the same CLASS_S. With View_Order 3,
    ''' the row at 2 becomes 3 and the current row becomes 2. The changes stay in the bound table
    ''' until Save.
    ''' </summary>
    Private Sub Button_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Up.Click
        '上へ　ボタン押下
        Dim Shift_Tab As Integer = TabControl_Sel.SelectedIndex
        If IsDBNull(DataGridView_Main.CurrentRow.Cells("ST_SERIAL").Value) = False Then

            Dim Nnm As String = DataGridView_Main.CurrentRow.Cells("ST_SERIAL").Value
            Dim CLs As String = DataGridView_Main.CurrentRow.Cells("CLASS_S").Value
            Dim VOr As Integer = DataGridView_Main.CurrentRow.Cells("View_Order").Value

            ' Order 1 is the top of the class, so nothing moves.
            If VOr = 1 Then Exit Sub

            ' In each row the order check runs before the serial check, so the two assignments
            ' never hit the same row, whatever order the rows come in. If no row holds VOr-1, only
            ' the current row moves up by one.
            For i As Integer = 0 To DataGridView_Main.RowCount - 1
                If CLs = DataGridView_Main.Rows(i).Cells("CLASS_S").Value Then

                    If CInt(DataGridView_Main.Rows(i).Cells("View_Order").Value) = VOr - 1 Then
                        DataGridView_Main.Rows(i).Cells("View_Order").Value = VOr
                    End If

                    If DataGridView_Main.Rows(i).Cells("ST_SERIAL").Value = Nnm Then

                        DataGridView_Main.Rows(i).Cells("View_Order").Value = VOr - 1

                    End If
                End If
            Next


        End If
    End Sub

    ''' <summary>
    ''' Mirrors Button_Up_Click to move the row one place down. It first checks that a row of the
    ''' same CLASS_S holds View_Order+1, so the last row of a class does not move. For example, rows
    ''' at 2 and 3 trade values.
    ''' </summary>
    Private Sub Button_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Down.Click
        '下へ　ボタン押下
        Dim Shift_Tab As Integer = TabControl_Sel.SelectedIndex
        If IsDBNull(DataGridView_Main.CurrentRow.Cells("ST_SERIAL").Value) = False Then
            Dim Nnm As String = DataGridView_Main.CurrentRow.Cells("ST_SERIAL").Value
            Dim CLs As String = DataGridView_Main.CurrentRow.Cells("CLASS_S").Value
            Dim VOr As Integer = DataGridView_Main.CurrentRow.Cells("View_Order").Value

            Dim HasNext As Boolean = False
            For j As Integer = 0 To DataGridView_Main.RowCount - 1
                If CLs = DataGridView_Main.Rows(j).Cells("CLASS_S").Value _
                    AndAlso CInt(DataGridView_Main.Rows(j).Cells("View_Order").Value) = VOr + 1 Then
                    HasNext = True
                End If
            Next
            If Not HasNext Then Exit Sub

            For i As Integer = 0 To DataGridView_Main.RowCount - 1
                If CLs = DataGridView_Main.Rows(i).Cells("CLASS_S").Value Then

                    If CInt(DataGridView_Main.Rows(i).Cells("View_Order").Value) = VOr + 1 Then
                        DataGridView_Main.Rows(i).Cells("View_Order").Value = VOr
                    End If

                    If DataGridView_Main.Rows(i).Cells("ST_SERIAL").Value = Nnm Then

                        DataGridView_Main.Rows(i).Cells("View_Order").Value = VOr + 1

                    End If
                End If
            Next


        End If
    End Sub

    ''' <summary>
    ''' Sets the flag combo to match the current row: "0" shows 表示 and "9" shows 非表示.
    ''' </summary>
    Private Sub DataGridView_Main_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView_Main.SelectionChanged
        'データグリッドの選択セルが変わった時のコンボボックス切替え
        Try
            If DataGridView_Main.CurrentRow.Cells("Division_Flg").Value = "0" Then
                ComboBox_Divi_Flg.Text = "表示"
            ElseIf DataGridView_Main.CurrentRow.Cells("Division_Flg").Value = "9" Then
                ComboBox_Divi_Flg.Text = "非表示"
            End If
        Catch
            ' Any failure while reading the cell, such as when there is no current row, clears the
            ' combo text.
            ComboBox_Divi_Flg.Text = ""
        End Try


    End Sub
End Class
