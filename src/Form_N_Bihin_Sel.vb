''' <summary>
''' Lets the user pick an equipment item for one date from the J_BIHIN_MOVE rows and pass it to
''' another form's schedule. Data_Load fills the table for the picker's single date, then narrows
''' the bound view with a filter built from the two combo boxes. It runs again on every change of
''' date, time class or item name, and each time the form is shown. Date_Set lets callers preset the
''' date and time class. Closing only hides the form, so the same instance is reused, and a
''' double-click on a row passes its name, number and code to
''' Form_Main.MDIChild_N_Sub.Bihin_Data_Make.
''' </summary>
Public Class Form_N_Bihin_Sel

    '画面表示（閉じた場合も含む）時に呼ばれる処理です　必須
    Private Sub Form_N_Bihin_Sel_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        '画面配置記憶
        Call WIN_SAVE(Me)

        ' Keeps the main toolbar button in step with this form: checked and shown while visible,
        ' cleared and hidden otherwise, with a data reload each time the form appears.
        If Me.Visible = True Then
            '画面表示 ツールバーボタン　表示
            Form_Main.ToolStripButton_Bihin_Sel.Checked = True
            Form_Main.ToolStripButton_Bihin_Sel.Visible = True

            'データ表示
            Call Data_Load()
        Else
            '画面非表示 ツールバーボタン　非表示
            Form_Main.ToolStripButton_Bihin_Sel.Checked = False
            Form_Main.ToolStripButton_Bihin_Sel.Visible = False
        End If
    End Sub

    '閉じる指示の場合は、本当に閉じないで非表示にします　必須
    Private Sub Form_N_Bihin_Sel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close and hiding instead keeps the instance and its selections alive, so
        ' Me.Close in the double-click handler also only hides the form and fires VisibleChanged.
        e.Cancel = True
        Me.Visible = False
    End Sub
    '*********************************************************************
    '*　処理名　：ロード
    '*　関数名　：Form_N_Bihin_Sel_Load
    '*　機能　：イニシャル処理
    '*　備考　：
    '*
    '*********************************************************************
    Private Sub Form_N_Bihin_Sel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim selData As String
        Dim fruits() As String
        Dim n As Integer

        'Combobox備品名称　設定
        Me.ComboBox_BI_Type_Sel.Items.Clear()
        ' The leading empty item lets the user clear the item-name filter, because Data_Load
        ' treats empty Text as no condition.
        Me.ComboBox_BI_Type_Sel.Items.Add("")
        selData = BW_SQL_TextGET("SELECT DISTINCT BIHIN_NAME FROM J_BIHIN Order By BIHIN_NAME ASC", "BIHIN_NAME")
        ' The query result comes back as one string with one value per line, and blank pieces,
        ' such as one after a trailing line break, are skipped.
        fruits = Split(selData, vbCrLf)
        For n = 0 To fruits.Length - 1
            If fruits(n) <> "" Then
                Me.ComboBox_BI_Type_Sel.Items.Add(fruits(n))
            End If
        Next n
        Me.ComboBox_Day_Class.Items.Clear()
        Me.ComboBox_Day_Class.Items.Add("")
        ' Time classes are loaded the same way, also behind an empty item that means no time-class
        ' filter.
        fruits = Split(BW_DaySel_PuruS_ListGET(), vbCrLf)
        For n = 0 To fruits.Length - 1
            If fruits(n) <> "" Then Me.ComboBox_Day_Class.Items.Add(fruits(n))
        Next n

        'データ表示
        Call Data_Load()
    End Sub

    '*********************************************************************
    '*　処理名　：データ表示　
    '*　関数名　：Data_Load
    '*　機能　：データを表示します
    '*　備考　：
    '*
    '*********************************************************************
    Public Sub Data_Load()
        Dim MyMsg As String
        Dim MyFind As String

        ' The picker value is turned into a string and given as both bounds, so only moves for
        ' that one date are loaded.
        MyFind = "" & Me.DateTimePicker1.Value & ""
        MyMsg = ""

        Me.TableAdapter_J_BIHIN_MOVE.FillByDayDay(Me.PriviVexDataSet1.J_BIHIN_MOVE, MyFind, MyFind)

        ' Builds the view filter from the non-empty boxes, doubling single quotes so a name like
        ' O'Neil stays one literal. With class AM and item Desk the result is DAY_CLASS='AM' And
        ' BIHIN_NAME='Desk', and with both boxes empty the filter is empty and all loaded rows
        ' show.
        If Me.ComboBox_Day_Class.Text <> "" Then
            MyMsg = MyMsg & "DAY_CLASS=" & "'" & Me.ComboBox_Day_Class.Text.Replace("'", "''") & "'"
        End If
        If Me.ComboBox_BI_Type_Sel.Text <> "" Then
            If MyMsg <> "" Then
                MyMsg = MyMsg & " And "
            End If

            MyMsg = MyMsg & "BIHIN_NAME=" & "'" & Me.ComboBox_BI_Type_Sel.Text.Replace("'", "''") & "'"
        End If

        Me.BindingSource_B_Move.Filter = MyMsg    '表示中注文
    End Sub
#Region "ボタンクリック処理"
    '*********************************************************************
    '*　処理名　：備品日付
    '*　関数名　：DateTimePicker1_ValueChanged
    '*　機能　：契約の日付が選択された時に発生します
    '*　備考　：
    '*
    '*********************************************************************
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Call Data_Load()
    End Sub
    '*********************************************************************
    '*　処理名　：時間区分
    '*　関数名　：ComboBox_Day_Class_SelectedIndexChanged
    '*　機能　：時間区分の状態が変わった時に発生します
    '*　備考　：
    '*
    '*********************************************************************
    Private Sub ComboBox_Day_Class_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Day_Class.SelectedIndexChanged
        Call Data_Load()
    End Sub
    '*********************************************************************
    '*　処理名　：備品契約名
    '*　関数名　：ComboBox_BI_Type_Sel_SelectedIndexChanged
    '*　機能　：備品契約の状態が変わった時に発生します
    '*　備考　：
    '*
    '*********************************************************************
    Private Sub ComboBox_BI_Type_Sel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_BI_Type_Sel.SelectedIndexChanged
        Call Data_Load()
    End Sub
    '*********************************************************************
    '*　処理名　：日付選択
    '*　関数名　：Date_Set
    '*　機能　：作業の契約などから呼び出され、表示時に日付を指定できるようにします
    '*　備考　：
    '*
    '*********************************************************************
    Public Sub Date_Set(ByVal setDate As String, ByVal setDayClass As String)
        ' Setting Value reloads only if the date changes, and the day class box has no list item
        ' for the Text to select, so the list is loaded again for the day class set.
        Me.DateTimePicker1.Value = setDate
        Me.ComboBox_Day_Class.Text = setDayClass
        Call Data_Load()
    End Sub
#End Region

#Region "ダブルクリック処理"
    '*********************************************************************
    '*　処理名　：ダブルクリック
    '*　関数名　：DataGridView_B_Move_CellMouseDoubleClick
    '*　機能　：備品明細行でダブルクリックした時に発生します
    '*　備考　：
    '*
    '*********************************************************************
    Private Sub DataGridView_B_Move_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_B_Move.CellMouseDoubleClick
        Dim Mymsg As String
        Dim MyDay As String
        Dim MyHinmei As String
        Dim MyNO As String
        Dim MyCode As String
        Dim MyMS As String = ""

        ' Only left-button double-clicks on data rows act, since header cells report a row index
        ' of -1.
        If e.RowIndex >= 0 And e.Button = MouseButtons.Left Then

            ' A row with a set BM_NITEI_CODE is already assigned and shown cyan, so the user must
            ' confirm with OK before it is added again.
            If IsDBNull(DataGridView_B_Move.Rows.Item(e.RowIndex).Cells("BM_NITEI_CODE").Value) = False Then
                If DataGridView_B_Move.Rows.Item(e.RowIndex).Cells("BM_NITEI_CODE").Value <> ("") Then
                    Mymsg = "[" & DataGridView_B_Move.Rows.Item(e.RowIndex).Cells("BI_BIHIN_NAME").Value
                    Mymsg += " - " & DataGridView_B_Move.Rows.Item(e.RowIndex).Cells("BI_BIHIN_NO").Value & "]は既にに設定済みです" & vbCrLf & vbCrLf
                    Mymsg += "作業予定に追加しますか？"
                    If MsgBox(Mymsg, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then Exit Sub
                End If
            End If

            Me.DataGridView_B_Move.Rows(e.RowIndex).Selected = True

            ' The date comes from the picker rather than the row, while name, number and code come
            ' from the clicked row.
            MyDay = Me.DateTimePicker1.Value
            MyHinmei = DataGridView_B_Move.Rows.Item(e.RowIndex).Cells("BI_BIHIN_NAME").Value
            MyNO = DataGridView_B_Move.Rows.Item(e.RowIndex).Cells("BI_BIHIN_NO").Value
            MyCode = DataGridView_B_Move.Rows.Item(e.RowIndex).Cells("BI_BIHIN_CODE").Value
            '備品画面登録
            If Form_Main.MDIChild_N_Sub.Bihin_Data_Make(MyDay, MyHinmei, MyNO, MyCode) = "" Then
                Me.Close()
            End If
        End If
    End Sub
#End Region

#Region "settingfunction"

    Private Sub DataGridView_B_Move_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_B_Move.CellFormatting

        ' Non-empty BM_NITEI_CODE rows are painted cyan, the same rows that ask for confirmation
        ' on double-click.
        If IsDBNull(Me.DataGridView_B_Move.Rows(e.RowIndex).Cells("BM_NITEI_CODE").Value) = False Then
            If Me.DataGridView_B_Move.Rows(e.RowIndex).Cells("BM_NITEI_CODE").Value <> "" Then
                e.CellStyle.BackColor = Color.Cyan
            End If

        End If

    End Sub
#End Region
  
End Class
