' Handlers on the equipment form for price rows, record editing and grid colouring. Adding prices
' resolves product codes for the chosen equipment type and name, then copies each code's master
' row into J_SYOHIN_USE unless the pair is already linked. Add sets the form into new-record mode
' through Bottun_Look; Save or Cancel returns it through Bottun_Ok, and ope_mode carries that
' state. Deletion of equipment only flags a row, while the context menu removes movement or price
' rows outright.
Imports System.Data.OleDb
Partial Public Class Form_Bihin
    Inherits System.Windows.Forms.Form

#Region "メニュー"

    Private Sub Button_T_ADD_Click(sender As System.Object, e As System.EventArgs) Handles Button_T_ADD.Click
        Dim i As Integer
        Dim filter_str As String
        Dim bihin_str As String = "備品"
        Dim IDOU_BIHIN_SYOHIN_CODE As String
        Dim Split_IDOU_BIHIN_SYOHIN_CODE() As String
        Dim BIHIN_CODE As String

        Dim IDOU_BIHIN_DEV_S_TIME As String
        Dim IDOU_BIHIN_DEV_E_TIME As String
        Dim IDOU_BIHIN_DEV_KOUSOKU_TIME As String
        Dim VIEW_ORDER As Integer
        Dim IDOU_BIHIN_MONEY_KAI As Integer
        Dim IDOU_BIHIN_MONEY_URI As Integer
        Dim IDOU_BIHIN_MONEY_KAI_Zan As Integer
        Dim IDOU_BIHIN_MONEY_URI_Zan As Integer
        Dim IDOU_BIHIN_MONEY_KAI_Cikoku As Integer
        Dim IDOU_BIHIN_MONEY_URI_Cikoku As Integer
        Dim AddCount As Integer = 0

        '-----------------------------------------------------
        '単価を取得
        '-----------------------------------------------------
        Dim str As String = ""
        ' The equipment code is required because it becomes OYA_CODE on every inserted row and is
        ' part of the duplicate check.
        BIHIN_CODE = TextBox_bihin_Code.Text
        If BIHIN_CODE = "" Then
            str = str & bihin_str & "が未選択です" & vbNewLine
        End If
        If str <> "" Then
            MsgBox(str)
            Exit Sub
        End If
        ' The result is treated as one string of codes, each followed by a line break.
        IDOU_BIHIN_SYOHIN_CODE = BW_Syohin_CodeGET(bihin_str, ComboBox_Bihin_Type.Text, ComboBox_Bihin_Name.Text)
        If IDOU_BIHIN_SYOHIN_CODE = "" Then
            MsgBox("商品MSTに未登録です、先に登録して下さい")
            Exit Sub
        End If
        ' Because every code ends with a line break, Split leaves an empty last element, which the
        ' loop stops short of. For example, "A" & vbNewLine & "B" & vbNewLine splits into "A", "B"
        ' and "", and only "A" and "B" are visited.
        Split_IDOU_BIHIN_SYOHIN_CODE = Split(IDOU_BIHIN_SYOHIN_CODE, vbNewLine)
        For i = 0 To Split_IDOU_BIHIN_SYOHIN_CODE.Length - 2
            '既に登録が有るか無いかチェック
            filter_str = "SELECT COUNT(*) From J_SYOHIN_USE WHERE History_Flg='0' And Division_Flg='0'"
            filter_str = filter_str & " And OYA='" & bihin_str & "'"
            filter_str = filter_str & " And SYOHIN_CODE='" & Replace(Split_IDOU_BIHIN_SYOHIN_CODE(i), "'", "''") & "'"
            filter_str = filter_str & " And OYA_CODE='" & Replace(BIHIN_CODE, "'", "''") & "'"
            subReader = Access_Execute_Sub(filter_str)
            subReader.Read()
            ' And evaluates both sides, so the count is read even for an empty code. An insert
            ' happens only for a non-empty code with zero existing links.
            If Split_IDOU_BIHIN_SYOHIN_CODE(i) <> "" And subReader(0) = 0 Then
                subReader.Close()
                '存在しなければ新規作成(商品コードが揃っていればそのまま値を流用する)
                filter_str = "SELECT * FROM J_SYOHIN_MST"
                filter_str = filter_str & " WHERE History_Flg='0' And Division_Flg='0'"
                filter_str = filter_str & " And SYOHIN_CODE='" & Replace(Split_IDOU_BIHIN_SYOHIN_CODE(i), "'", "''") & "'"
                subReader = Access_Execute_Sub(filter_str)
                ' With no current master row for the code, nothing is inserted and AddCount is
                ' unchanged.
                If subReader.Read() = True Then
                    ' The locals are reset for each code so that a NULL column in this master row
                    ' cannot carry over a value from the previous code.
                    VIEW_ORDER = 0
                    IDOU_BIHIN_MONEY_KAI = 0
                    IDOU_BIHIN_MONEY_URI = 0
                    IDOU_BIHIN_MONEY_KAI_Zan = 0
                    IDOU_BIHIN_MONEY_URI_Zan = 0
                    IDOU_BIHIN_MONEY_KAI_Cikoku = 0
                    IDOU_BIHIN_MONEY_URI_Cikoku = 0
                    IDOU_BIHIN_DEV_S_TIME = ""
                    IDOU_BIHIN_DEV_E_TIME = ""
                    IDOU_BIHIN_DEV_KOUSOKU_TIME = ""
                    '値をコピー
                    If IsDBNull(subReader("VIEW_ORDER")) = False Then
                        VIEW_ORDER = CInt(subReader("VIEW_ORDER"))
                    End If
                    If IsDBNull(subReader("MONEY_KAI")) = False Then
                        IDOU_BIHIN_MONEY_KAI = CInt(subReader("MONEY_KAI"))
                    End If
                    If IsDBNull(subReader("MONEY_URI")) = False Then
                        IDOU_BIHIN_MONEY_URI = CInt(subReader("MONEY_URI"))
                    End If
                    If IsDBNull(subReader("MONEY_KAI_Zan")) = False Then
                        IDOU_BIHIN_MONEY_KAI_Zan = CInt(subReader("MONEY_KAI_Zan"))
                    End If
                    If IsDBNull(subReader("MONEY_URI_Zan")) = False Then
                        IDOU_BIHIN_MONEY_URI_Zan = CInt(subReader("MONEY_URI_Zan"))
                    End If
                    If IsDBNull(subReader("MONEY_KAI_Cikoku")) = False Then
                        IDOU_BIHIN_MONEY_KAI_Cikoku = CInt(subReader("MONEY_KAI_Cikoku"))
                    End If
                    If IsDBNull(subReader("MONEY_URI_Cikoku")) = False Then
                        IDOU_BIHIN_MONEY_URI_Cikoku = CInt(subReader("MONEY_URI_Cikoku"))
                    End If
                    If IsDBNull(subReader("DEF_S_TIME")) = False Then
                        IDOU_BIHIN_DEV_S_TIME = subReader("DEF_S_TIME")
                    End If
                    If IsDBNull(subReader("DEF_E_TIME")) = False Then
                        IDOU_BIHIN_DEV_E_TIME = subReader("DEF_E_TIME")
                    End If
                    If IsDBNull(subReader("DEF_KOUSOKU_TIME")) = False Then
                        IDOU_BIHIN_DEV_KOUSOKU_TIME = subReader("DEF_KOUSOKU_TIME")
                    End If

                    ' Every column is written as a quoted literal, including the numbers. Text
                    ' fields have single quotes doubled, and NULL text columns become empty
                    ' strings through concatenation with "".
                    filter_str = "INSERT INTO J_SYOHIN_USE ("
                    filter_str = filter_str & "SYOHIN_CODE,"
                    filter_str = filter_str & "HISTORY_FLG,"
                    filter_str = filter_str & "DIVISION_FLG,"
                    filter_str = filter_str & "ENTRY_DAY,"
                    filter_str = filter_str & "OYA,"
                    filter_str = filter_str & "OYA_CODE,"
                    filter_str = filter_str & "DAY_CLASS,"
                    filter_str = filter_str & "VIEW_ORDER,"
                    filter_str = filter_str & "SYOHIN_NAME,"
                    filter_str = filter_str & "SAGYO_NAME,"
                    filter_str = filter_str & "MONEY_KAI,"
                    filter_str = filter_str & "MONEY_URI,"
                    filter_str = filter_str & "MONEY_KAI_Zan,"
                    filter_str = filter_str & "MONEY_URI_Zan,"
                    filter_str = filter_str & "MONEY_KAI_Cikoku,"
                    filter_str = filter_str & "MONEY_URI_Cikoku,"
                    filter_str = filter_str & "DEF_S_TIME,"
                    filter_str = filter_str & "DEF_E_TIME,"
                    filter_str = filter_str & "DEF_KOUSOKU_TIME"
                    filter_str = filter_str & ") VALUES ("
                    filter_str = filter_str & "'" & Replace(Split_IDOU_BIHIN_SYOHIN_CODE(i), "'", "''") & "',"
                    filter_str = filter_str & "'" & "0" & "',"
                    filter_str = filter_str & "'" & "0" & "',"
                    ' Now is placed between # delimiters as an Access date literal, so its text
                    ' form must be one Access can parse.
                    filter_str = filter_str & "#" & Now & "#,"
                    filter_str = filter_str & "'" & bihin_str & "',"
                    filter_str = filter_str & "'" & Replace(BIHIN_CODE, "'", "''") & "',"
                    filter_str += "'" & Replace(subReader("DAY_CLASS") & "", "'", "''") & "',"
                    filter_str = filter_str & "'" & VIEW_ORDER & "',"
                    filter_str += "'" & Replace(subReader("SYOHIN_NAME") & "", "'", "''") & "',"
                    filter_str += "'" & Replace(subReader("SAGYO_NAME") & "", "'", "''") & "',"
                    filter_str = filter_str & "'" & IDOU_BIHIN_MONEY_KAI & "',"
                    filter_str = filter_str & "'" & IDOU_BIHIN_MONEY_URI & "',"
                    filter_str = filter_str & "'" & IDOU_BIHIN_MONEY_KAI_Zan & "',"
                    filter_str = filter_str & "'" & IDOU_BIHIN_MONEY_URI_Zan & "',"
                    filter_str = filter_str & "'" & IDOU_BIHIN_MONEY_KAI_Cikoku & "',"
                    filter_str = filter_str & "'" & IDOU_BIHIN_MONEY_URI_Cikoku & "',"
                    filter_str = filter_str & "'" & Replace(IDOU_BIHIN_DEV_S_TIME & "", "'", "''") & "',"
                    filter_str = filter_str & "'" & Replace(IDOU_BIHIN_DEV_E_TIME & "", "'", "''") & "',"
                    filter_str = filter_str & "'" & Replace(IDOU_BIHIN_DEV_KOUSOKU_TIME & "", "'", "''") & "'"
                    filter_str = filter_str & ")"
                    ' The reader is closed only after DAY_CLASS, SYOHIN_NAME and SAGYO_NAME have
                    ' been read from it for the INSERT text.
                    subReader.Close()
                    Access_Execute(filter_str)
                    AddCount += 1
                End If
            Else
                subReader.Close()
            End If
        Next
        ' One commit after the loop covers every insert made in this click.
        Access_Commit()
        If AddCount > 0 Then
            ' The list is refreshed only when rows were added. The message reports how many codes
            ' were inserted, not how many were resolved.
            Filter_Cng()
            MsgBox(CStr(AddCount) & "件の商品単価を追加しました")
        Else
            MsgBox("追加単価は有りません")
        End If

    End Sub
    ''' <summary>
    ''' Locks navigation and the grid so the new row cannot be left while it is edited. It sets
    ''' ope_mode, which makes Save run the duplicate check, and shows the check button.
    ''' </summary>
    Private Sub Bottun_Look()
        Filter_Cng()
        Panel_Sel.Enabled = False
        DataGridView_Bihin.Enabled = False
        Button_Add.Enabled = False
        Button_Del.Enabled = False
        TabControl1.Enabled = False
        BindingNavigator1.Enabled = False
        Button_Data_Chk.Visible = True
        ope_mode = "新規"
    End Sub
    ''' <summary>
    ''' Reverses Bottun_Look after Save or Cancel and clears ope_mode, so later saves skip the
    ''' duplicate check.
    ''' </summary>
    Private Sub Bottun_Ok()
        Filter_Cng()
        Panel_Sel.Enabled = True
        DataGridView_Bihin.Enabled = True
        Button_Add.Enabled = True
        Button_Del.Enabled = True
        TabControl1.Enabled = True
        BindingNavigator1.Enabled = True
        Button_Data_Chk.Visible = False
        ope_mode = ""
    End Sub
    Private Sub New_Add()
        Dim wkstr As String
        Dim wknum As Integer

        ' AddNew makes the new row current. Both flags are then set to "0", the value the queries
        ' and the red colouring treat as live.
        BindingSource_Bihin.AddNew()
        DataGridView_Bihin.CurrentRow.Cells("B_History_FLG").Value = "0"
        DataGridView_Bihin.CurrentRow.Cells("B_DIVISION_FLG").Value = "0"
        ' Mid(Now, 3, 2) takes characters 3 and 4 of the current date text. With a "2026/..."
        ' format that is "26", so the prefix is "B26". The result depends on the culture's date
        ' format.
        wkstr = Last_Num_Get("J_BIHIN", "BIHIN_CODE", "B" & Mid(Now, 3, 2))
        ' Characters 4 to 7 of the last code (after B and the year) are taken as the counter. For
        ' example, "B260041" gives 41 and the new serial is made from 42. If those characters are
        ' not numeric, the implicit conversion fails.
        wknum = Mid(wkstr, 4, 4)
        TextBox_bihin_Code.Text = Serial_Make("B", wknum + 1)
        DataGridView_Bihin.Invalidate()
        ' The form enters new-record mode only after the code is filled in.
        Bottun_Look()
    End Sub
    Private Sub Button_Add_Click(sender As System.Object, e As System.EventArgs) Handles Button_Add.Click
        New_Add()
    End Sub

    Private Sub Button_Save_Click(sender As System.Object, e As System.EventArgs) Handles Button_Save.Click
        Dim str As String = ""
        Dim wkStr As String
        Dim keepPosition As Integer
        Dim seq As String = ""
        ' All missing required fields are gathered into one message before anything is saved.
        If ComboBox_Bihin_Type.Text = "" Then
            str = str & "管理属性が未設定です" & vbNewLine
        End If

        If ComboBox_Bihin_Name.Text = "" Then
            str = str & "名称が未設定です" & vbNewLine
        End If
        If TextBox_Bihin_No.Text = "" Then
            str = str & "管理番号が未設定です" & vbNewLine
        End If

        If str <> "" Then
            str = "必須情報に不備が有ります" & vbNewLine & vbNewLine & str & vbNewLine
            str = str & "黄色の必須情報を補充して下さい、保存を中止します！"
            MsgBox(str)
            Return
        End If

        If MsgBox("変更データを登録します、よろしいですか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then Return
        ' The duplicate warning applies only to new records, and the user may still save after
        ' seeing it.
        If ope_mode = "新規" Then
            str = Same_Chk()
            If str <> "" Then
                str = str & vbNewLine & vbNewLine & "登録しますか？"
                If MsgBox(str, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
                    Exit Sub
                End If
            End If
        End If

        ' The entry date is set only on the first save and is never overwritten later.
        If IsDBNull(DataGridView_Bihin.CurrentRow.Cells("B_ENTRY_DAY").Value) = True Then
            DataGridView_Bihin.CurrentRow.Cells("B_ENTRY_DAY").Value = Now()
        End If
        ' The code is kept before Update and Fill, because Fill reloads the table and the binding
        ' position may move.
        wkStr = TextBox_bihin_Code.Text
        Me.BindingSource_Bihin.EndEdit()
        Me.TableAdapter_J_BIHIN.Update(Me.PriviVexDataSet1.J_BIHIN)
        Me.TableAdapter_J_BIHIN.Fill(Me.PriviVexDataSet1.J_BIHIN)
        ' Find returns -1 when the code is not found after the reload. The position is then left
        ' where Fill put it.
        keepPosition = BindingSource_Bihin.Find("BIHIN_CODE", wkStr)
        If keepPosition >= 0 Then
            BindingSource_Bihin.Position = keepPosition
        End If
        Bottun_Ok()
        MsgBox("保存しました")

    End Sub

    Private Sub Button_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Button_Cancel.Click

        ' Unsaved edits to the current row are dropped before the controls are unlocked.
        Me.BindingSource_Bihin.CancelEdit()
        Bottun_Ok()

    End Sub

    Private Sub Button_Del_Click(sender As System.Object, e As System.EventArgs) Handles Button_Del.Click
        If MsgBox("データを削除します、よろしいですか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then Return

        ' The row stays in the table and is only flagged. Any value other than "0" makes
        ' CellFormatting paint it red. This handler does not call the table adapter.
        DataGridView_Bihin.CurrentRow.Cells("B_DIVISION_FLG").Value = "削除"
        Me.BindingSource_Bihin.EndEdit()
        Me.DataGridView_Bihin.Refresh()
    End Sub

    Private Sub DataGridView_Bihin_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Bihin.CellFormatting
        ' The check for DBNull comes first so that the comparison with "0" runs only on a real
        ' value.
        If IsDBNull(DataGridView_Bihin.Rows(e.RowIndex).Cells("B_DIVISION_FLG").Value) = False Then
            If DataGridView_Bihin.Rows(e.RowIndex).Cells("B_DIVISION_FLG").Value <> "0" Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If
    End Sub
    Private Sub DataGridView_B_Move_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_B_Move.CellFormatting
        ' A true BIHIN_SHIME_FLG takes priority over BIHIN_END_FLG, so only one of the two blue
        ' shades is used.
        If DataGridView_B_Move.Rows(e.RowIndex).Cells("BIHIN_SHIME_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightBlue
        ElseIf DataGridView_B_Move.Rows(e.RowIndex).Cells("BIHIN_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightCyan
        End If
        ' END_STATE is checked last, so a non-empty value other than "終了" turns the row red and
        ' overrides either blue.
        If IsDBNull(DataGridView_B_Move.Rows(e.RowIndex).Cells("END_STATE").Value) = False Then
            If Not (DataGridView_B_Move.Rows(e.RowIndex).Cells("END_STATE").Value = "" Or _
                    DataGridView_B_Move.Rows(e.RowIndex).Cells("END_STATE").Value = "終了") Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If

    End Sub
    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' The grid the context menu was opened on decides which binding source and table adapter
        ' the removal goes to.
        Dim cms As System.Windows.Forms.Control = ContextMenuStrip1.SourceControl
        If cms.Name = "DataGridView_B_Move" Then
            ' Movement rows need a confirmation, while price rows below are removed at once. In
            ' both cases Update writes the removal to the database immediately.
            If MsgBox("データを削除します、本当によろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                Me.BindingSource_B_Idou.RemoveCurrent()
                Me.TableAdapter_J_BIHIN_MOVE.Update(Me.PriviVexDataSet1.J_BIHIN_MOVE)
            End If
        ElseIf cms.Name = "DataGridView_Tanka_List" Then
            Me.BindingSource_Tanka.RemoveCurrent()
            Me.TableAdapter_J_SYOHIN_USE.Update(Me.PriviVexDataSet1.J_SYOHIN_USE)
        End If

    End Sub

    ''' <summary>
    ''' Has no return type, so it returns Object. The caller gets an empty string when there is no
    ''' match, or the warning text otherwise.
    ''' </summary>
    Private Function Same_Chk()
        Dim str As Object = ""
        Dim num As Integer
        ' Only HISTORY_FLG is filtered, so rows flagged as deleted through DIVISION_FLG still
        ' count as duplicates of the management number.
        num = BW_SQL_TextGET2("SELECT COUNT(*) FROM J_BIHIN WHERE HISTORY_FLG='0' And BIHIN_NO='" & Replace(TextBox_Bihin_No.Text, "'", "''") & "'")
        If num > 0 Then
            str += "既に同じ管理番号が登録されています！" & vbNewLine
        End If
        Return str
    End Function

    ''' <summary>
    ''' The button is visible only in new-record mode. It runs the same check as Save, without
    ''' saving, and shows a message only when a duplicate exists.
    ''' </summary>
    Private Sub Button_Data_Chk_Click(sender As System.Object, e As System.EventArgs) Handles Button_Data_Chk.Click
        Dim str As String
        str = Same_Chk()

        If str <> "" Then
            MsgBox(str)
        End If
    End Sub
#End Region
End Class
