' Keeps the form's binding-source filters, pick lists and totals in step with the schedule code,
' day and day class entered on the form. Filter_Cng does most of this work: it rebuilds the row
' filters from those inputs, then recomputes the grid sums and the counts that Cnt_ColorSet
' compares. Event handlers call it, or narrower helpers, when an input changes. Pick lists are
' refilled from BW_SQL_TextGET text, one value per line. The count text boxes raise TextChanged,
' so each count written into them recolours the comparison boxes at once.
Imports PRIVIVEX.Module_PRIVIVEX
Partial Public Class Form_NITEI_Sub
    Inherits Form

    Private Sub Filter_Cng()
        Dim Car_Name As String = ""
        Dim Car_Kana As String = ""
        Dim Car_Set_Mode As String = ""
        Dim SET_DAY As String
        Dim DAY_CLASS As String

        ' The first filter uses the schedule code alone, so BindingSource_N_SYOHIN keeps every row
        ' with that NITEI_CODE whatever day is entered.
        SET_DAY = TextBox_N_NITEI_CODE.Text
        BindingSource_N_SYOHIN.Filter = "NITEI_CODE='" & SET_DAY & "'"

        SET_DAY = TextBox_N_Set_Day.Text
        If SET_DAY = "" Then
            ' An empty day falls back to the first ten characters of Now converted to text, so the
            ' comparison uses the date part in the format the current culture produces.
            SET_DAY = Mid(Now, 1, 10)
        End If

        ' These are DataView-style row filters, and the clauses below are appended with And, so
        ' for day class B and code C the S_YOTEI filter ends as HISTORY_FLG='0' AND SET_DAY='…'
        ' And SY_Day_Class = 'B' And NITEI_CODE='C'.
        BindingSource_S_YOTEI.Filter = "HISTORY_FLG='0' AND SET_DAY='" & SET_DAY & "'"
        BindingSource_C_YOTEI.Filter = "HISTORY_FLG='0' AND SET_DAY='" & SET_DAY & "'"
        BindingSource_B_Move.Filter = "HISTORY_FLG='0' AND SET_DAY='" & SET_DAY & "'"
        BindingSource_N_Other.Filter = "HISTORY_FLG='0' AND SET_DAY='" & SET_DAY & "'"
        BindingSource_N_BUAI.Filter = "HISTORY_FLG='0' AND SET_DAY='" & SET_DAY & "'"
        BindingSource_N_SITAUKE.Filter = "HISTORY_FLG='0' AND SET_DAY='" & SET_DAY & "'"

        DAY_CLASS = ComboBox_Day_Class.Text
        ' An empty day class adds no clause, so rows of every class are kept; only S_YOTEI and
        ' C_YOTEI are narrowed by class.
        If DAY_CLASS <> "" Then
            BindingSource_S_YOTEI.Filter += " And SY_Day_Class = '" & DAY_CLASS & "'"
            BindingSource_C_YOTEI.Filter += " And SY_Day_Class = '" & DAY_CLASS & "'"
        End If

        ' Other and BUAI rows match by prefix: a serial is kept when it starts with the schedule
        ' code, so code C keeps C01 and C02.
        BindingSource_N_Other.Filter += " And NOTHER_SERIAL Like '" & TextBox_N_NITEI_CODE.Text & "%'"

        BindingSource_N_BUAI.Filter += " And BUAI_SERIAL Like '" & TextBox_N_NITEI_CODE.Text & "%'"

        BindingSource_N_SITAUKE.Filter += " And NITEI_CODE = '" & TextBox_N_NITEI_CODE.Text & "'"

        BindingSource_S_YOTEI.Filter += " And NITEI_CODE='" & TextBox_N_NITEI_CODE.Text & "'"
        BindingSource_C_YOTEI.Filter += " And NITEI_CODE='" & TextBox_N_NITEI_CODE.Text & "'"
        BindingSource_B_Move.Filter += " And NITEI_CODE='" & TextBox_N_NITEI_CODE.Text & "'"

        If CheckBox_S_End_Flg.Checked = True Then
            GroupBox_S_End.Enabled = True
        Else
            GroupBox_S_End.Enabled = False
        End If
        ' Yotei_Sel_Filter runs here so BindingSource_SHO is refiltered together with the grids.
        Yotei_Sel_Filter()

        GroupBox_C_End.Enabled = CheckBox_C_End_Flg.Checked
        GroupBox_S_End.Enabled = CheckBox_S_End_Flg.Checked
        GroupBox_BI_End.Enabled = CheckBox_B_End_Flg.Checked


        ' Sums and counts come after every filter is set, so they read the grids as they stand
        ' after filtering; Cnt_Set's writes then trigger Cnt_ColorSet through the TextChanged
        ' handlers.
        Seikyu_Kei()
        Harai_Kei()

        Cnt_Set()
        DEBAG_VIEW()
    End Sub

    Private Sub CheckBox_ListFlg_CheckedChanged(sender As System.Object, e As System.EventArgs)
        Filter_Cng()
    End Sub

    Private Sub ComboBox_C_Type_Sel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        Filter_Cng()
    End Sub

    Private Sub TextBox_NITEI_CODE_TextChanged1(sender As Object, e As EventArgs) Handles TextBox_N_NITEI_CODE.TextChanged

        ' This handler overwrites the B_Move, N_BUAI and N_Other filters that Filter_Cng builds,
        ' with different columns (USER_CODE, DAY_CLASS, Division_Flg), so whichever of the two ran
        ' last decides what those grids show.
        ' An empty day or day class is taken as Filter_Cng takes it: today, and any class.
        BindingSource_B_Move.Filter = "History_Flg='0' And Division_Flg='0' And SET_DAY='" & If(TextBox_N_Set_Day.Text = "", Mid(Now, 1, 10), TextBox_N_Set_Day.Text) & "'"
        If ComboBox_Day_Class.Text <> "" Then BindingSource_B_Move.Filter += " And DAY_CLASS='" & ComboBox_Day_Class.Text & "'"
        BindingSource_B_Move.Filter += " And USER_CODE='" & TextBox_N_NITEI_CODE.Text & "'"

        BindingSource_N_BUAI.Filter = "History_Flg='0' And Division_Flg='0'"
        BindingSource_N_BUAI.Filter += " And (BUAI_SERIAL Is Null Or BUAI_SERIAL Like '" & TextBox_N_NITEI_CODE.Text & "%')"

        BindingSource_N_Other.Filter = "History_Flg='0' And Division_Flg='0'"
        BindingSource_N_Other.Filter += " And (NOTHER_SERIAL Is Null Or NOTHER_SERIAL Like '" & TextBox_N_NITEI_CODE.Text & "%')"
    End Sub

    ''' <summary>
    ''' Enables Button_Genba only when TextBox_N_Torihiki_Code has text; while the form is shown, it
    ''' also refills ComboBox_Genba_Name and the three Tantou combos with the distinct GENBA_NAME
    ''' and TANTOU_NAME values stored for that code.
    ''' </summary>
    Private Sub TextBox_Torihiki_Code_TextChanged(sender As Object, e As EventArgs) Handles TextBox_N_Torihiki_Code.TextChanged
        Dim sT As String
        Dim str() As String
        Dim I, J As Integer

        If TextBox_N_Torihiki_Code.Text = "" Then
            Button_Genba.Enabled = False
        Else
            Button_Genba.Enabled = True
            ' The lists are rebuilt only while the form is visible, but Yotei_Ok runs either way
            ' once a code is present.
            If Me.Visible = True Then
                ComboBox_Genba_Name.Items.Clear()
                ' A leading empty item lets the user clear the choice.
                ComboBox_Genba_Name.Items.Add("")
                ' Single quotes in the code are doubled so the value stays one SQL string literal.
                sT = BW_SQL_TextGET("SELECT DISTINCT GENBA_NAME FROM NITEI_MST WHERE HISTORY_FLG='0' And DIVISION_FLG='0' AND N_TORIHIKI_CODE='" & Replace(TextBox_N_Torihiki_Code.Text, "'", "''") & "' Order By GENBA_NAME ASC", "GENBA_NAME")
                ' The returned text is split on CR LF into one name per line; empty pieces, such
                ' as one left by a trailing line break, are skipped.
                str = Split(sT, Chr(13) & Chr(10))

                For J = 0 To str.Length - 1
                    If str(J) <> "" Then
                        ComboBox_Genba_Name.Items.Add(str(J))
                    End If
                Next J


                ComboBox_Tantou1.Items.Clear()
                ComboBox_Tantou2.Items.Clear()
                ComboBox_Tantou3.Items.Clear()

                ComboBox_Tantou1.Items.Add("")
                ComboBox_Tantou2.Items.Add("")
                ComboBox_Tantou3.Items.Add("")

                sT = BW_SQL_TextGET("SELECT DISTINCT TANTOU_NAME FROM T_TANTOU WHERE HISTORY_FLG='0' And DIVISION_FLG='0' AND TORIHIKI_CODE='" & Replace(TextBox_N_Torihiki_Code.Text, "'", "''") & "' Order By TANTOU_NAME ASC", "TANTOU_NAME")
                str = Split(sT, Chr(13) & Chr(10))

                For I = 0 To str.Length - 1
                    If str(I) <> "" Then

                        ComboBox_Tantou1.Items.Add(str(I))
                        ComboBox_Tantou2.Items.Add(str(I))
                        ComboBox_Tantou3.Items.Add(str(I))
                    End If
                Next I
            End If
            Yotei_Ok()
        End If

    End Sub

    ''' <summary>
    ''' Limits BindingSource_SHO to rows with flags '0', SYOHIN_FLG true and Type_S 'A'. It then
    ''' narrows them to the selected tab's caption as OYA and, when ComboBox_Yotei_Sel has text, to
    ''' that SYOHIN_NAME.
    ''' </summary>
    Private Sub Yotei_Sel_Filter()
        Dim F As String

        F = "HISTORY_FLG='0' And DIVISION_FLG='0' And SYOHIN_FLG=True And Type_S='A'"

        ' SelectedIndex is -1 when no tab is selected, and then no OYA clause is added.
        If TabControl_Yotei_Sel.SelectedIndex > -1 Then
            F += " And OYA='" & TabControl_Yotei_Sel.SelectedTab.Text & "'"
        End If

        If ComboBox_Yotei_Sel.Text <> "" Then
            F += " And SYOHIN_NAME='" & ComboBox_Yotei_Sel.Text & "'"
        End If
        BindingSource_SHO.Filter = F

        ' Dev_Write receives the final filter text under a label.
        Dev_Write("-予定商品-", BindingSource_SHO.Filter)
    End Sub

    ''' <summary>
    ''' Refills ComboBox_Yotei_Sel with the distinct SYOHIN_NAME values whose OYA equals the newly
    ''' selected tab's caption. It then clears the chosen name, so no SYOHIN_NAME clause carries
    ''' over from the previous tab, and reapplies Yotei_Sel_Filter.
    ''' </summary>
    Private Sub TabControl_Sel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_Yotei_Sel.SelectedIndexChanged

        Dim sT As String
        Dim str() As String
        Dim I As Integer
        ComboBox_Yotei_Sel.Items.Clear()
        ComboBox_Yotei_Sel.Items.Add("")

        sT = TabControl_Yotei_Sel.SelectedTab.Text
        ' An empty caption skips the query and leaves only the blank item.
        If sT <> "" Then
            sT = "SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST WHERE History_Flg='0' And History_Flg='0' And OYA='" & Replace(sT, "'", "''") & "'" _
               & "Order By SYOHIN_NAME ASC"
            sT = BW_SQL_TextGET(sT, "SYOHIN_NAME")
            str = Split(sT, Chr(13) & Chr(10))

            For I = 0 To str.Length - 1
                If str(I) <> "" Then
                    ComboBox_Yotei_Sel.Items.Add(str(I))
                End If
            Next I
            ComboBox_Yotei_Sel.Text = ""
        End If
        Yotei_Sel_Filter()
    End Sub


    Private Sub ComboBox_Yotei_Sel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Yotei_Sel.SelectedIndexChanged
        Yotei_Sel_Filter()
    End Sub

    Private Sub Other_Inp_Cng()

        ' Panel_Other is usable only when a serial is entered; CheckBox_Genba_End also sets this
        ' panel, so whichever handler ran last decides its state.
        If TextBox_NO_SERIAL.Text = "" Then
            Panel_Other.Enabled = False
        Else
            Panel_Other.Enabled = True
        End If

    End Sub

    Private Sub TextBox_NO_SERIAL_TextChanged(sender As Object, e As EventArgs) Handles TextBox_NO_SERIAL.TextChanged
        Other_Inp_Cng()
    End Sub

    Private Sub BUAI_Inp_Cng()

        ' Same rule for Panel_Buai and TextBox_NB_SERIAL, which CheckBox_Genba_End also overrides.
        If TextBox_NB_SERIAL.Text = "" Then
            Panel_Buai.Enabled = False
        Else
            Panel_Buai.Enabled = True
        End If

    End Sub

    Private Sub TextBox_NB_SERIAL_TextChanged(sender As Object, e As EventArgs) Handles TextBox_NB_SERIAL.TextChanged
        BUAI_Inp_Cng()
    End Sub

    Private Sub ComboBox_Day_Class_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Day_Class.SelectedIndexChanged

        Dim Day_Class As String
        Day_Class = ComboBox_Day_Class.Text
        ' Start and end times come from BW_DayTime_GET with the flags S and E; an empty class
        ' leaves the current times unchanged.
        If Day_Class <> "" Then
            ComboBox_Start_Time.Text = BW_DayTime_GET(Day_Class, "S")
            ComboBox_End_Time.Text = BW_DayTime_GET(Day_Class, "E")
        End If

        ' Filters are rebuilt after the times are set, and Yotei_Ok runs last.
        Filter_Cng()
        Yotei_Ok()
    End Sub

    ''' <summary>
    ''' Sums NYS_NINZU and NYS_SYASU over DataGridView_S_Yotei, counts the rows of DataGridView_Car
    ''' and DataGridView_Sya that carry the current schedule code, and writes all four results into
    ''' text boxes.
    ''' </summary>
    Private Sub Cnt_Set()
        Dim I As String
        Dim K, J, Cnt As Integer
        Dim Sya_Cnt, Car_Cnt, SyokuT_Cnt, HimoC_Cnt As Integer

        I = TextBox_N_NITEI_CODE.Text


        ' Null and zero cells add nothing; for rows with NYS_NINZU 3 and 2 and NYS_SYASU 1 and 0,
        ' TextBox_Ninzu gets 5 and TextBox_Car_Cnt gets 1.
        For K = 0 To DataGridView_S_Yotei.RowCount - 1
            If IsDBNull(DataGridView_S_Yotei.Rows(K).Cells("NYS_SYASU").Value) = False Then
                If CInt(DataGridView_S_Yotei.Rows(K).Cells("NYS_SYASU").Value) <> 0 Then
                    Cnt = DataGridView_S_Yotei.Rows(K).Cells("NYS_SYASU").Value
                    Car_Cnt += Cnt
                End If
            End If

            If IsDBNull(DataGridView_S_Yotei.Rows(K).Cells("NYS_NINZU").Value) = False Then
                If CInt(DataGridView_S_Yotei.Rows(K).Cells("NYS_NINZU").Value) <> 0 Then
                    Cnt = DataGridView_S_Yotei.Rows(K).Cells("NYS_NINZU").Value
                    SyokuT_Cnt += Cnt

                End If
            End If

        Next K

        ' Here rows are counted rather than summed: each row whose code equals
        ' TextBox_N_NITEI_CODE adds one.
        For J = 0 To DataGridView_Car.RowCount - 1
            If IsDBNull(DataGridView_Car.Rows(J).Cells("NCY_NITEI_CODE").Value) = False Then
                If DataGridView_Car.Rows(J).Cells("NCY_NITEI_CODE").Value = I Then
                    Sya_Cnt += 1
                End If
            End If
        Next J


        For J = 0 To DataGridView_Sya.RowCount - 1
            If IsDBNull(DataGridView_Sya.Rows(J).Cells("NITEI_CODE").Value) = False Then
                If DataGridView_Sya.Rows(J).Cells("NITEI_CODE").Value = I Then
                    HimoC_Cnt += 1
                End If
            End If
        Next J

        ' Each assignment raises TextChanged, so Cnt_ColorSet runs after every write and the
        ' colours are final after the last one.
        TextBox_Ninzu.Text = SyokuT_Cnt
        TextBox_Car_Cnt.Text = Car_Cnt
        TextBox_Set_Ninzu.Text = HimoC_Cnt
        TextBox_Set_Car.Text = Sya_Cnt

    End Sub

    ''' <summary>
    ''' Recounting after an edit keeps the sums in step with the value just typed.
    ''' </summary>
    Private Sub DataGridView_S_Yotei_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_S_Yotei.CellEndEdit
        Cnt_Set()
    End Sub

    ''' <summary>
    ''' Paints TextBox_Set_Ninzu or TextBox_Set_Car light pink when it differs from TextBox_Ninzu or
    ''' TextBox_Car_Cnt respectively, and white otherwise.
    ''' </summary>
    Private Sub Cnt_ColorSet()

        TextBox_Set_Ninzu.BackColor = Color.White
        ' The colour is reset first, so it stays white when the compared box is empty or either
        ' value is not numeric; 5 against 4 turns pink, while 5 against 5 stays white.
        If TextBox_Ninzu.Text <> "" Then
            If IsNumeric(TextBox_Set_Ninzu.Text) And IsNumeric(TextBox_Ninzu.Text) Then
                If CInt(TextBox_Set_Ninzu.Text) <> CInt(TextBox_Ninzu.Text) Then
                    TextBox_Set_Ninzu.BackColor = Color.LightPink
                End If
            End If
        End If

        TextBox_Set_Car.BackColor = Color.White
        If TextBox_Car_Cnt.Text <> "" Then
            If IsNumeric(TextBox_Set_Car.Text) And IsNumeric(TextBox_Car_Cnt.Text) Then
                If CInt(TextBox_Set_Car.Text) <> CInt(TextBox_Car_Cnt.Text) Then
                    TextBox_Set_Car.BackColor = Color.LightPink
                End If
            End If
        End If
    End Sub


    Private Sub Ninzu_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Ninzu.TextChanged, _
                                                                            TextBox_Car_Cnt.TextChanged, _
                                                                            TextBox_Set_Ninzu.TextChanged, _
                                                                            TextBox_Set_Car.TextChanged
        Cnt_ColorSet()
    End Sub

    Private Sub Button_Kaisya_Click(sender As Object, e As EventArgs) Handles Button_Kaisya.Click
        Form_Main.Torihiki_SEL_Open("日程サブ")
    End Sub

    Private Sub Button_Genba_Click(sender As Object, e As EventArgs) Handles Button_Genba.Click
        Form_Main.Genba_SEL_Open()
    End Sub

    Private Sub TabControl_Sel_Mode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_Sel_Mode.SelectedIndexChanged
        View_Mode_Cng()
    End Sub

    ''' <summary>
    ''' Builds the window title from a fixed label, then openMode in brackets, then the selected
    ''' mode tab's caption, which is left off when no tab is selected.
    ''' </summary>
    Private Sub View_Mode_Cng()

        Me.Text = "-日程詳細-"
        Me.Text += "" & "[" & openMode & "]　"
        If TabControl_Sel_Mode.SelectedIndex >= 0 Then
            Me.Text += "" & TabControl_Sel_Mode.TabPages(TabControl_Sel_Mode.SelectedIndex).Text
        End If
    End Sub

    ''' <summary>
    ''' A right click on a data row asks for confirmation and then removes that row; left clicks,
    ''' and clicks on the header row where RowIndex is -1, do nothing.
    ''' </summary>
    Private Sub DataGridView_S_Yotei_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView_S_Yotei.CellMouseClick
        Dim I As Integer
        Dim Syain_Name As String
        Dim Yotei_oya, Yotei_Syohin, Str As String

        I = e.RowIndex

        If e.Button = MouseButtons.Right Then
            If I >= 0 Then

                ' Syain_Name gathers one tag per blocking value: a non-empty CAR_CODE, or any of
                ' SYAIN_CODE_1 to SYAIN_CODE_5 starting with S. When any tag is set, the message
                ' lists them all and the row is kept.
                Syain_Name = ""
                If IsDBNull(DataGridView_S_Yotei.Rows(I).Cells("CAR_CODE").Value) = False Then
                    If DataGridView_S_Yotei.Rows(I).Cells("CAR_CODE").Value <> "" Then
                        Syain_Name += "[車両]"
                    End If
                End If
                If IsDBNull(DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_1").Value) = False Then
                    Str = DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_1").Value
                    If Mid(Str, 1, 1) = "S" Then
                        Syain_Name += "[管理1に社員]"
                    End If
                End If
                If IsDBNull(DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_2").Value) = False Then
                    Str = DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_2").Value
                    If Mid(Str, 1, 1) = "S" Then
                        Syain_Name += "[管理2に社員]"
                    End If
                End If
                If IsDBNull(DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_3").Value) = False Then
                    Str = DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_3").Value
                    If Mid(Str, 1, 1) = "S" Then
                        Syain_Name += "[管理3に社員]"
                    End If
                End If
                If IsDBNull(DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_4").Value) = False Then
                    Str = DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_4").Value
                    If Mid(Str, 1, 1) = "S" Then
                        Syain_Name += "[管理4に社員]"
                    End If
                End If
                If IsDBNull(DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_5").Value) = False Then
                    Str = DataGridView_S_Yotei.Rows(I).Cells("SYAIN_CODE_5").Value
                    If Mid(Str, 1, 1) = "S" Then
                        Syain_Name += "[管理5に社員]"
                    End If
                End If
                If Syain_Name <> "" Then
                    MsgBox(Syain_Name & "が設定されています。" & Chr(13) & Chr(10) & "先に削除をお願いします！")
                    Exit Sub
                End If


                Yotei_oya = DataGridView_S_Yotei.Rows(I).Cells("NYS_OYA").Value
                Yotei_Syohin = DataGridView_S_Yotei.Rows(I).Cells("NYS_SYOHIN_NAME").Value
                ' A non-empty NYS_SAGYO_NAME is appended after a dash so the confirmation names
                ' the row exactly.
                If IsDBNull(DataGridView_S_Yotei.Rows(I).Cells("NYS_SAGYO_NAME").Value) = False Then
                    If DataGridView_S_Yotei.Rows(I).Cells("NYS_SAGYO_NAME").Value <> "" Then
                        Yotei_Syohin += " - " & DataGridView_S_Yotei.Rows(I).Cells("NYS_SAGYO_NAME").Value
                    End If
                End If

                If MsgBox(Yotei_oya & "(" & Yotei_Syohin & ")を作業予定から外します。", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    BindingSource_N_SYOHIN.RemoveAt(I)
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Sums SE_GOUKEI over DataGridView_Seikyu into TextBox_Kei. It then derives TextBox_Zei as
    ''' that sum times sData_Syohi_Zei over 100, and TextBox_Goukei as the sum plus that value.
    ''' </summary>
    Private Sub Seikyu_Kei()
        Dim GyouMax, I, Cnt As Integer

        GyouMax = DataGridView_Seikyu.RowCount

        For I = 0 To GyouMax - 1
            If IsDBNull(DataGridView_Seikyu.Rows(I).Cells("SE_GOUKEI").Value) = False Then
                ' Cnt is an Integer, so each added amount is converted back to a whole number as
                ' it accumulates; null cells are skipped.
                Cnt += CDbl(DataGridView_Seikyu.Rows(I).Cells("SE_GOUKEI").Value)
            End If
        Next I

        TextBox_Kei.Text = Cnt

        ' CInt rounds the product: a sum of 1000 with sData_Syohi_Zei 10 gives 100, and
        ' TextBox_Goukei then gets 1100 by reading that rounded value back.
        TextBox_Zei.Text = CInt(Cnt * (sData_Syohi_Zei / 100))

        TextBox_Goukei.Text = Cnt + CInt(TextBox_Zei.Text)
    End Sub

    ''' <summary>
    ''' Sums ME_GOUKEI over DataGridView_Meisai into TextBox_Mei_Kei in the same way, skipping
    ''' nulls, with no second step.
    ''' </summary>
    Private Sub Harai_Kei()
        Dim GyouMax, I, Cnt As Integer

        GyouMax = DataGridView_Meisai.RowCount


        For I = 0 To GyouMax - 1
            If IsDBNull(DataGridView_Meisai.Rows(I).Cells("ME_GOUKEI").Value) = False Then
                Cnt += CDbl(DataGridView_Meisai.Rows(I).Cells("ME_GOUKEI").Value)
            End If
        Next I

        TextBox_Mei_Kei.Text = Cnt

    End Sub

    ''' <summary>
    ''' Checking the box disables all eight panels and unchecking enables them all, including
    ''' Panel_Other and Panel_Buai whatever their serial boxes hold.
    ''' </summary>
    Private Sub CheckBox_Genba_End_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Genba_End.CheckedChanged

        If CheckBox_Genba_End.Checked = True Then
            Panel_Car_Sel.Enabled = False
            Panel_Syain.Enabled = False
            Panel_Bihin.Enabled = False
            Panel_Other.Enabled = False
            Panel_Oth_Add.Enabled = False
            Panel_Buai.Enabled = False
            Panel_Buai_Add.Enabled = False
            Panel_SITAUKE.Enabled = False
        Else
            Panel_Car_Sel.Enabled = True
            Panel_Syain.Enabled = True
            Panel_Bihin.Enabled = True
            Panel_Other.Enabled = True
            Panel_Oth_Add.Enabled = True
            Panel_Buai.Enabled = True
            Panel_Buai_Add.Enabled = True
            Panel_SITAUKE.Enabled = True

        End If
    End Sub



End Class
