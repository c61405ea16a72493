''' <summary>
''' Lets the user pick a date range, load NITEI_MST rows for it, and narrow the shown rows and the
''' N_SEIKYU totals by company and then by site before opening a print form. A search click fills
''' the company list with a SELECT DISTINCT over the range, loads the table and calls Filter_Cng.
''' Picking a company fills the site list for that company and refilters, and picking a site
''' refilters. Filter_Cng is the shared step: it rebuilds the binding filter, reloads N_SEIKYU and
''' recomputes subtotal, tax and total. The sDate and eDate fields carry the last range read from
''' the pickers into the site-list query.
''' </summary>
Public Class Form_Seikyu_Sel
    ''' <summary>
    ''' Start and end of the range as text. Button_Data_W_Click and Filter_Cng copy them from the
    ''' pickers, and the site-list query in ComboBox_Kaisya_SelectedIndexChanged reuses them.
    ''' </summary>
    Private sDate As String
    Private eDate As String

    Private Sub Form_Seikyu_Sel_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Keeps the main form's toolbar button checked exactly while this form is visible.
        If Me.Visible Then
            Form_Main.ToolStripButton_Seikyu.Checked = True
        Else
            Form_Main.ToolStripButton_Seikyu.Checked = False
        End If
    End Sub

    Private Sub Form_T_Seikyu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub Form_T_Seikyu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both pickers start on today: the leading ten characters of the current date-time text
        ' are taken and assigned back to the picker's date.
        DateTimePicker_K_ST.Value = Mid(Now(), 1, 10)
        DateTimePicker_K_ED.Value = Mid(Now(), 1, 10)
    End Sub

    Private Sub Button_Data_W_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_W.Click
        Dim ErrMsg As String = ""
        ' The fields are cleared and then refilled from the pickers after Jisya_Data_Set, so the
        ' queries below use the range currently shown.
        sDate = ""
        eDate = ""
        Call Jisya_Data_Set()
        sDate = DateTimePicker_K_ST.Value
        eDate = DateTimePicker_K_ED.Value

        ' If the end is before the start, the message is shown and nothing is loaded or changed.
        If eDate < sDate Then
            ErrMsg = ErrMsg & "終了日が開始日以前です。" & vbCrLf
        End If
        If ErrMsg <> "" Then
            MsgBox(ErrMsg)
            Exit Sub
        End If

        ' The button, title and status text set here are restored at the end of this method once
        ' loading finishes.
        Button_Data_W.Enabled = False
        Me.Text = "-請求書発行処理-　　検索中"
        ToolStripStatusLabel_Status.Text = "--　読込中　--"
        ToolStripProgressBar1.Visible = True

        ComboBox_Kaisya.Items.Clear()
        ComboBox_Genba.Items.Clear()
        ' A blank first entry lets the user choose no company or site, which Filter_Cng treats as
        ' no code condition.
        ComboBox_Kaisya.Items.Add("")
        ComboBox_Genba.Items.Add("")

        Dim SQL_Text As String
        Dim sText As String
        Dim sOutData() As String
        Dim sIdx As Integer

        SQL_Text = "SELECT DISTINCT N_TORIHIKI_CODE,TORIHIKI_NAME FROM NITEI_MST WHERE HISTORY_FLG='0'"
        SQL_Text = SQL_Text & " And N_SET_DAY >= '" & sDate & "' And N_SET_DAY <= '" & eDate & "' Order By TORIHIKI_NAME ASC"
        sText = BW_SQL_TextGET2(SQL_Text)
        ' The returned text is split on line breaks, and each non-blank line becomes one company
        ' entry.
        sOutData = Split(sText, vbCrLf)

        For sIdx = 0 To sOutData.Length - 1
            If sOutData(sIdx) <> "" Then
                ComboBox_Kaisya.Items.Add(sOutData(sIdx))
            End If
        Next
        ' The progress bar jumps through fixed values (5, 50, 90) as milestones rather than a
        ' measured fraction.
        ToolStripProgressBar1.Value = 5
        '**********************************************************************
        'NITEI_MSTを吸い上げる
        '**********************************************************************
        TableAdapter_NITEI_MST.FillByDayDay(PriviVexDataSet1.NITEI_MST, sDate, eDate)
        ToolStripProgressBar1.Value = 50
        '----------------------------------------------------
        ToolStripProgressBar1.Value = 90
        ToolStripProgressBar1.Visible = False
        ToolStripStatusLabel_Status.Text = ""

        ' Applies the current company and site selection to the freshly loaded rows and fills the
        ' totals.
        Call Filter_Cng()
        Me.Text = "-請求書発行処理-"
        Button_Data_W.Enabled = True

        MsgBox("検索読込終了")
    End Sub

    ''' <summary>
    ''' Rebuilds the view for the current range and combo selections: sets the NITEI_MST binding
    ''' filter, reloads N_SEIKYU, sums SE_GOUKEI over its grid rows and refills the company and site
    ''' tables. It runs after a search and on each combo selection change.
    ''' </summary>
    Private Sub Filter_Cng()
        Dim ErrMsg As String = ""
        Dim sFilter As String
        Dim sData() As String
        Dim eIndex As Integer
        Dim TCode As String = ""
        Dim GCode As String = ""
        Dim sTCode As String = ""
        Dim sGCode As String
        Dim Goukei As Integer

        sTCode = ComboBox_Kaisya.Text
        sGCode = ComboBox_Genba.Text

        sDate = DateTimePicker_K_ST.Value
        eDate = DateTimePicker_K_ED.Value

        If eDate < sDate Then
            ErrMsg = ErrMsg & "終了日が開始日以前です。" & vbCrLf
        End If
        If ErrMsg <> "" Then
            MsgBox(ErrMsg)
            Exit Sub
        End If

        sFilter = "HISTORY_FLG='0'"
        sFilter = sFilter & " And N_SET_DAY >= '" & sDate & "' And N_SET_DAY <= '" & eDate & "'"

        ' Combo entries carry their code before the first ']', so '123]Name' gives TCode '123'.
        ' Text without ']', such as the blank entry, leaves the code empty and adds no condition.
        ' Single quotes are doubled inside the literal.
        If InStr(sTCode, "]") <> 0 Then
            sData = Split(sTCode, "]")
            TCode = sData(0)
            sFilter = sFilter & " And N_TORIHIKI_CODE='" & Replace(TCode, "'", "''") & "'"
        End If

        If InStr(sGCode, "]") <> 0 Then
            sData = Split(sGCode, "]")
            GCode = sData(0)
            sFilter = sFilter & " And N_GENBA_CODE='" & Replace(GCode, "'", "''") & "'"
        End If

        BindingSource_NITEI_MST.Filter = sFilter

        ' TCode and GCode are passed even when empty.
        TableAdapter_N_SEIKYU.FillBy_DDTG(PriviVexDataSet1.N_SEIKYU, sDate, eDate, TCode, GCode)

        Dim pSIdx As Integer
        pSIdx = DataGridView_Seikyu.RowCount
        For eIndex = 0 To pSIdx - 1
            ' DBNull totals are skipped, and each other value goes through CDbl before being added
            ' to the Integer Goukei.
            If IsDBNull(DataGridView_Seikyu.Rows(eIndex).Cells("SE_GOUKEI").Value) = False Then
                Goukei = Goukei + CDbl(DataGridView_Seikyu.Rows(eIndex).Cells("SE_GOUKEI").Value)
            End If
        Next
        TextBox_Kei.Text = Goukei
        ' Tax is the subtotal times sData_Syohi_Zei percent, rounded by CInt. For example,
        ' subtotal 10000 with rate text '10' gives tax 1000 and total 11000. The total reads the
        ' tax back from its text box.
        TextBox_Zei.Text = CInt(Goukei * (CDbl(sData_Syohi_Zei) / 100))
        TextBox_Goukei.Text = Goukei + CInt(TextBox_Zei.Text)

        '会社を吸い上げ
        TableAdapter_T_KAISYA.FillBy_tCode(PriviVexDataSet1.T_KAISYA, TCode)
        '現場を吸い上げ
        TableAdapter_T_GENBA.FillBy_gCode(PriviVexDataSet1.T_GENBA, GCode)
    End Sub

    ''' <summary>
    ''' Choosing a company rebuilds the site list from NITEI_MST for that company's code within the
    ''' last loaded range, then refilters. Unlike Filter_Cng, this takes the text before the first
    ''' ']' without checking that one exists. The blank entry skips the query.
    ''' </summary>
    Private Sub ComboBox_Kaisya_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Kaisya.SelectedIndexChanged
        ComboBox_Genba.Items.Clear()
        ComboBox_Genba.Items.Add("")

        Dim SQL_Text As String
        Dim sText As String
        Dim sTorihiki As String = ComboBox_Kaisya.Text
        Dim sTCode As String
        Dim sData() As String
        Dim sOutData() As String
        Dim sIdx As Integer

        If sTorihiki <> "" Then
            sData = Split(sTorihiki, "]")
            sTCode = sData(0)

            SQL_Text = "SELECT DISTINCT N_GENBA_CODE,GENBA_NAME FROM NITEI_MST WHERE HISTORY_FLG='0'"
            SQL_Text = SQL_Text & " And N_TORIHIKI_CODE='" & Replace(sTCode, "'", "''") & "' And N_GENBA_CODE Is Not Null"
            SQL_Text = SQL_Text & " And N_SET_DAY >= '" & sDate & "' And N_SET_DAY <= '" & eDate & "' Order By GENBA_NAME ASC"
            sText = BW_SQL_TextGET2(SQL_Text)
            sOutData = Split(sText, vbCrLf)

            For sIdx = 0 To sOutData.Length - 1
                If sOutData(sIdx) <> "" Then
                    ComboBox_Genba.Items.Add(sOutData(sIdx))
                End If
            Next
        End If
        ' Runs even for the blank company, so the view drops the code conditions.
        Call Filter_Cng()
    End Sub

    Private Sub ComboBox_Genba_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Genba.SelectedIndexChanged
        Call Filter_Cng()
    End Sub

    Private Sub DataGridView_NITEI_VIEW_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_NITEI_VIEW.CellFormatting
        ' Branch order sets the priority. A null or False NV_GENBA_END_FLG paints red first.
        ' Otherwise NV_TORIHIKI_SEIKYU_FLG True gives green ahead of NV_TORIHIKI_END_FLG True
        ' (blue). The light cyan branch is reached only when neither of those is True.
        If IsDBNull(DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_GENBA_END_FLG").Value) Then
            e.CellStyle.BackColor = Color.Red
        ElseIf DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_GENBA_END_FLG").Value = False Then
            e.CellStyle.BackColor = Color.Red
        ElseIf DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_TORIHIKI_SEIKYU_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LawnGreen
        ElseIf DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_TORIHIKI_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightBlue
        ElseIf DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_GENBA_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightCyan
        End If
    End Sub

    ''' <summary>
    ''' Extracts the codes the same way Filter_Cng does and stores them, with the picker values, in
    ''' the sPri_ variables before a new print form is created and shown. Each click opens another
    ''' form.
    ''' </summary>
    Private Sub Button_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Print.Click
        Dim GCode As String = ""
        Dim TCode As String = ""
        Dim sTCode As String
        Dim sGCode As String
        Dim sData() As String

        sTCode = ComboBox_Kaisya.Text
        sGCode = ComboBox_Genba.Text

        If InStr(sTCode, "]") <> 0 Then
            sData = Split(sTCode, "]")
            TCode = sData(0)
        End If
        If InStr(sGCode, "]") <> 0 Then
            sData = Split(sGCode, "]")
            GCode = sData(0)
        End If

        sPri_DayS = DateTimePicker_K_ST.Value
        sPri_DayE = DateTimePicker_K_ED.Value
        sPri_Tori = TCode
        sPri_Gen = GCode

        Dim Form_Seikyu_Print_child As Form_Seikyu_Print
        Form_Seikyu_Print_child = New Form_Seikyu_Print
        Form_Seikyu_Print_child.Show()
        Form_Seikyu_Print_child.Activate()
    End Sub

    Private Sub TextBox_Sime_S2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Sime_S2.TextChanged
    End Sub

    Private Sub TextBox_G_Sime_S3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_G_Sime_S3.TextChanged
    End Sub
End Class
