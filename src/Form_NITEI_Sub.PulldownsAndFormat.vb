' Handles the schedule form's output, subcontractor, pulldown and grid-colouring work. The output
' save renumbers new N_BUAI rows by continuing after the highest two-digit serial already in the
' database, then writes the table back. Each pulldown filler clears its combo, adds a blank first
' entry, and runs a DISTINCT query through BW_SQL_TextGET. It then splits the CRLF-separated text
' into items, keeping only non-empty lines. The filler runs whenever the matching product box
' changes. The CellFormatting handlers pick row colours from flag and schedule-code columns, and
' the context-menu handlers route a delete according to which grid was right-clicked.
Imports System.Data.OleDb

Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the highest existing suffix for this schedule code, then gives each unnumbered row the
    ''' next number and saves every pending N_BUAI change in one Update call.
    ''' </summary>
    Private Sub N_BUAI_Save()
        Dim Set_Day As String
        Dim IX As Integer
        Dim INum As Integer
        Dim Num_Buf As String
        Dim Buai_Row() As PRIVIVEXDataSet.N_BUAIRow

        Dim Nitei_Code As String = TextBox_N_NITEI_CODE.Text
        Dim Torihiki_Code As String
        Dim Genba_Code As String
        Dim Day_Class As String
        Dim SQL_Buf As String

        Torihiki_Code = TextBox_N_Torihiki_Code.Text
        Genba_Code = TextBox_N_Genba_Code.Text
        Set_Day = TextBox_N_Set_Day.Text
        Day_Class = ComboBox_Day_Class.Text

        Num_Buf = "0"
        INum = 0
        ' The LIKE pattern uses the quote-escaped schedule code followed by "_%". Only rows with
        ' History_Flg '0' count toward the maximum, and MAX compares the serials as text.
        SQL_Buf = "SELECT MAX(BUAI_SERIAL) From N_BUAI WHERE History_Flg='0' And BUAI_SERIAL LIKE'" & Replace(Nitei_Code, "'", "''") & "_%'"
        subReader = Access_Execute_Sub(SQL_Buf)
        If subReader.Read Then
            If IsDBNull(subReader.Item(0)) = False Then
                ' Only characters 9 and 10 are read, whatever the code length. For example,
                ' "AB123456_03" yields "03", while a serial of eight or fewer characters leaves
                ' Num_Buf at "0".
                If Len(subReader.Item(0)) > 8 Then
                    Num_Buf = Mid(subReader.Item(0), 9, 2)
                End If
                ' A non-numeric suffix leaves INum at 0, so numbering restarts at "_01".
                If IsNumeric(Num_Buf) Then
                    INum = CInt(Num_Buf)
                End If
            End If
        End If

        ' DataTable.Select works on the rows already loaded, not on the database, and also returns
        ' rows that are already numbered. The length test below skips those rows.
        Buai_Row = PriviVexDataSet1.Tables("N_BUAI").Select("BUAI_SERIAL Like '" & Replace(Nitei_Code, "'", "''") & "%'")
        For IX = 0 To Buai_Row.Length - 1
            ' Only rows whose serial is the schedule code plus four characters, as the add button
            ' makes them ("_D01"), are renumbered. Rows that already carry a "_NN" suffix keep
            ' their number.
            If Len(Buai_Row(IX).Item("BUAI_SERIAL")) = Len(Nitei_Code) + 4 Then 'シリアルの文字数が正規数と同じ場合
                ' A zero total only raises a warning. The row is still renumbered and saved below.
                If IsDBNull(Buai_Row(IX).Item("BUAI_GOUKEI")) = False Then
                    If Buai_Row(IX).Item("BUAI_GOUKEI") = "0" Then
                        MsgBox("出来高に合計金額が0円が有ります")
                    End If
                End If
                ' Numbering continues from the database maximum in the order Select returns the
                ' rows. For example, with a maximum of "_03", two new rows become "_04" and "_05".
                ' Format "00" pads single digits to two characters.
                INum = INum + 1
                Buai_Row(IX).Item("BUAI_SERIAL") = Nitei_Code & "_" & Format(INum, "00")
                ' An existing ENTRY_DAY is kept. Only a missing one is stamped with the current
                ' time.
                If IsDBNull(Buai_Row(IX).Item("ENTRY_DAY")) Then
                    Buai_Row(IX).Item("ENTRY_DAY") = Now()
                End If

            End If
        Next

        ' Update sends every pending insert, change and delete in the N_BUAI table, including rows
        ' removed through the context menu below.
        TableAdapter_N_BUAI.Update(PriviVexDataSet1.N_BUAI)

    End Sub

    ''' <summary>
    ''' Returns "" when the copy succeeds and "Err" when the site-finished box blocks it. Callers
    ''' can check the return value to learn whether the entry fields were filled.
    ''' </summary>
    Private Function Uke_Data_Set()
        Uke_Data_Set = ""
        Dim Nitei_Code As String = TextBox_N_NITEI_CODE.Text
        Dim Torihiki_Code As String
        Dim Genba_Code As String

        Torihiki_Code = TextBox_N_Torihiki_Code.Text
        Genba_Code = TextBox_N_Genba_Code.Text

        ' This check runs before anything is copied, so a blocked call leaves every U_ field
        ' unchanged.
        If CheckBox_Genba_End.Checked = True Then
            MsgBox("現場終了時は追加できません、現場終了のチェックを外して下さい")
            Uke_Data_Set = "Err"
            Exit Function
        End If


        ' Copies the schedule's keys, date, day class and times into the subcontractor fields. The
        ' planned vehicle, staff and equipment counts and the planned product and work names are
        ' copied as the starting actual values.
        TextBox_U_NITEI_CODE.Text = TextBox_N_NITEI_CODE.Text
        TextBox_U_Torihiki_Code.Text = TextBox_N_Torihiki_Code.Text
        TextBox_U_Genba_Code.Text = TextBox_N_Genba_Code.Text
        TextBox_U_Set_Day.Text = TextBox_N_Set_Day.Text
        TextBox_U_Day_Class.Text = ComboBox_Day_Class.Text
        ComboBox_Uke_Jitu_Time_Start.Text = ComboBox_Start_Time.Text
        ComboBox_Uke_Jitu_Time_End.Text = ComboBox_End_Time.Text

        TextBox_Uke_Car_Cnt.Text = ComboBox_Yotei_Car_Cnt.Text
        TextBox_Uke_Sya_Cnt.Text = ComboBox_Yotei_Sya_Cnt.Text
        TextBox_Uke_Bihi_Cnt.Text = ComboBox_Yotei_Bihi_Cnt.Text
        TextBox_Uke_Oya.Text = TextBox_Yotei_Oya.Text
        TextBox_Uke_Syohin.Text = TextBox_Yotei_Syohin.Text
        TextBox_Uke_Sagyo.Text = TextBox_Yotei_Sagyo1.Text
        TextBox_Uke_Sagyo2.Text = ComboBox_Yotei_Sagyo2.Text

        ' EndEdit commits pending edits on the current N_SITAUKE row after the copy. Filter_Cng
        ' then runs on the committed state.
        BindingSource_N_SITAUKE.EndEdit()
        Filter_Cng()


    End Function

    ''' <summary>
    ''' Removes the selected subcontractor row from the binding source only. Nothing is written to
    ''' the database here.
    ''' </summary>
    Private Sub Uke_Data_Del()
        Dim SQL_Buf As String

        If CheckBox_Genba_End.Checked = True Then
            MsgBox("現場終了時は削除できません、現場終了のチェックを外して下さい")
            Exit Sub
        End If

        If DataGridView_Sitauke.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' A row without a name is removed without asking. A named row is removed only after the
        ' user confirms with Yes.
        If IsDBNull(DataGridView_Sitauke.CurrentRow.Cells("YU_UKE_NAME").Value) Then
            BindingSource_N_SITAUKE.RemoveCurrent()
        Else
            SQL_Buf = DataGridView_Sitauke.CurrentRow.Cells("YU_UKE_NAME").Value
            If MsgBox(SQL_Buf & "を選択から外します。", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                BindingSource_N_SITAUKE.RemoveCurrent()
            End If
        End If

    End Sub

    ''' <summary>
    ''' When the planned product box is empty, the existing list is left as it was rather than
    ''' cleared.
    ''' </summary>
    Private Sub Yotei_Puru_Set()
        Dim K_Name As String
        Dim Hantei_Syohin As String

        Dim Sagyo As String
        Dim Puru_List() As String
        Dim W_index As Integer

        Hantei_Syohin = TextBox_Yotei_Syohin.Text

        If Hantei_Syohin <> "" Then

            ' The blank first entry lets the user pick "no work name".
            ComboBox_Yotei_Sagyo2.Items.Clear()
            ComboBox_Yotei_Sagyo2.Items.Add("")

            K_Name = "SAGYO_NAME2"
            ' Single quotes in the product name are doubled so the value stays inside the SQL
            ' string literal.
            Sagyo = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME2 FROM J_SYOHIN_MST Where SYOHIN_NAME='" & Replace(Hantei_Syohin, "'", "''") & "' Order By SAGYO_NAME2 ASC", K_Name)
            ' Empty lines are dropped below. For example, "A" CRLF "B" CRLF splits into "A", "B"
            ' and "", and only two items are added.
            Puru_List = Split(Sagyo, vbCrLf)

            For W_index = 0 To Puru_List.Length - 1
                If Puru_List(W_index) <> "" Then
                    ComboBox_Yotei_Sagyo2.Items.Add(Puru_List(W_index))
                End If
            Next
        End If

    End Sub

    Private Sub TextBox_Yotei_Syohin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Yotei_Syohin.TextChanged
        Yotei_Puru_Set()
    End Sub

    ''' <summary>
    ''' Fills both vehicle work-name lists from the same product text. Each list is limited to
    ''' J_SYOHIN_MST rows with OYA='車両'.
    ''' </summary>
    Private Sub Car_Puru_Set()
        Dim K_Name As String
        Dim Hantei_Syohin As String

        Dim Sagyo As String
        Dim Puru_List() As String
        Dim W_index As Integer

        Hantei_Syohin = TextBox_C_Syohin.Text

        If Hantei_Syohin <> "" Then

            ComboBox_C_Sagyo.Items.Clear()
            ComboBox_C_Sagyo.Items.Add("")

            K_Name = "SAGYO_NAME"
            Sagyo = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST Where OYA='車両' And SYOHIN_NAME='" & Replace(Hantei_Syohin, "'", "''") & "' Order By SAGYO_NAME ASC", K_Name)
            Puru_List = Split(Sagyo, vbCrLf)

            For W_index = 0 To Puru_List.Length - 1
                If Puru_List(W_index) <> "" Then
                    ComboBox_C_Sagyo.Items.Add(Puru_List(W_index))
                End If
            Next

            ' The second list is rebuilt with a separate query on SAGYO_NAME2, so the two lists
            ' are filled independently of each other.
            ComboBox_C_Sagyo2.Items.Clear()
            ComboBox_C_Sagyo2.Items.Add("")

            K_Name = "SAGYO_NAME2"
            Sagyo = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME2 FROM J_SYOHIN_MST Where OYA='車両' And SYOHIN_NAME='" & Replace(Hantei_Syohin, "'", "''") & "' Order By SAGYO_NAME2 ASC", K_Name)
            Puru_List = Split(Sagyo, vbCrLf)

            For W_index = 0 To Puru_List.Length - 1
                If Puru_List(W_index) <> "" Then
                    ComboBox_C_Sagyo2.Items.Add(Puru_List(W_index))
                End If
            Next
        End If

    End Sub

    Private Sub TextBox_C_Syohin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_C_Syohin.TextChanged
        Car_Puru_Set()
    End Sub

    ''' <summary>
    ''' Works like the vehicle filler but filters on OYA='社員'. It reads the staff product combo's
    ''' text.
    ''' </summary>
    Private Sub Syain_Puru_Set()
        Dim K_Name As String
        Dim Hantei_Syohin As String

        Dim Sagyo As String
        Dim Puru_List() As String
        Dim W_index As Integer

        Hantei_Syohin = ComboBox_S_Syohin.Text

        If Hantei_Syohin <> "" Then

            ComboBox_S_Sagyo.Items.Clear()
            ComboBox_S_Sagyo.Items.Add("")

            K_Name = "SAGYO_NAME"
            Sagyo = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST Where OYA='社員' And SYOHIN_NAME='" & Replace(Hantei_Syohin, "'", "''") & "' Order By SAGYO_NAME ASC", K_Name)
            Puru_List = Split(Sagyo, vbCrLf)

            For W_index = 0 To Puru_List.Length - 1
                If Puru_List(W_index) <> "" Then
                    ComboBox_S_Sagyo.Items.Add(Puru_List(W_index))
                End If
            Next

            ComboBox_S_Sagyo2.Items.Clear()
            ComboBox_S_Sagyo2.Items.Add("")

            K_Name = "SAGYO_NAME2"
            Sagyo = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME2 FROM J_SYOHIN_MST Where OYA='社員' And SYOHIN_NAME='" & Replace(Hantei_Syohin, "'", "''") & "' Order By SAGYO_NAME2 ASC", K_Name)
            Puru_List = Split(Sagyo, vbCrLf)

            For W_index = 0 To Puru_List.Length - 1
                If Puru_List(W_index) <> "" Then
                    ComboBox_S_Sagyo2.Items.Add(Puru_List(W_index))
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' This runs only on a change of selected index, so typing a product name without picking it
    ''' from the list does not refresh the work lists.
    ''' </summary>
    Private Sub ComboBox_S_Syohin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_S_Syohin.SelectedIndexChanged
        Syain_Puru_Set()
    End Sub

    ''' <summary>
    ''' Unlike the product-driven fillers, this one always clears the list, even when no name is
    ''' chosen.
    ''' </summary>
    Private Sub Other_Puru_Set()
        Dim K_Name As String

        Dim Sagyo As String
        Dim Puru_List() As String
        Dim W_index As Integer

        Sagyo = ""
        ComboBox_NO_NAME2.Items.Clear()
        ComboBox_NO_NAME2.Items.Add("")

        If ComboBox_NO_NAME1.Text <> "" Then
            K_Name = "SAGYO_NAME"
            Sagyo += BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST WHERE OYA='その他' And SYOHIN_NAME='" & Replace(ComboBox_NO_NAME1.Text, "'", "''") & "' Order By SAGYO_NAME ASC", K_Name)
        End If

        ' When no name is chosen, or it has no matching work names, the list falls back to every
        ' distinct NOTHER_NAME2 already stored in N_OTHER.
        If Sagyo = "" Then
            K_Name = "NOTHER_NAME2"
            Sagyo += BW_SQL_TextGET("SELECT DISTINCT NOTHER_NAME2 FROM N_OTHER Order By NOTHER_NAME2 ASC", K_Name)
        End If

        Puru_List = Split(Sagyo, vbCrLf)

        For W_index = 0 To Puru_List.Length - 1
            If Puru_List(W_index) <> "" Then
                ComboBox_NO_NAME2.Items.Add(Puru_List(W_index))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Both selection events call the filler, so one pick can rebuild the list twice. Because the
    ''' list is cleared first, the result is the same.
    ''' </summary>
    Private Sub ComboBox_NO_NAME1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_NO_NAME1.SelectedIndexChanged
        Other_Puru_Set()
    End Sub

    Private Sub ComboBox_NO_NAME1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_NO_NAME1.SelectedValueChanged
        Other_Puru_Set()
    End Sub

    ''' <summary>
    ''' Mirrors the other-items filler, using OYA='出来高' and falling back to the names already stored
    ''' in N_BUAI.
    ''' </summary>
    Private Sub Buai_Puru_Set()
        Dim K_Name As String

        Dim Sagyo As String
        Dim Puru_List() As String
        Dim W_index As Integer

        Sagyo = ""
        ComboBox_NB_NAME2.Items.Clear()
        ComboBox_NB_NAME2.Items.Add("")

        If ComboBox_NB_NAME1.Text <> "" Then
            K_Name = "SAGYO_NAME"
            Sagyo += BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST WHERE OYA='出来高' And SYOHIN_NAME='" & Replace(ComboBox_NB_NAME1.Text, "'", "''") & "' Order By SAGYO_NAME ASC", K_Name)
        End If

        If Sagyo = "" Then
            K_Name = "BUAI_NAME2"
            Sagyo += BW_SQL_TextGET("SELECT DISTINCT BUAI_NAME2 FROM N_BUAI Order By BUAI_NAME2 ASC", K_Name)
        End If

        Puru_List = Split(Sagyo, vbCrLf)

        For W_index = 0 To Puru_List.Length - 1
            If Puru_List(W_index) <> "" Then
                ComboBox_NB_NAME2.Items.Add(Puru_List(W_index))
            End If
        Next

    End Sub

    Private Sub ComboBox_NB_NAME1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_NB_NAME1.SelectedIndexChanged
        Buai_Puru_Set()
    End Sub

    Private Sub ComboBox_NB_NAME1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_NB_NAME1.SelectedValueChanged
        Buai_Puru_Set()
    End Sub


    ''' <summary>
    ''' Rows keep the default colour unless a flag is true. The end flag is tested after the closing
    ''' flag, so a row with both flags set ends up LightCyan.
    ''' </summary>
    Private Sub DataGridView_Car_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Car.CellFormatting
        If IsDBNull(DataGridView_Car.Rows(e.RowIndex).Cells("CAR_SHIME_FLG").Value) = False Then
            If DataGridView_Car.Rows(e.RowIndex).Cells("CAR_SHIME_FLG").Value = True Then
                e.CellStyle.BackColor = Color.Cyan
            End If
        End If

        If IsDBNull(DataGridView_Car.Rows(e.RowIndex).Cells("CAR_END_FLG").Value) = False Then
            If DataGridView_Car.Rows(e.RowIndex).Cells("CAR_END_FLG").Value = True Then
                e.CellStyle.BackColor = Color.LightCyan
            End If
        End If

    End Sub

    ''' <summary>
    ''' The colours follow a priority order. No schedule code gives White, a closing flag gives
    ''' Cyan, and an end flag gives LightCyan. Otherwise the row is Yellow when it belongs to the
    ''' open schedule and LightYellow when it belongs to another schedule.
    ''' </summary>
    Private Sub DataGridView_Sya_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Sya.CellFormatting
        If IsDBNull(DataGridView_Sya.Rows(e.RowIndex).Cells("NITEI_CODE").Value) = True Then
            e.CellStyle.BackColor = Color.White
        Else
            If DataGridView_Sya.Rows(e.RowIndex).Cells("NITEI_CODE").Value = "" Then
                e.CellStyle.BackColor = Color.White
            Else
                If IsDBNull(DataGridView_Sya.Rows(e.RowIndex).Cells("SYAIN_SHIME_FLG").Value) = False AndAlso DataGridView_Sya.Rows(e.RowIndex).Cells("SYAIN_SHIME_FLG").Value = True Then
                    e.CellStyle.BackColor = Color.Cyan
                Else
                    If IsDBNull(DataGridView_Sya.Rows(e.RowIndex).Cells("SYAIN_END_FLG").Value) = False AndAlso DataGridView_Sya.Rows(e.RowIndex).Cells("SYAIN_END_FLG").Value = True Then
                        e.CellStyle.BackColor = Color.LightCyan
                    Else
                        ' This is an exact match on the whole code, unlike the InStr containment
                        ' test used for the other and output grids.
                        If DataGridView_Sya.Rows(e.RowIndex).Cells("NITEI_CODE").Value = TextBox_N_NITEI_CODE.Text Then
                            e.CellStyle.BackColor = Color.Yellow
                        Else
                            e.CellStyle.BackColor = Color.LightYellow
                        End If
                    End If
                End If
            End If
        End If



    End Sub

    ''' <summary>
    ''' Rows start LightYellow. Later checks overwrite the colour, so when both flags are true the
    ''' closing flag wins and the row is LightBlue.
    ''' </summary>
    Private Sub DataGridView_B_Move_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_B_Move.CellFormatting
        If IsDBNull(DataGridView_B_Move.Rows(e.RowIndex).Cells("BM_NITEI_CODE").Value) = True Then
            e.CellStyle.BackColor = Color.White
        Else
            If DataGridView_B_Move.Rows(e.RowIndex).Cells("BM_NITEI_CODE").Value = "" Then
                e.CellStyle.BackColor = Color.White
            Else
                e.CellStyle.BackColor = Color.LightYellow

                If IsDBNull(DataGridView_B_Move.Rows(e.RowIndex).Cells("BIHIN_END_FLG").Value) = False Then
                    If DataGridView_B_Move.Rows(e.RowIndex).Cells("BIHIN_END_FLG").Value = True Then
                        e.CellStyle.BackColor = Color.LightCyan
                    End If
                End If

                If IsDBNull(DataGridView_B_Move.Rows(e.RowIndex).Cells("BIHIN_SHIME_FLG").Value) = False Then
                    If DataGridView_B_Move.Rows(e.RowIndex).Cells("BIHIN_SHIME_FLG").Value = True Then
                        e.CellStyle.BackColor = Color.LightBlue
                    End If
                End If

            End If
        End If

    End Sub

    Private Sub DataGridView_Other_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Other.CellFormatting
        ' A row with a null closing flag returns before any colour is set, so it keeps the default
        ' style even when it has a serial.
        If IsDBNull(DataGridView_Other.Rows(e.RowIndex).Cells("OT_SHIME_FLG").Value) = True Then
            Exit Sub
        End If

        If IsDBNull(DataGridView_Other.Rows(e.RowIndex).Cells("NOTHER_SERIAL").Value) = True Then
            e.CellStyle.BackColor = Color.White
        Else
            If DataGridView_Other.Rows(e.RowIndex).Cells("NOTHER_SERIAL").Value = "" Then
                e.CellStyle.BackColor = Color.White
            Else
                If DataGridView_Other.Rows(e.RowIndex).Cells("OT_SHIME_FLG").Value = True Then
                    e.CellStyle.BackColor = Color.Cyan
                Else
                    ' InStr returns the match position, and any non-zero position counts as True.
                    ' When the schedule code box is empty, InStr returns 1, so every unflagged row
                    ' turns Yellow.
                    If InStr(DataGridView_Other.Rows(e.RowIndex).Cells("NOTHER_SERIAL").Value, TextBox_N_NITEI_CODE.Text) Then
                        e.CellStyle.BackColor = Color.Yellow
                    Else
                        e.CellStyle.BackColor = Color.LightYellow
                    End If
                End If
            End If
        End If



    End Sub

    ''' <summary>
    ''' Uses the same rules as the other-items grid, applied to BU_SHIME_FLG and BUAI_SERIAL.
    ''' </summary>
    Private Sub DataGridView_N_BUAI_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_N_BUAI.CellFormatting
        If IsDBNull(DataGridView_N_BUAI.Rows(e.RowIndex).Cells("BU_SHIME_FLG").Value) = True Then
            Exit Sub
        End If

        If IsDBNull(DataGridView_N_BUAI.Rows(e.RowIndex).Cells("BUAI_SERIAL").Value) = True Then
            e.CellStyle.BackColor = Color.White
        Else
            If DataGridView_N_BUAI.Rows(e.RowIndex).Cells("BUAI_SERIAL").Value = "" Then
                e.CellStyle.BackColor = Color.White
            Else
                If DataGridView_N_BUAI.Rows(e.RowIndex).Cells("BU_SHIME_FLG").Value = True Then
                    e.CellStyle.BackColor = Color.Cyan
                Else
                    If InStr(DataGridView_N_BUAI.Rows(e.RowIndex).Cells("BUAI_SERIAL").Value, TextBox_N_NITEI_CODE.Text) Then
                        e.CellStyle.BackColor = Color.Yellow
                    Else
                        e.CellStyle.BackColor = Color.LightYellow
                    End If
                End If
            End If
        End If



    End Sub

    ''' <summary>
    ''' Both grids share this menu, and SourceControl identifies the grid that was right-clicked. A
    ''' click from any other control does nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim ctrl As Control = ContextMenuStrip_Del_San.SourceControl
        If ctrl.Name = "DataGridView_B_Move" Then
            Bihin_Data_Del()
        ElseIf ctrl.Name = "DataGridView_Sitauke" Then
            Uke_Data_Del()
        End If
    End Sub

    ''' <summary>
    ''' Removes the row only from the binding source. The N_BUAI removal reaches the database when
    ''' N_BUAI_Save calls Update.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim ctrl As Control = ContextMenuStrip4.SourceControl
        If ctrl.Name = "DataGridView_Other" Then
            BindingSource_N_Other.RemoveCurrent()
        ElseIf ctrl.Name = "DataGridView_N_BUAI" Then
            BindingSource_N_BUAI.RemoveCurrent()
        End If
    End Sub

End Class
