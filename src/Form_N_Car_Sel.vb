''' <summary>
''' Lists vehicles for a chosen date, narrowed by day class and vehicle type, and hands a picked
''' vehicle to the main window's sub-form so it can be created there. Load fills both combo boxes
''' and then calls Data_Load. Data_Load refills the grid table for the picker's date and sets a
''' filter from the combo texts. Showing the form, changing the date and changing either combo
''' selection all re-run Data_Load. Closing only hides the form, so the same instance keeps its
''' selections, and a toolbar button on the main form follows its visibility.
''' </summary>
Public Class Form_N_Car_Sel

    '-------  フォームの開け閉め時操作 0329  -------
    Private Sub Form_N_Car_Sel_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        '画面ポジション設定
        WIN_SAVE(Me)

        ' Each time the form is shown the table is refetched, so the list matches the database
        ' rather than the last time it was opened.
        If Me.Visible = True Then
            Form_Main.ToolStripButton_Car_Sel.Checked = True
            Form_Main.ToolStripButton_Car_Sel.Visible = True
            Call Data_Load()
        Else
            Form_Main.ToolStripButton_Car_Sel.Checked = False
            Form_Main.ToolStripButton_Car_Sel.Visible = False
        End If
    End Sub
    Private Sub Form_N_Car_Sel_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancelling the close and hiding instead keeps this instance alive. Hiding raises
        ' VisibleChanged, which unchecks and hides the toolbar button. The Me.Close call in the
        ' double-click handler ends up here too.
        e.Cancel = True
        Me.Visible = False
    End Sub

    ' ****************************************************************************
    ' フォームロード
    ' ****************************************************************************
    Private Sub Form_N_Car_Sel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim list() As String
        Dim WK_str As String
        Dim i, ii As Integer

        ComboBox_C_Type_Sel.Items.Clear()
        ' The blank first entry means "no filter", because Data_Load skips empty combo text.
        ComboBox_C_Type_Sel.Items.Add("")

        WK_str = BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM VIEW_CAR_SYOHIN Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        ' The text is split into lines, and empty pieces such as one left after a trailing newline
        ' are skipped.
        list = Split(WK_str, vbNewLine)
        For i = 0 To list.Length - 1
            If list(i) <> "" Then
                ComboBox_C_Type_Sel.Items.Add(list(i))
            End If
        Next

        ComboBox_Day_Class.Items.Clear()
        ComboBox_Day_Class.Items.Add("")


        WK_str = BW_DaySel_PuruS_ListGET()
        list = Split(WK_str, vbNewLine)
        For ii = 0 To list.Length - 1
            If list(ii) <> "" Then
                ComboBox_Day_Class.Items.Add(list(ii))
            End If
        Next

        Call Data_Load()

    End Sub

    Public Sub Data_Load()
        Dim selDate As String
        Dim filText As String = ""

        ' Converting the picker's Date value to String passes it to FillBy_Date as text.
        selDate = DateTimePicker1.Value

        TableAdapter_CAR_GENBA_SEL.FillBy_Date(PriviVexDataSet1.VIEW_CAR_GENBA_LIST, selDate)

        ' Quotes are doubled for the filter expression, so O'Neil becomes 'O''Neil'. With day
        ' class A and type X the filter is SY_DAY_CLASS='A' And CAR_TYPE='X'. With both empty it
        ' is "", which clears the filter.
        If ComboBox_Day_Class.Text <> "" Then
            filText = filText & "SY_DAY_CLASS='" & Replace(ComboBox_Day_Class.Text, "'", "''") & "'"
        End If

        If ComboBox_C_Type_Sel.Text <> "" Then
            If filText <> "" Then
                filText = filText & " And "
            End If
            filText = filText & "CAR_TYPE='" & Replace(ComboBox_C_Type_Sel.Text, "'", "''") & "'"

        End If

        BindingSource_CAR_GENBA_SEL.Filter = filText

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Call Data_Load()
    End Sub

    Private Sub ComboBox_Day_Class_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Day_Class.SelectedIndexChanged
        Call Data_Load()
    End Sub

    Private Sub ComboBox_C_Type_Sel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_C_Type_Sel.SelectedIndexChanged
        Call Data_Load()
    End Sub

    Public Sub Date_Set(ByVal setDate As String, ByVal setDayClass As String, ByVal setType As String)

        ' The string is converted implicitly to a Date, so text that cannot be read as a date
        ' throws here.
        DateTimePicker1.Value = setDate
        ComboBox_Day_Class.Text = setDayClass
        ComboBox_C_Type_Sel.Text = setType

    End Sub

    '車両選択されたらニックネーム付き名称をメインに返し車両作成
    Private Sub DataGridView_CarSel_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_CarSel.CellMouseDoubleClick
        Dim msgS As String
        Dim addMsg As String = ""

        ' Header cells report RowIndex -1, so only left double-clicks on data rows are handled.
        If e.RowIndex >= 0 And e.Button = MouseButtons.Left Then     '正常にクリックされた場合
            '作業予定に追加していいかの確認
            If IsDBNull(DataGridView_CarSel.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value) = False Then
                If DataGridView_CarSel.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value <> "" Then
                    If IsDBNull(DataGridView_CarSel.Rows(e.RowIndex).Cells("CAR_NO").Value) = False Then
                        addMsg = " - " & Replace(DataGridView_CarSel.Rows(e.RowIndex).Cells("CAR_NO").Value, vbNewLine, "")
                    End If
                    msgS = "[" & DataGridView_CarSel.Rows(e.RowIndex).Cells("CAR_TYPE").Value & addMsg & "]は" & vbNewLine
                    msgS += "[" & DataGridView_CarSel.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value & "]の"
                    msgS += DataGridView_CarSel.Rows(e.RowIndex).Cells("N_TIME_START").Value & " ～ "
                    msgS += DataGridView_CarSel.Rows(e.RowIndex).Cells("N_TIME_END").Value & "に設定済みです" & vbNewLine & vbNewLine
                    msgS += "作業予定に追加しますか？"
                    If MsgBox(msgS, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then      '追加しない場合
                        Exit Sub
                    End If
                End If
            End If

            DataGridView_CarSel.Rows(e.RowIndex).Selected = True

            Dim postDate As String
            Dim postType As String
            Dim postNumber As String
            Dim postCode As String


            postDate = DateTimePicker1.Value
            postType = DataGridView_CarSel.Rows(e.RowIndex).Cells("CAR_TYPE").Value
            ' Convert.ToString turns a DBNull car number into an empty string.
            postNumber = Convert.ToString(DataGridView_CarSel.Rows(e.RowIndex).Cells("CAR_NO").Value)
            postCode = DataGridView_CarSel.Rows(e.RowIndex).Cells("CAR_CODE").Value

            ' The form closes (hides) only when Car_Data_Make returns an empty string. Any other
            ' result leaves it open so another vehicle can be chosen.
            If Form_Main.MDIChild_N_Sub.Car_Data_Make(postDate, postType, postNumber, postCode) = "" Then
                Me.Close()
            End If

        End If
    End Sub


    '色の置き換え
    Private Sub DataGridView_CarSel_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_CarSel.CellFormatting
        Dim back_col As Boolean

        ' Rows with a TORIHIKI_NAME turn cyan. The red test below runs afterwards, so red
        ' overrides cyan. Every cell of the row is coloured.
        If IsDBNull(DataGridView_CarSel.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value) = False Then
            back_col = DataGridView_CarSel.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value <> ""
            If back_col Then
                e.CellStyle.BackColor = Color.Cyan
            End If
        End If

        back_col = DataGridView_CarSel.Rows(e.RowIndex).Cells("SY_YOTEI_FLG1").Value = False
        If back_col Then
            e.CellStyle.BackColor = Color.Red
        End If


    End Sub

End Class
