' Maintains product master rows in a grid bound through BindingSource_SHO, grouped by a category
' tab (matched against OYA) and a type tab (matched against TYPE_S). Puru_Set reads distinct names
' for each category from the database into string arrays, TAB_Cng copies the selected category's
' arrays into the edit and filter combo boxes, and Filter_Cng rebuilds the binding-source filter
' whenever a tab, the checkbox or a filter combo changes. The Up, Down and renumber buttons
' rewrite View_Order values in the grid. Button_Add creates a row with defaults and a new code,
' then locks navigation through Bottun_Look until Button_Save writes through the table adapter,
' reloads the table and the name arrays, and unlocks through Bottun_Ok. Puru_Set must have run
' before TAB_Cng, because TAB_Cng reads the arrays it fills.
Partial Public Class Form_Syohin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads, for each category, the distinct product names and work names that TAB_Cng later
    ''' offers in the combo boxes, one array per category and column, then reapplies the grid
    ''' filter.
    ''' </summary>
    Private Sub Puru_Set()
        Dim Syohin_List As String
        ' Each query result is split on vbCrLf into an array, and any empty entries it yields are
        ' skipped later in TAB_Cng.
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM VIEW_CAR_SYOHIN Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        caList = Split(Syohin_List, vbCrLf)
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM VIEW_CAR_SAGYO Order By SAGYO_NAME ASC", "SAGYO_NAME")
        caList2 = Split(Syohin_List, vbCrLf)
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME2 FROM J_SYOHIN_MST Where OYA='車両' Order By SAGYO_NAME2 ASC", "SAGYO_NAME2")
        caList3 = Split(Syohin_List, vbCrLf)

        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST Where OYA='社員' Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        syList = Split(Syohin_List, vbCrLf)
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST Where OYA='社員' Order By SAGYO_NAME ASC", "SAGYO_NAME")
        syList2 = Split(Syohin_List, vbCrLf)
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME2 FROM J_SYOHIN_MST Where OYA='社員' Order By SAGYO_NAME2 ASC", "SAGYO_NAME2")
        syList3 = Split(Syohin_List, vbCrLf)

        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST Where OYA='スキル' Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        skList = Split(Syohin_List, vbCrLf)
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST Where OYA='スキル' Order By SAGYO_NAME ASC", "SAGYO_NAME")
        skList2 = Split(Syohin_List, vbCrLf)

        ' The equipment lists join names from J_BIHIN with names from the master table, so both
        ' sources appear in one combo list.
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT BIHIN_TYPE FROM J_BIHIN Order By BIHIN_TYPE ASC", "BIHIN_TYPE")
        Syohin_List = Syohin_List + BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST Where OYA='備品' Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        biList = Split(Syohin_List, vbCrLf)
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT BIHIN_NAME FROM J_BIHIN Order By BIHIN_NAME ASC", "BIHIN_NAME")
        Syohin_List = Syohin_List + BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST Where OYA='備品' Order By SAGYO_NAME ASC", "SAGYO_NAME")
        biList2 = Split(Syohin_List, vbCrLf)

        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST Where OYA='その他' Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        otList = Split(Syohin_List, vbCrLf)
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST Where OYA='その他' Order By SAGYO_NAME ASC", "SAGYO_NAME")
        otList2 = Split(Syohin_List, vbCrLf)

        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SYOHIN_NAME FROM J_SYOHIN_MST Where OYA='出来高' Order By SYOHIN_NAME ASC", "SYOHIN_NAME")
        dkList = Split(Syohin_List, vbCrLf)
        Syohin_List = BW_SQL_TextGET("SELECT DISTINCT SAGYO_NAME FROM J_SYOHIN_MST Where OYA='出来高' Order By SAGYO_NAME ASC", "SAGYO_NAME")
        dkList2 = Split(Syohin_List, vbCrLf)

        ' Refiltering here means a reload after saving keeps the current tab and filter selections
        ' applied.
        Filter_Cng()

    End Sub
    ''' <summary>
    ''' Colours every cell of a row by its DIVISION_FLG value: a null value gives light cyan, True
    ''' gives light pink, and anything else gives white.
    ''' </summary>
    Private Sub DataGridView_Main_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Main.CellFormatting
        If IsDBNull(DataGridView_Main.Rows(e.RowIndex).Cells("DIVISION_FLG").Value) Then
            e.CellStyle.BackColor = Color.LightCyan
        Else
            If DataGridView_Main.Rows(e.RowIndex).Cells("DIVISION_FLG").Value = True Then
                e.CellStyle.BackColor = Color.LightPink
            Else
                e.CellStyle.BackColor = Color.White
            End If

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the whole filter string from scratch on each call, so nothing from an earlier
    ''' selection survives.
    ''' </summary>
    Private Sub Filter_Cng()
        Dim Table_Name2 As Integer
        Table_Name2 = TabControl_Sel.SelectedIndex
        ' When no category tab is selected, the previous filter is left unchanged.
        If Table_Name2 < 0 Then
            Exit Sub
        End If

        ' Only rows whose History_Flg is '0' are ever shown; Button_Add sets that value so new
        ' rows pass the filter. Example: category tab 車両 and type tab A give "History_Flg='0' And
        ' OYA='車両' And TYPE_S='A'".
        BindingSource_SHO.Filter = "History_Flg='0' And OYA='" & TabControl_Sel.SelectedTab.Text & "'"
        BindingSource_SHO.Filter += " And TYPE_S='" & TabControl_TYPE.SelectedTab.Text & "'"


        ' With the checkbox on, the grid shows a subset, and renumbering is disabled so it can't
        ' assign View_Order values to that subset alone.
        If CheckBox_yotei_Sel.Checked = True Then
            BindingSource_SHO.Filter += " And SYOHIN_Flg=True"
            Button_No_Set.Enabled = False
        Else
            Button_No_Set.Enabled = True
        End If

        ' Single quotes are doubled so a name such as O'Neil becomes 'O''Neil' in the filter
        ' expression. The view-settings group is shown only while a product name is chosen.
        If ComboBox_SYOHIN_SEL.Text <> "" Then
            BindingSource_SHO.Filter += " And SYOHIN_NAME='" & Replace(ComboBox_SYOHIN_SEL.Text, "'", "''") & "'"
            GroupBox_View_Set.Visible = True
        Else
            GroupBox_View_Set.Visible = False
        End If

        If ComboBox_SAGYO1_SEL.Text <> "" Then
            BindingSource_SHO.Filter += " And SAGYO_NAME='" & Replace(ComboBox_SAGYO1_SEL.Text, "'", "''") & "'"
        End If

        If ComboBox_SAGYO2_SEL.Text <> "" Then
            BindingSource_SHO.Filter += " And SAGYO_NAME2='" & Replace(ComboBox_SAGYO2_SEL.Text, "'", "''") & "'"
        End If
        DataGridView_Main.Refresh()

    End Sub
    Private Sub CheckBox_yotei_Sel_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_yotei_Sel.CheckedChanged
        Filter_Cng()
    End Sub

    Private Sub ComboBox_SYOHIN_SEL_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_SYOHIN_SEL.SelectedIndexChanged, ComboBox_SAGYO2_SEL.SelectedIndexChanged, ComboBox_SAGYO1_SEL.SelectedIndexChanged
        Filter_Cng()
    End Sub

    ''' <summary>
    ''' Type A offers Add and hides the type-copy button, while every other type does the reverse,
    ''' so new rows are created only from type A.
    ''' </summary>
    Private Sub TabControl_TYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl_TYPE.SelectedIndexChanged
        If TabControl_TYPE.SelectedTab.Text = "A" Then
            Button_TYPE_COPY.Visible = False
            Button_Add.Visible = True
        Else
            Button_TYPE_COPY.Visible = True
            Button_Add.Visible = False
        End If
        Filter_Cng()

    End Sub
    ''' <summary>
    ''' Resets the six combo boxes to a single blank entry, then fills them from the arrays of the
    ''' selected category; a tab text matching no case leaves only the blanks.
    ''' </summary>
    Private Sub TAB_Cng()
        Dim Table_Name As String
        Table_Name = TabControl_Sel.SelectedTab.Text
        ComboBox_SYOHIN_NAME.Items.Clear()
        ComboBox_SYOHIN_NAME.Items.Add("")
        ComboBox_SYOHIN_SEL.Items.Clear()
        ComboBox_SYOHIN_SEL.Items.Add("")

        ComboBox_SAGYO_NAME.Items.Clear()
        ComboBox_SAGYO_NAME.Items.Add("")
        ComboBox_SAGYO_NAME2.Items.Clear()
        ComboBox_SAGYO_NAME2.Items.Add("")
        ComboBox_SAGYO1_SEL.Items.Clear()
        ComboBox_SAGYO1_SEL.Items.Add("")
        ComboBox_SAGYO2_SEL.Items.Clear()
        ComboBox_SAGYO2_SEL.Items.Add("")
        Select Case Table_Name
            Case "車両"
                Dim ti As Integer
                Dim taA As Integer = caList.Length - 1
                For ti = 0 To taA
                    ' Entries that are empty after splitting are skipped so the blank first item
                    ' stays the only empty choice.
                    If caList(ti) <> "" Then
                        ComboBox_SYOHIN_NAME.Items.Add(caList(ti))
                        ComboBox_SYOHIN_SEL.Items.Add(caList(ti))
                    End If
                Next

                Dim tj As Integer
                Dim tbA As Integer = caList2.Length - 1

                ' Only the 車両 category also fills the two work-name filter combos; the other
                ' categories fill the edit combos alone, so their work-name filters keep only the
                ' blank entry.
                For tj = 0 To tbA
                    If caList2(tj) <> "" Then
                        ComboBox_SAGYO_NAME.Items.Add(caList2(tj))
                        ComboBox_SAGYO1_SEL.Items.Add(caList2(tj))

                    End If
                Next
                Dim tk As Integer
                Dim tcA As Integer = caList3.Length - 1
                For tk = 0 To tcA
                    If caList3(tk) <> "" Then
                        ComboBox_SAGYO_NAME2.Items.Add(caList3(tk))
                        ComboBox_SAGYO2_SEL.Items.Add(caList3(tk))

                    End If
                Next
            Case "社員"


                Dim pa As Integer
                Dim paA As Integer = syList.Length - 1
                For pa = 0 To paA
                    If syList(pa) <> "" Then
                        ComboBox_SYOHIN_NAME.Items.Add(syList(pa))
                        ComboBox_SYOHIN_SEL.Items.Add(syList(pa))
                    End If
                Next

                Dim pb As Integer
                Dim pbA As Integer = syList2.Length - 1

                ' The 社員 category is the only one besides 車両 that fills the second work-name edit
                ' combo.
                For pb = 0 To pbA
                    If syList2(pb) <> "" Then ComboBox_SAGYO_NAME.Items.Add(syList2(pb))
                Next
                Dim pc As Integer
                Dim pcA As Integer = syList3.Length - 1
                For pc = 0 To pcA
                    If syList3(pc) <> "" Then ComboBox_SAGYO_NAME2.Items.Add(syList3(pc))
                Next
            Case "スキル"

                Dim pa As Integer
                Dim paA As Integer = skList.Length - 1
                For pa = 0 To paA
                    If skList(pa) <> "" Then
                        ComboBox_SYOHIN_NAME.Items.Add(skList(pa))
                        ComboBox_SYOHIN_SEL.Items.Add(skList(pa))
                    End If
                Next

                Dim pb As Integer
                Dim pbA As Integer = skList2.Length - 1

                For pb = 0 To pbA
                    If skList2(pb) <> "" Then ComboBox_SAGYO_NAME.Items.Add(skList2(pb))
                Next

            Case "備品"

                Dim pa As Integer
                Dim paA As Integer = biList.Length - 1
                For pa = 0 To paA
                    If biList(pa) <> "" Then
                        ComboBox_SYOHIN_NAME.Items.Add(biList(pa))
                        ComboBox_SYOHIN_SEL.Items.Add(biList(pa))
                    End If
                Next

                Dim pb As Integer
                Dim pbA As Integer = biList2.Length - 1

                For pb = 0 To pbA
                    If biList2(pb) <> "" Then ComboBox_SAGYO_NAME.Items.Add(biList2(pb))
                Next

            Case "その他"
                Dim pa As Integer
                Dim paA As Integer = otList.Length - 1
                For pa = 0 To paA
                    If otList(pa) <> "" Then
                        ComboBox_SYOHIN_NAME.Items.Add(otList(pa))
                        ComboBox_SYOHIN_SEL.Items.Add(otList(pa))
                    End If
                Next

                Dim pb As Integer
                Dim pbA As Integer = otList2.Length - 1

                For pb = 0 To pbA
                    If otList2(pb) <> "" Then ComboBox_SAGYO_NAME.Items.Add(otList2(pb))
                Next
            Case "出来高"
                Dim pa As Integer
                Dim paA As Integer = dkList.Length - 1
                For pa = 0 To paA
                    If dkList(pa) <> "" Then
                        ComboBox_SYOHIN_NAME.Items.Add(dkList(pa))
                        ComboBox_SYOHIN_SEL.Items.Add(dkList(pa))
                    End If
                Next

                Dim pb As Integer
                Dim pbA As Integer = dkList2.Length - 1

                For pb = 0 To pbA
                    If dkList2(pb) <> "" Then ComboBox_SAGYO_NAME.Items.Add(dkList2(pb))
                Next
        End Select

    End Sub


    Private Sub TabControl_Sel_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl_Sel.SelectedIndexChanged
        ' Filter selections are cleared before the lists are rebuilt, so a name from the previous
        ' category is not applied to the new one.
        ComboBox_SYOHIN_SEL.Text = ""
        ComboBox_SAGYO1_SEL.Text = ""
        ComboBox_SAGYO2_SEL.Text = ""
        TAB_Cng()
        Filter_Cng()
    End Sub


    ''' <summary>
    ''' The edit panel is usable only while a product code is present, such as the one Button_Add
    ''' writes.
    ''' </summary>
    Private Sub TextBox_SHO_CODE_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_SHO_CODE.TextChanged
        If TextBox_SHO_CODE.Text <> "" Then
            Panel_Main.Enabled = True
        Else
            Panel_Main.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Locks navigation, ordering and filtering while a new row is being entered, so the current
    ''' row can't change before Button_Save.
    ''' </summary>
    Private Sub Bottun_Look()
        TabControl_Sel.Enabled = False
        DataGridView_Main.Enabled = False
        Button_Add.Enabled = False
        Button_Del.Enabled = False
        Button_Up.Enabled = False
        Button_Down.Enabled = False
        Button_No_Set.Enabled = False

        CheckBox_yotei_Sel.Enabled = False
        ComboBox_SYOHIN_SEL.Enabled = False
        ComboBox_SAGYO1_SEL.Enabled = False
        ComboBox_SAGYO2_SEL.Enabled = False

    End Sub
    ''' <summary>
    ''' Undoes Bottun_Look and also re-enables the product name combo that Button_Add may have
    ''' locked.
    ''' </summary>
    Private Sub Bottun_Ok()
        TabControl_Sel.Enabled = True
        DataGridView_Main.Enabled = True
        Button_Add.Enabled = True
        Button_Del.Enabled = True
        Button_Up.Enabled = True
        Button_Down.Enabled = True
        ' Uses the same rule as Filter_Cng, so renumbering stays disabled while the checkbox
        ' filter is on.
        Button_No_Set.Enabled = Not CheckBox_yotei_Sel.Checked
        CheckBox_yotei_Sel.Enabled = True
        ComboBox_SYOHIN_SEL.Enabled = True
        ComboBox_SAGYO1_SEL.Enabled = True
        ComboBox_SAGYO2_SEL.Enabled = True
        ComboBox_SYOHIN_NAME.Enabled = True
    End Sub

    ''' <summary>
    ''' Moves the current row up one place by exchanging View_Order with the row above; nothing
    ''' happens when the current value is null.
    ''' </summary>
    Private Sub Button_Up_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Up.Click
        Dim cellnum As Integer
        Dim rownum As Integer
        Dim cellval As Integer
        Dim maxrow As Integer = DataGridView_Main.RowCount - 1
        If IsDBNull(DataGridView_Main.CurrentRow.Cells("View_Order").Value) = False Then
            cellnum = DataGridView_Main.CurrentCell.ColumnIndex
            rownum = DataGridView_Main.CurrentCell.RowIndex
            cellval = CInt(DataGridView_Main.CurrentRow.Cells("View_Order").Value)
            ' The first row has no row above it.
            If rownum < 1 Then
                Exit Sub
            End If
            ' With consecutive values the exchange is exact. For example, a current row at 5 and
            ' the row above at 4 end with the row above at 5 and the current row at 4.
            DataGridView_Main.CurrentRow.Cells("View_Order").Value = 9999
            DataGridView_Main.Rows(rownum - 1).Cells("View_Order").Value = CInt(DataGridView_Main.Rows(rownum - 1).Cells("View_Order").Value) + 1
            DataGridView_Main.CurrentRow.Cells("View_Order").Value = cellval - 1
            ' Commits the edited values to the bound data; they reach the database only when
            ' Button_Save calls Update.
            BindingSource_SHO.EndEdit()
        End If
    End Sub


    ''' <summary>
    ''' Mirrors Button_Up_Click, exchanging View_Order with the row below.
    ''' </summary>
    Private Sub Button_Down_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Down.Click
        Dim cellnum As Integer
        Dim rownum As Integer
        Dim cellval As Integer

        If IsDBNull(DataGridView_Main.CurrentRow.Cells("View_Order").Value) = False Then
            cellnum = DataGridView_Main.CurrentCell.ColumnIndex
            rownum = DataGridView_Main.CurrentCell.RowIndex
            cellval = CInt(DataGridView_Main.CurrentRow.Cells("View_Order").Value)
            ' The last grid row has no row below it.
            If rownum >= DataGridView_Main.RowCount - 1 Then
                Exit Sub
            End If
            ' Example: a current row at 5 and the row below at 6 end with the row below at 5 and
            ' the current row at 6.
            DataGridView_Main.CurrentRow.Cells("View_Order").Value = 0
            DataGridView_Main.Rows(rownum + 1).Cells("View_Order").Value = CInt(DataGridView_Main.Rows(rownum + 1).Cells("View_Order").Value) - 1
            DataGridView_Main.CurrentRow.Cells("View_Order").Value = cellval + 1
            BindingSource_SHO.EndEdit()
        End If
    End Sub

    ''' <summary>
    ''' Numbers the rows that are currently visible 1, 2, 3 and so on in grid order, so the result
    ''' depends on the active filter.
    ''' </summary>
    Private Sub Button_No_Set_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_No_Set.Click
        Dim ti As Integer
        Dim maxrow As Integer = DataGridView_Main.RowCount - 1
        For ti = 0 To maxrow
            DataGridView_Main.Rows(ti).Cells("View_Order").Value = ti + 1

        Next
        BindingSource_SHO.EndEdit()
        MsgBox("再付番終了！")
    End Sub

    ''' <summary>
    ''' Fills the start and end times for the chosen day class from BW_DayTime_GET, asking with "S"
    ''' and "E", and clears both when no class is chosen.
    ''' </summary>
    Private Sub ComboBox_Day_Class_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Day_Class.SelectedIndexChanged

        Dim tci1 As String
        tci1 = ComboBox_Day_Class.Text

        If tci1 <> "" Then
            ComboBox_Start_Time.Text = BW_DayTime_GET(tci1, "S")
            ComboBox_End_Time.Text = BW_DayTime_GET(tci1, "E")
        Else
            ComboBox_Start_Time.Text = ""
            ComboBox_End_Time.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Adds a row to the bound table and fills its key fields from the current tabs so it matches
    ''' the active filter.
    ''' </summary>
    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click
        Dim Table_Name As Integer


        Table_Name = TabControl_Sel.SelectedIndex
        If Table_Name < 0 Then
            Exit Sub
        End If
        ' 追加ボタンClick処理
        BindingSource_SHO.AddNew()
        ' TYPE_S, OYA and History_FLG take the values that Filter_Cng filters on, so the new row
        ' stays visible.
        DataGridView_Main.CurrentRow.Cells("TYPE_S").Value = TabControl_TYPE.SelectedTab.Text
        DataGridView_Main.CurrentRow.Cells("DIVISION_FLG").Value = "0"
        DataGridView_Main.CurrentRow.Cells("History_FLG").Value = "0"
        DataGridView_Main.CurrentRow.Cells("OYA").Value = TabControl_Sel.SelectedTab.Text
        ' A View_Order of "0" marks the row as new; Button_Save checks for it to number the rows
        ' that share its name.
        DataGridView_Main.CurrentRow.Cells("VIEW_ORDER").Value = "0"

        Dim t_code As String
        Dim t_num As Integer
        ' The code prefix is "SO" followed by characters 3 and 4 of the current date-time text, so
        ' it follows the system's date format.
        t_code = Last_Num_Get("J_SYOHIN_MST", "SYOHIN_CODE", "SO" & Mid(Now, 3, 2))
        ' Characters 5 to 8 of the last code are read as the number. For example, "SO240012" gives
        ' 12, and the next code is made from 13. CInt raises an exception if those characters are
        ' not numeric.
        t_num = CInt(Mid(t_code, 5, 4))
        ' Writing the code into the text box also enables the edit panel through
        ' TextBox_SHO_CODE_TextChanged.
        TextBox_SHO_CODE.Text = Serial_Make("SO", t_num + 1)
        DataGridView_Main.CurrentRow.Cells("SYOHIN_CODE").Value = TextBox_SHO_CODE.Text
        ' When a product filter is active, the new row takes that name and the name combo is
        ' locked until Bottun_Ok.
        If ComboBox_SYOHIN_SEL.Text <> "" Then
            DataGridView_Main.CurrentRow.Cells("SYOHIN_NAME").Value = ComboBox_SYOHIN_SEL.Text
            ComboBox_SYOHIN_NAME.Text = ComboBox_SYOHIN_SEL.Text
            ComboBox_SYOHIN_NAME.Enabled = False
        End If

        Call Bottun_Look()

    End Sub


    ''' <summary>
    ''' Requires a product name, numbers the rows of a new product, writes all changes to
    ''' J_SYOHIN_MST, then reloads the data and the name lists.
    ''' </summary>
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        Dim tr As Integer
        Dim yname As String
        Dim ttname As String
        Dim fname As String

        yname = ComboBox_SYOHIN_NAME.Text
        ttname = TabControl_TYPE.SelectedTab.Text
        fname = BindingSource_SHO.Filter
        ' Leaving here keeps the controls locked by Bottun_Look, so the user can complete the row
        ' and save again.
        If yname = "" Then
            MsgBox("商品名は必須です、登録を終了します。")
            Exit Sub
        End If
        ' Only a row still carrying the "0" marker from Button_Add is numbered.
        If DataGridView_Main.CurrentRow.Cells("View_Order").Value = "0" Then
            'ｿｰﾄ番号をチェック

            BindingSource_SHO.EndEdit()
            With BindingSource_SHO
                ' Narrows the view to rows with the same name and type, numbers them 1 to n in
                ' grid order, and restores the saved filter.
                .Filter += " And SYOHIN_NAME='" & Replace(yname, "'", "''") & "' And TYPE_S='" & ttname & "'"
                For tr = 0 To DataGridView_Main.RowCount - 1
                    DataGridView_Main.Rows(tr).Cells("View_Order").Value = tr + 1
                Next
                BindingSource_SHO.Filter = fname
            End With
        End If
        BindingSource_SHO.EndEdit()
        ' ｲﾍﾞﾝﾄ実行
        Me.TableAdapter_J_SYOHIN_MST.Update(Me.PriviVexDataSet1.J_SYOHIN_MST)
        Me.TableAdapter_J_SYOHIN_MST.Fill(Me.PriviVexDataSet1.J_SYOHIN_MST)
        Puru_Set()
        Call Bottun_Ok()
        MsgBox("保存しました")
    End Sub

    ''' <summary>
    ''' Asks for confirmation showing the product name, with the work name in brackets when there is
    ''' one, then deletes the current row.
    ''' </summary>
    Private Sub Button_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del.Click
        Dim tr As Integer
        Dim delitem As String
        Dim sagyo As String
        If DataGridView_Main.CurrentRow Is Nothing Then Exit Sub
        tr = DataGridView_Main.CurrentRow.Index
        delitem = ""
        sagyo = ""
        If tr >= 0 Then
            If IsDBNull(DataGridView_Main.Rows(tr).Cells("SYOHIN_NAME").Value) = False Then
                delitem = DataGridView_Main.Rows(tr).Cells("SYOHIN_NAME").Value
            End If
            If IsDBNull(DataGridView_Main.Rows(tr).Cells("SAGYO_NAME").Value) = False Then
                sagyo = DataGridView_Main.Rows(tr).Cells("SAGYO_NAME").Value
            End If
            ' Example: product "X" with work "Y" is shown as "X(Y)".
            If sagyo <> "" Then delitem += "(" & sagyo & ")"
            If MsgBox(delitem & "を商品から削除します。", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The deletion is written at once. Unlike Button_Save, this handler neither
                ' refills the table nor reloads the name lists.
                BindingSource_SHO.RemoveCurrent()
                Me.TableAdapter_J_SYOHIN_MST.Update(Me.PriviVexDataSet1.J_SYOHIN_MST)
                Call Filter_Cng()
            End If
        End If

    End Sub
End Class
