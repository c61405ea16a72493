''' <summary>
''' Lists employees for the date in the picker, narrowed by an optional day class and by a kana
''' range taken from the selected tab, and passes a double-clicked employee to
''' Form_Main.MDIChild_N_Sub.Syain_Data_Make. Load fills the day-class choices and then calls
''' Data_Load, and each change of date, day class or tab calls Data_Load again. Data_Load refills
''' the data set and rebuilds the grid's BindingSource filter. Closing only hides the form, so one
''' instance is reused, and each show or hide also sets the matching Form_Main toolbar button.
''' </summary>
Public Class Form_N_Syain_Sel

  Private Sub Form_N_Syain_Sel_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
    Call WIN_SAVE(Me)
    If Me.Visible = True Then
      Form_Main.ToolStripButton_Syain_Sel.Checked = True
      Form_Main.ToolStripButton_Syain_Sel.Visible = True
      Call Data_Load()
    Else
      Form_Main.ToolStripButton_Syain_Sel.Checked = False
      Form_Main.ToolStripButton_Syain_Sel.Visible = False
    End If
  End Sub

  Private Sub Form_N_Syain_Sel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' Cancelling the close and hiding instead keeps the form alive, and VisibleChanged then
    ' unchecks and hides the toolbar button.
    e.Cancel = True

    Me.Visible = False
  End Sub


  Private Sub Form_N_Syain_Sel_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
    Dim STR As String
    ComboBox_Day_Class.Items.Clear()
    ' The blank first entry means no day-class filter, because Data_Load adds the SY_DAY_CLASS
    ' condition only for non-empty text.
    ComboBox_Day_Class.Items.Add("")


    STR = BW_DaySel_PuruS_ListGET()
    ' The class list arrives as one CRLF-separated string, and empty pieces such as one after a
    ' trailing CRLF are skipped.
    Dim ARR() As String = Split(STR, ControlChars.CrLf)

    For I = 0 To ARR.Length - 1
      If ARR(I) <> "" Then ComboBox_Day_Class.Items.Add(ARR(I))
    Next

    Call Data_Load()

  End Sub

  Public Sub Data_Load()

    ' The Date is turned into text by implicit conversion, so the SET_DAY filter and the
    ' FillBy_Date argument follow the current culture's date format.
    Dim DATE_WORK As String = DateTimePicker1.Value
    Dim sFilter As String = "SET_DAY='" & DATE_WORK & "'"

    '社員マスタの読込
    TableAdapter_J_SYAIN.Fill(PriviVexDataSet1.J_SYAIN)
    'ＴＯＰ
    TableAdapter_Syain_Sel.FillBy_Date(PriviVexDataSet1.VIEW_SYAIN_GENBA_LIST, DATE_WORK)

    If ComboBox_Day_Class.Text <> "" Then sFilter = sFilter & " And SY_DAY_CLASS='" & ComboBox_Day_Class.Text & "'"

    ' Each tab's text is the inclusive lower bound and the next tab's text is the exclusive upper
    ' bound. For example, tabs "カ" then "サ" give SYAIN_FURI >= 'カ' And SYAIN_FURI < 'サ'.
    Dim LOCATION As String = TabControl_Sel.SelectedTab.Text
    Dim LOCATION_NEXT As String = ""

    ' The "AB" tab skips the next-tab lookup because its range is closed by 'あ' instead.
    If LOCATION <> "AB" Then LOCATION_NEXT = TabControl_Sel.TabPages(TabControl_Sel.SelectedIndex + 1).Text

    If LOCATION = "全て" Then
    ElseIf LOCATION = "ワ" Then
      ' "ワ" has no upper bound, and "全て" adds no kana condition at all.
      sFilter = sFilter & " And SYAIN_FURI >= 'ワ'"
    ElseIf LOCATION = "AB" Then
      sFilter = sFilter & " And SYAIN_FURI >= 'a' And SYAIN_FURI < 'あ'"
    ElseIf LOCATION <> "" Then
      sFilter = sFilter & " And SYAIN_FURI >= '" & LOCATION & "' And SYAIN_FURI < '" & LOCATION_NEXT & "'"
    End If


    ' Only the in-memory view is filtered here, and the database was queried once above for the
    ' whole date.
    BindingSource_Syain_Sel.Filter = sFilter


  End Sub

  Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
    Call Data_Load()
  End Sub

  Private Sub ComboBox_Day_Class_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Day_Class.SelectedIndexChanged
    Call Data_Load()
  End Sub

  Private Sub TabControl_Sel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl_Sel.SelectedIndexChanged
    Call Data_Load()
  End Sub

  Public Sub Date_Set(ByVal setDate As String, ByVal setDayClass As String)
    ' CDate throws on text it cannot parse. A changed date raises ValueChanged, which reloads the
    ' list.
    DateTimePicker1.Value = CDate(setDate)
    ComboBox_Day_Class.Text = setDayClass
  End Sub

  Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
    Panel2.Visible = CheckBox1.Checked
  End Sub

  Private Sub TextBox_SYain_Code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_SYain_Code.TextChanged

    ' HISTORY_FLG='0' narrows the employee source to rows with that flag for the typed code.
    BindingSource_SYA.Filter = "HISTORY_FLG='0' And SYAIN_CODE='" & TextBox_SYain_Code.Text & "'"

    Dim FILE_NAME As String
    If TextBox_Sya_File_Name.Text <> "" Then
      Dim FILENAME As String = TextBox_Sya_File_Name.Text
      FILE_NAME = FilePath & FILENAME
    Else
      FILE_NAME = FilePath & "NOTHING.jpg"
    End If
    Dim image1 As Bitmap
    ' Copying the bitmap and disposing the file-backed source frees the file while the copy stays
    ' in memory, and NOTHING.jpg is used when no file name is set.
    Using wSrc As New Bitmap(FILE_NAME)
      image1 = New Bitmap(wSrc)
    End Using

    Dim oldImage As Image = PictureBox_Sya.Image
    PictureBox_Sya.Image = image1
    ' The replaced image is disposed only after the new one is shown, so the picture box never
    ' holds a disposed image.
    If oldImage IsNot Nothing Then oldImage.Dispose()

  End Sub

  Private Sub DataGridView1_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_Sya_List.CellMouseDoubleClick
    Dim str As String
    Dim strcomment As String = ""

    ' Only left-button double-clicks on data rows count, and header clicks give RowIndex -1.
    If e.RowIndex >= 0 And e.Button = Windows.Forms.MouseButtons.Left Then
      ' A non-empty TORIHIKI_NAME means the employee is already assigned, so adding needs an OK
      ' confirmation.
      If Not IsDBNull(DataGridView_Sya_List.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value) Then
        If DataGridView_Sya_List.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value <> "" Then
          str = "[" & DataGridView_Sya_List.Rows(e.RowIndex).Cells("SYAIN_NAME").Value & strcomment & "]は" & ControlChars.CrLf
          str += "[" & DataGridView_Sya_List.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value & "]の"
          str += DataGridView_Sya_List.Rows(e.RowIndex).Cells("TIME_START").Value & " ～ "
          str += DataGridView_Sya_List.Rows(e.RowIndex).Cells("TIME_END").Value & "に設定済みです" & ControlChars.CrLf & ControlChars.CrLf
          str += "作業予定に追加しますか？"
          If MsgBox(str, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
          End If
        End If
      End If

      DataGridView_Sya_List.Rows(e.RowIndex).Selected = True

      Dim DETE_WORK As String = DateTimePicker1.Value
      Dim selectedName As String = DataGridView_Sya_List.Rows(e.RowIndex).Cells("SYAIN_NAME").Value
      Dim selectedCode As String = DataGridView_Sya_List.Rows(e.RowIndex).Cells("SYAIN_CODE").Value
      Dim selectedFuri As String = DataGridView_Sya_List.Rows(e.RowIndex).Cells("SYAIN_FURI").Value

      ' An empty return is taken as success and hides the picker, and any other return leaves it
      ' open.
      If Form_Main.MDIChild_N_Sub.Syain_Data_Make(DETE_WORK, selectedName, selectedCode, selectedFuri) = "" Then
        Close()
      End If
    End If
  End Sub


  Private Sub DataGridView_Sya_List_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Sya_List.CellFormatting
    If Not IsDBNull(DataGridView_Sya_List.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value) Then
      If DataGridView_Sya_List.Rows(e.RowIndex).Cells("TORIHIKI_NAME").Value <> "" Then e.CellStyle.BackColor = Color.Cyan
    End If
    ' This check runs after the cyan one, so red replaces cyan when YOTEI_FLG1 is False.
    If DataGridView_Sya_List.Rows(e.RowIndex).Cells("YOTEI_FLG1").Value = False Then e.CellStyle.BackColor = Color.Red
  End Sub


End Class
