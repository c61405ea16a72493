''' <summary>
''' Edits contact-person records from T_TANTOU through BindingSource_TAN and its grid, hiding
''' instead of closing so the same instance and its data set are reused. Other forms call Form_Init
''' either to add a record for a given trading-partner code or to jump to a named person. Tab and
''' checkbox changes rebuild the binding filter by reading range. Adding a row locks navigation
''' through Bottun_Look and sets ope_mode; saving or cancelling unlocks it through Bottun_Ok, and
''' only a save in new mode runs the Same_Chk duplicate warnings before the adapter writes and
''' refills.
''' </summary>
Public Class Form_Tantou

    ''' <summary>
    ''' Holds "新規" from New_Add until save or cancel and is empty otherwise; Button_Save_Click reads
    ''' it to decide whether to run the duplicate checks.
    ''' </summary>
    Dim ope_mode As String = ""

    Private Sub Form_Tan_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The main toolbar button's checked state follows visibility, and window settings are
        ' restored on show and stored on hide.
        If Me.Visible Then
            WIN_LOAD(Me)
            Form_Main.ToolStripButton_Tantou.Checked = True
        Else
            Form_Main.ToolStripButton_Tantou.Checked = False
            WIN_SAVE(Me)
        End If
    End Sub

    Private Sub Form_Tantou_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    Private Sub Form_Tantou_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' フォーム終了イベント発生時に実行
        e.Cancel = True
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' fMode "追加" adds a row for partner sCode, "参照" positions on person sName; any other mode only
    ''' resets the tab.
    ''' </summary>
    Public Sub Form_Init(ByVal fMode As String, ByVal sCode As String, ByVal sName As String)


        Dim fPos As Integer


        TabControl_Sel.SelectedIndex = 0
        If (fMode = "追加") Then
            ' A disabled Add button means Bottun_Look has locked the form around an unsaved new
            ' row, so a second AddNew is refused here.
            If Not Button_Add.Enabled Then
                MsgBox("別データ追加中です！保存後追加して下さい")
                Exit Sub
            End If

            ' The filter is cleared so the new row is not hidden by the current tab's range.
            BindingSource_TAN.Filter = ""
            New_Add()
            ' 新規行の取引先コードフィールドにNEWKEYをセットする
            Me.TextBox_Torihiki_Code.Text = sCode

        ElseIf (fMode = "参照") Then
            BindingSource_TAN.Filter = "History_Flg='0'"
            If Not sCode = "" Then
                BindingSource_TAN.Filter &= " And TORIHIKI_CODE='" & sCode & "'"
            End If

            ' Find searches only the filtered view and returns -1 when no row has that name,
            ' leaving the position unchanged.
            fPos = BindingSource_TAN.Find("TANTOU_NAME", sName)
            If fPos >= 0 Then
                ' データが見つかった場合初表示時のデータをカーソルと一致させる
                BindingSource_TAN.Position = fPos
            Else
                MsgBox("担当者情報が有りません！" & vbCrLf & _
                       "会社コード[" & sCode & "]　　名前[" & sName & "]")
            End If
        End If


    End Sub


    Private Sub Form_Tantou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before the filter is applied so the grid starts from the full list
        ' of current records.
        Me.TableAdapter_T_TANTOU.Fill(Me.PriviVexDataSet1.T_TANTOU)

        WIN_LOAD(Me)

        BindingSource_TAN.Filter = "HISTORY_FLG='0'"

        Dim wList As String
        Dim wltu() As String
        Dim i As Integer

        ComboBox_Keisyou.Items.Clear()
        wList = BW_PuruB_ListGET("敬称")
        ' Blank parts are skipped, so a trailing CRLF adds no empty honorific; for example "様"
        ' CRLF "殿" CRLF splits into three parts and adds two.
        wltu = Split(wList, vbCrLf)
        For i = 0 To wltu.Length - 1
            If wltu(i) <> "" Then
                ComboBox_Keisyou.Items.Add(wltu(i))
            End If
        Next

        Filter_Cng()
    End Sub


    ''' <summary>
    ''' Each letter tab keeps names whose reading lies from its own label up to, but not including,
    ''' the next tab's label; for tabs labelled "カ" then "サ" the filter adds TANTOU_FURI &gt;= 'カ'
    ''' And TANTOU_FURI &lt; 'サ'. "全て" adds no range, "ワ" has no upper bound, and "AB" takes
    ''' readings from 'a' up to below 'あ'.
    ''' </summary>
    Private Sub Mst_Filter_Cng()
        Dim wOTab, wNTab As String

        wOTab = TabControl_Sel.SelectedTab.Text
        ' セレクトタブの場所が AB の場合は、次のタブ名を取得しない
        wNTab = ""
        ' The "AB" tab builds its own range, so no next-tab label is read for it.
        If Not wOTab = "AB" Then
            wNTab = TabControl_Sel.TabPages(TabControl_Sel.SelectedIndex + 1).Text
        End If

        BindingSource_TAN.Filter = "HISTORY_FLG='0'"
        If wOTab = "全て" Then
        ElseIf wOTab = "ワ" Then
            BindingSource_TAN.Filter &= " And TANTOU_FURI >= 'ワ'"
        ElseIf wOTab = "AB" Then
            BindingSource_TAN.Filter &= " And TANTOU_FURI >= 'a' And TANTOU_FURI < 'あ'"
        ElseIf Not wOTab = "" Then
            BindingSource_TAN.Filter &= " And TANTOU_FURI >= '" & wOTab & "' And TANTOU_FURI < '" & wNTab & "'"
        End If

        ' Unless List_All is checked, rows whose Division_Flg is not '0', such as those marked
        ' "削除", are hidden.
        If Not CheckBox_List_All.Checked Then
            BindingSource_TAN.Filter &= " And Division_Flg='0'"
        End If
    End Sub

    Private Sub TabControl_T_KAISYA_NAME_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_Sel.Click
        Mst_Filter_Cng()
    End Sub

    Private Sub CheckBox_List_All_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_List_All.CheckedChanged
        Mst_Filter_Cng()
    End Sub

    ''' <summary>
    ''' Despite its name this sets no filter: it looks up the current record's company name in
    ''' T_KAISYA by partner code, with quotes doubled, and does nothing at all while FilePath is
    ''' empty.
    ''' </summary>
    Private Sub Filter_Cng()
        Dim wNum As String
        wNum = TextBox_Torihiki_Code.Text

        If Not wNum = "" Then
            If FilePath = "" Then
                Exit Sub
            End If

            Dim sRet As Object
            Dim wSQl As String
            wSQl = "Select TORIHIKI_NAME FROM T_KAISYA WHERE History_Flg='0' And TORIHIKI_CODE='" & Replace(wNum, "'", "''") & "'"
            sRet = BW_SQL_TextGET(wSQl, "TORIHIKI_NAME")
            Me.TextBox_Kaisya_Name.Text = sRet
        Else
            Me.TextBox_Kaisya_Name.Text = ""
        End If

    End Sub

    Private Sub TextBox_Torihiki_Code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Torihiki_Code.TextChanged
        Filter_Cng()
    End Sub


    Private Sub BindingSource_TAN_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource_TAN.PositionChanged

        Filter_Cng()

    End Sub


    Private Sub Button_Kaisya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Kaisya.Click
        ' Tells the selector which form opened it before it is shown as a separate MDI child.
        Form_Main.TSel_MOTO_F = "担当"
        Dim f As New Form_N_Torihiki_Sel
        f.MdiParent = Form_Main
        f.Show()
        f.Activate()
    End Sub


    ''' <summary>
    ''' Disables the grid, navigation, add/delete and tab filters so the current row cannot move
    ''' while a new record is edited, and shows the manual duplicate-check button.
    ''' </summary>
    Private Sub Bottun_Look()
        DataGridView_Tan.Enabled = False
        Button_Add.Enabled = False
        Button_Del.Enabled = False
        BindingNavigator1.Enabled = False
        Panel_Sel.Enabled = False
        TabControl_Sel.Enabled = False
        Button_Data_Chk.Visible = True
        ope_mode = "新規"
    End Sub

    Private Sub Bottun_Ok()
        DataGridView_Tan.Enabled = True
        Button_Add.Enabled = True
        Button_Del.Enabled = True
        BindingNavigator1.Enabled = True
        Panel_Sel.Enabled = True
        TabControl_Sel.Enabled = True
        Button_Data_Chk.Visible = False
        ope_mode = ""
    End Sub

    Private Sub New_Add()
        ' AddNew makes the new row current, so the following cell writes and the code text land on
        ' it.
        BindingSource_TAN.AddNew()
        DataGridView_Tan.CurrentRow.Cells("T_History_FLG").Value = "0"
        DataGridView_Tan.CurrentRow.Cells("T_DIVISION_FLG").Value = "0"
        Dim wCode As String
        ' The prefix is "TT" plus two characters of the current date-time text; the four
        ' characters after it are parsed as the serial, so a last code of "TTxx0012" yields 12 and
        ' the new code is built from 13.
        wCode = Last_Num_Get("T_TANTOU", "TANTOU_CODE", "TT" & Mid(Now, 3, 2))
        Dim iSriki As Integer
        iSriki = CInt(Mid(wCode, 5, 4))
        Me.TextBox_Tantou_Code.Text = Serial_Make("TT", iSriki + 1)

        DataGridView_Tan.Invalidate()
        Bottun_Look()
    End Sub
    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click
        New_Add()
    End Sub


    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        Dim ErrMsg As String = "", wMsg As String = ""
        Dim ERR As Integer
        Dim lCode As String

        ' 必須入力を確認 

        If TextBox_Kaisya_Name.Text = "" Then
            ErrMsg &= "会社名が未設定です" & vbCrLf
        End If
        If TextBox_Tantou_Name.Text = "" Then
            ErrMsg &= "名前が未設定です" & vbCrLf
        End If
        If TextBox_Tantou_Furi.Text = "" Then
            ErrMsg &= "名前フリガナが未設定です" & vbCrLf
        End If

        If Not ErrMsg = "" Then
            ErrMsg = "必須情報に不備が有ります" & vbCrLf & vbCrLf & ErrMsg & vbCrLf
            ErrMsg &= "黄色の必須情報を補充して下さい、保存を中止します！"
            MsgBox(ErrMsg)
            Exit Sub
        End If

        If MsgBox("変更データを登録します、よろしいですか？", vbOKCancel) = vbOK Then
            ' 新規追加ボタンであれば
            If ope_mode = "新規" Then
                ' 重複データを確認 
                ErrMsg = Same_Chk()
                If Not ErrMsg = "" Then
                    ErrMsg &= vbCrLf & vbCrLf & "登録しますか？"
                    If MsgBox(ErrMsg, vbOKCancel) <> vbOK Then
                        Exit Sub
                    End If
                End If
            End If

            ' The entry time is stamped only when empty, so edited records keep their original
            ' value.
            If IsDBNull(Me.DataGridView_Tan.CurrentRow.Cells("T_ENTRY_DAY").Value) Then
                DataGridView_Tan.CurrentRow.Cells("T_ENTRY_DAY").Value = Now
            End If
            ' The code is kept because Fill resets the position; Find then reselects the saved
            ' row.
            lCode = Me.TextBox_Tantou_Code.Text


            ' 保存処理を実行
            Me.BindingSource_TAN.EndEdit()
            Me.TableAdapter_T_TANTOU.Update(Me.PriviVexDataSet1.T_TANTOU)

            'データの再取得
            Me.TableAdapter_T_TANTOU.Fill(Me.PriviVexDataSet1.T_TANTOU)

            ERR = BindingSource_TAN.Find("TANTOU_CODE", lCode)
            If ERR >= 0 Then
                BindingSource_TAN.Position = ERR
            End If

            Bottun_Ok()
            DataGridView_Tan.Invalidate()

            ' The partner form's lookup is refreshed so it shows the saved contact data.
            If Not Form_Main.MDIChildToriSaki.IsDisposed Then
                Form_Main.MDIChildToriSaki.Filter_Cng()
            End If

            MsgBox("保存しました")
        End If
    End Sub


    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click

        ' CancelEdit discards the uncommitted edit, including a row from AddNew, and Bottun_Ok
        ' unlocks the form.
        BindingSource_TAN.CancelEdit()
        Bottun_Ok()
    End Sub


    Private Sub Button_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del.Click

        If MsgBox("データを削除します、よろしいですか？", vbOKCancel) = vbOK Then
            ' Deletion is a flag change committed only to the in-memory table; it reaches the
            ' database when Save next runs Update.
            DataGridView_Tan.CurrentRow.Cells("T_DIVISION_FLG").Value = "削除"
            BindingSource_TAN.EndEdit()
            DataGridView_Tan.Refresh()
        End If
    End Sub

    Private Sub DataGridView_Tan_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Tan.CellFormatting

        ' Any non-null DIVISION_FLG other than "0" paints the cell red, marking flagged rows when
        ' List_All shows them.
        If Not IsDBNull(DataGridView_Tan.Rows(e.RowIndex).Cells("T_DIVISION_FLG").Value) Then
            If DataGridView_Tan.Rows(e.RowIndex).Cells("T_DIVISION_FLG").Value <> "0" Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If
    End Sub

    Private Sub TextBox_Tantou_Code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tantou_Code.TextChanged
        ' Header fields are editable only while a person code is present.
        If TextBox_Tantou_Code.Text = "" Then
            Panel_Head.Enabled = False
        Else
            Panel_Head.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Returns one warning line for each of name, reading, mobile and phone that matches an
    ''' existing current record, or an empty string when none match; each query counts rows and CInt
    ''' converts the result.
    ''' </summary>
    Private Function Same_Chk()
        Dim wRet As Object, iRet As Integer
        Same_Chk = ""
        wRet = BW_SQL_TextGET2("SELECT COUNT(*) FROM T_TANTOU " & _
                               "WHERE HISTORY_FLG='0' And TANTOU_NAME='" & Replace(TextBox_Tantou_Name.Text, "'", "''") & "'")
        iRet = CInt(wRet)
        If iRet > 0 Then
            Same_Chk += "既に同じ名前が登録されています！" & vbCrLf
        End If

        wRet = BW_SQL_TextGET2("SELECT COUNT(*) FROM T_TANTOU " & _
                               "WHERE HISTORY_FLG='0' And TANTOU_FURI='" & Replace(TextBox_Tantou_Furi.Text, "'", "''") & "'")
        iRet = CInt(wRet)
        If iRet > 0 Then
            Same_Chk += "既に同じ名前フリガナが登録されています！" & vbCrLf
        End If

        wRet = BW_SQL_TextGET2("SELECT COUNT(*) FROM T_TANTOU " & _
                               "WHERE HISTORY_FLG='0' And TANTOU_KEITAI='" & Replace(TextBox_Tantou_Keitai.Text, "'", "''") & "'")
        iRet = CInt(wRet)
        If iRet > 0 Then
            Same_Chk += "既に同じ携帯番号が登録されています！" & vbCrLf
        End If

        wRet = BW_SQL_TextGET2("SELECT COUNT(*) FROM T_TANTOU " & _
                               "WHERE HISTORY_FLG='0' And TANTOU_TEL='" & Replace(TextBox_Tantou_TEL.Text, "'", "''") & "'")
        iRet = CInt(wRet)
        If iRet > 0 Then
            Same_Chk += "既に同じTELが登録されています！" & vbCrLf
        End If

    End Function
    ''' <summary>
    ''' This button is visible only in new mode, so the user can check for duplicates before saving.
    ''' </summary>
    Private Sub Button_Data_Chk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Chk.Click
        Dim ErrMsg As String
        ErrMsg = Same_Chk()
        If Not ErrMsg = "" Then
            MsgBox(ErrMsg)
        End If
    End Sub

End Class
