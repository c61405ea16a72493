' Provides a reusable picker that lists sites for the customer code taken from
' Form_Main.MDIChild_N_Sub, narrows them by a reading tab, and writes the chosen row back into
' that child form. Loading and every later showing re-read the code and refill the tables. Closing
' only hides the form, so the same instance and its data set persist between uses. The customer
' code box drives the BindingSource_Kai filter, the site code box drives the schedule grid reload,
' and Form_Main's toolbar button mirrors whether the window is visible.
Imports System.Windows
Public Class Form_N_Genba_Sel
    Private Sub Form_N_Genba_Sel_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        WIN_SAVE(Me)
        ' The toolbar button is checked and shown only while this window is visible, and hidden
        ' again when it hides.
        If Me.Visible = True Then
            Form_Main.ToolStripButton_Genba_Sel.Checked = True
            Form_Main.ToolStripButton_Genba_Sel.Visible = True
            Me.TableAdapter_T_KAISYA.Fill(Me.PriviVexDataSet1.T_KAISYA)
            Dim S_torihiki_Code As String = Form_Main.MDIChild_N_Sub.TextBox_N_Torihiki_Code.Text
            ' Assigning the code here raises TextChanged when the text differs, which rebuilds the
            ' BindingSource_Kai filter.
            Me.TextBox_Torihiki_Code.Text = S_torihiki_Code
            If S_torihiki_Code <> "" Then
                Me.TableAdapter_T_GENBA.FillBy_tCode(Me.PriviVexDataSet1.T_GENBA, S_torihiki_Code)
            Else
                ' With an empty code, the site list is cleared.
                Me.PriviVexDataSet1.T_GENBA.Clear()
            End If
        Else
            Form_Main.ToolStripButton_Genba_Sel.Checked = False
            Form_Main.ToolStripButton_Genba_Sel.Visible = False
        End If
    End Sub

    Private Sub Form_N_Genba_Sel_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is cancelled and the form hidden instead, so the instance survives and the
        ' next showing refreshes through VisibleChanged.
        e.Cancel = True
        Me.Visible = False
    End Sub
    Private Sub Form_Genba_Sel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '保存されているウィンドウ位置、大きさを復元する
        WIN_LOAD(Me)
        Dim S_torihiki_Code As String = Form_Main.MDIChild_N_Sub.TextBox_N_Torihiki_Code.Text
        Me.TextBox_Torihiki_Code.Text = S_torihiki_Code
        If S_torihiki_Code <> "" Then

            Me.TableAdapter_T_GENBA.FillBy_tCode(Me.PriviVexDataSet1.T_GENBA, S_torihiki_Code)

        End If
        ' Setting SelectedIndex in code does not raise the Click event, so Genba_Filter is not
        ' applied here; the reading filter changes only when a tab is clicked.
        Me.TabControl_GENBA_NAME.SelectedIndex = 0

    End Sub
    Private Sub TextBox_Torihiki_Code_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Torihiki_Code.TextChanged
        If Me.TextBox_Torihiki_Code.Text <> "" Then
            ' Only rows with History_FLG '0' are kept. Single quotes are doubled so the code
            ' cannot break the filter expression, e.g. A'1 becomes TORIHIKI_CODE='A''1'.
            Me.BindingSource_Kai.Filter = "History_FLG='0' And TORIHIKI_CODE='" & Replace(Me.TextBox_Torihiki_Code.Text, "'", "''") & "'"
        Else
            ' With no code, the filter asks for the literal code ---- so that no ordinary customer
            ' row matches.
            BindingSource_Kai.Filter = "History_FLG='0' And TORIHIKI_CODE='----'"
        End If
    End Sub
    Sub Genba_Grid_Reflesh()
        Dim S_Genba_Code As String = Me.TextBox_Genba_Code.Text
        ' This runs on every change of the site code text, so each edit or binding change triggers
        ' a new query.
        Me.TableAdapter_T_GENBA_YOTEI_S.FillByGcode(Me.PriviVexDataSet1.T_GENBA_YOTEI_S, S_Genba_Code)
    End Sub
    Private Sub TextBox_Genba_Code_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Genba_Code.TextChanged

        Genba_Grid_Reflesh()
    End Sub
    Private Sub Genba_Filter()
        Dim Read_Code As String = Me.TextBox_Torihiki_Code.Text
        ' The filter is reset to HISTORY_FLG='0' first, so each tab click replaces the previous
        ' reading range rather than adding to it.
        Me.BindingSource_Genba.Filter = "HISTORY_FLG='0'"

        Dim Moji As String = Me.TabControl_GENBA_NAME.SelectedTab.Text
        Dim Moji_f As String = ""
        Dim Filter_M_1 As String = ""
        If Moji <> "AB" Then
            ' A tab's range ends at the next tab's caption. Every tab except "AB" therefore needs
            ' a tab after it, and tab order must follow reading order.
            Moji_f = Me.TabControl_GENBA_NAME.TabPages(Me.TabControl_GENBA_NAME.SelectedIndex + 1).Text
        End If
        '
        If Moji = "全て" Then
            Filter_M_1 = ""
        ElseIf Moji = "ワ" Then
            ' "ワ" has no upper bound, so it also takes every reading that sorts after it.
            Filter_M_1 = "GENBA_FURI >= 'ワ'"
        ElseIf Moji = "AB" Then
            Filter_M_1 = "GENBA_FURI >= 'a' And GENBA_FURI < 'あ'"
        ElseIf Moji <> "" Then
            ' The range is half-open. For example, tab "カ" followed by tab "サ" gives GENBA_FURI >=
            ' 'カ' And GENBA_FURI < 'サ'.
            Filter_M_1 = "GENBA_FURI >= '" & Moji & "' And GENBA_FURI < '" & Moji_f & "'"
        End If
        '
        If Filter_M_1 <> "" Then
            Me.BindingSource_Genba.Filter += " And " & Filter_M_1
        End If
    End Sub
    Private Sub TabControl_T_Genba_NAME_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_GENBA_NAME.Click
        Genba_Filter()
    End Sub

    Private Sub DataGridView_Gen_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_Gen.CellMouseDoubleClick
        ' A double-click on the header row gives a RowIndex of -1, which the check below skips.
        Dim Row_n As Integer = e.RowIndex()
        ' If the calling schedule form has been disposed, a message is shown and nothing is
        ' written.
        If Form_Main.MDIChild_N_Sub.IsDisposed Then
            MsgBox("呼出元の日程表が有りません、処理を中止します")
        ElseIf Row_n >= 0 Then
            ' The codes come from this form's text boxes, not from the clicked row. Row cells are
            ' copied only when they are not DBNull. Staff, address and notes fields also need
            ' their check box ticked.
            Form_Main.MDIChild_N_Sub.TextBox_N_Torihiki_Code.Text = Me.TextBox_Torihiki_Code.Text
            Form_Main.MDIChild_N_Sub.TextBox_N_Genba_Code.Text = Me.TextBox_Genba_Code.Text
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("GENBANAME").Value) Then _
                Form_Main.MDIChild_N_Sub.ComboBox_Genba_Name.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("GENBANAME").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("GENBA_KADO_KUBUN").Value) Then _
                Form_Main.MDIChild_N_Sub.ComboBox_Day_Class.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("GENBA_KADO_KUBUN").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("G_TIME_START").Value) Then _
                Form_Main.MDIChild_N_Sub.ComboBox_Start_Time.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("G_TIME_START").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("G_TIME_END").Value) Then _
                Form_Main.MDIChild_N_Sub.ComboBox_End_Time.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("G_TIME_END").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("G_YOTEI_NINZU_Cnt").Value) Then _
                            Form_Main.MDIChild_N_Sub.TextBox_Ninzu.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("G_YOTEI_NINZU_Cnt").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("G_YOTEI_CAR_Cnt").Value) Then _
                Form_Main.MDIChild_N_Sub.TextBox_Car_Cnt.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("G_YOTEI_CAR_Cnt").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("TANTOU_NAME1").Value) And Me.CheckBox_Tantou1.Checked Then _
                Form_Main.MDIChild_N_Sub.ComboBox_Tantou1.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("TANTOU_NAME1").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("TANTOU_NAME2").Value) And Me.CheckBox_Tantou2.Checked Then _
                Form_Main.MDIChild_N_Sub.ComboBox_Tantou2.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("TANTOU_NAME2").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("TANTOU_NAME3").Value) And Me.CheckBox_Tantou3.Checked Then _
                Form_Main.MDIChild_N_Sub.ComboBox_Tantou3.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("TANTOU_NAME3").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("GENBAJYUSYO").Value) And Me.CheckBox_Jyusyo.Checked Then _
                Form_Main.MDIChild_N_Sub.TextBox_Jyusyo.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("GENBAJYUSYO").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("SYUGOUJYUSYO").Value) And Me.CheckBox_Syugou.Checked Then _
                Form_Main.MDIChild_N_Sub.TextBox_Syugou.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("SYUGOUJYUSYO").Value
            If Not IsDBNull(Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("GENBABIKOU").Value) And Me.CheckBox_Bikou.Checked Then _
                Form_Main.MDIChild_N_Sub.RichTextBox_Bikou.Text = Me.DataGridView_Gen.Rows(e.RowIndex()).Cells("GENBABIKOU").Value
            ' Closing is cancelled by FormClosing, so this only hides the picker, which also
            ' unchecks the toolbar button.
            Me.Close()

        End If

    End Sub

    Private Sub Button_N_CLR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_N_CLR.Click
        ' Only the site code and name in the caller are cleared; the other fields it holds stay
        ' unchanged.
        Form_Main.MDIChild_N_Sub.TextBox_N_Genba_Code.Text = ""
        Form_Main.MDIChild_N_Sub.ComboBox_Genba_Name.Text = ""
        Me.Close()
    End Sub
End Class
