' Builds and edits the day-plan detail records on this form: car, employee and equipment
' assignments, plus two kinds of free lines held in N_OTHER and N_BUAI. The three *_Data_Make
' functions each check three things before adding a row through the matching BindingSource: the
' incoming day matches the plan day, a work-schedule row is selected, and the item is not already
' assigned. They then fill that row's grid cells from the plan header controls. The *_Data_Set
' functions copy the same header values into the detail-tab controls and refilter. New other and
' BUAI lines get provisional serials with a T or D marker, and N_OTHER_Save later replaces the T
' serials with numbers that continue the database maximum before updating the table.
Partial Public Class Form_NITEI_Sub
    Inherits Form

    ''' <summary>
    ''' Returns an empty string when the car row was added and "ERR" when a check or Yotei_Drop_Set
    ''' rejects it. Each check here shows a message before returning, while a Yotei_Drop_Set refusal
    ''' adds no message of its own here.
    ''' </summary>
    Public Function Car_Data_Make(ByVal cDay As String, ByVal cSyohin As String, ByVal cNo As String, ByVal cCode As String) As String
        Dim i As Integer

        Car_Data_Make = ""

        ' The day is compared with the header text as a plain string, so the same date written in
        ' another format is rejected as well.
        If TextBox_N_Set_Day.Text <> cDay Then
            MsgBox("日付が違います！[" & TextBox_N_Set_Day.Text & ":" & cDay & "]")
            Car_Data_Make = "ERR" : Exit Function
        End If
        If Me.DataGridView_S_Yotei.CurrentRow Is Nothing OrElse Me.DataGridView_S_Yotei.CurrentRow.Index < 0 Then
            MsgBox("作業予定が未設定です！")
            Car_Data_Make = "ERR" : Exit Function
        End If
        '2014/1追加　同じ車が入らないようにする
        For i = 0 To DataGridView_S_Yotei.RowCount - 1
            ' Every schedule row is scanned, not just the current one, so a car already on any
            ' schedule of this site is refused. DBNull cells are skipped before the comparison.
            If IsDBNull(DataGridView_S_Yotei.Rows(i).Cells("CAR_CODE").Value) = False Then
                If DataGridView_S_Yotei.Rows(i).Cells("CAR_CODE").Value = cCode Then
                    MsgBox("既に同じ車両がこの現場に設定済みです")
                    Car_Data_Make = "ERR" : Exit Function
                End If
            End If
        Next

        '***************
        If Yotei_Drop_Set("車両SEL|" & cSyohin & "|" & cCode & "|" & cNo) <> "" Then
            ' Yotei_Drop_Set receives a pipe-separated request of mode, car type, car code and
            ' number. Any non-empty reply stops here, before a new row is created.
            Car_Data_Make = "ERR" : Exit Function
        End If

        ' The car tab is selected before AddNew, and every following cell is written through
        ' DataGridView_Car.CurrentRow. The values therefore reach the new record only while that
        ' grid's current row is the one AddNew just created.
        TabControl_Sel_Mode.SelectTab("車両")
        BindingSource_C_YOTEI.AddNew()

        ' History and division flags start as the string "0" on each new row, as they also do for
        ' the employee, equipment, other and BUAI rows below.
        Me.DataGridView_Car.CurrentRow.Cells("YC_HISTORY_FLG").Value = "0"
        Me.DataGridView_Car.CurrentRow.Cells("YC_DIVISION_FLG").Value = "0"

        ' Plan code, customer, site, day class and times come from the header controls, while the
        ' type, number and code come from the drop arguments.
        Me.DataGridView_Car.CurrentRow.Cells("NCY_NITEI_CODE").Value = TextBox_N_NITEI_CODE.Text
        Me.DataGridView_Car.CurrentRow.Cells("NCY_TORIHIKI_CODE").Value = TextBox_N_Torihiki_Code.Text
        Me.DataGridView_Car.CurrentRow.Cells("NCY_GENBA_CODE").Value = TextBox_N_Genba_Code.Text

        Me.DataGridView_Car.CurrentRow.Cells("SET_DAY").Value = cDay
        Me.DataGridView_Car.CurrentRow.Cells("SY_DAY_CLASS").Value = ComboBox_Day_Class.Text

        Me.DataGridView_Car.CurrentRow.Cells("CAR_TYPE").Value = cSyohin
        Me.DataGridView_Car.CurrentRow.Cells("CAR_NO").Value = cNo
        Me.DataGridView_Car.CurrentRow.Cells("YC_CAR_CODE").Value = cCode

        Me.DataGridView_Car.CurrentRow.Cells("CAR_END_FLG").Value = False
        Me.DataGridView_Car.CurrentRow.Cells("CAR_SHIME_FLG").Value = False
        Me.DataGridView_Car.CurrentRow.Cells("SY_YOTEI_FLG1").Value = True

        ' The header start and end times fill both the planned and the actual time cells, so the
        ' actual times begin equal to the plan.
        Me.DataGridView_Car.CurrentRow.Cells("NCY_TIME_START").Value = ComboBox_Start_Time.Text
        Me.DataGridView_Car.CurrentRow.Cells("JITU_TIME_START").Value = ComboBox_Start_Time.Text
        Me.DataGridView_Car.CurrentRow.Cells("NCY_TIME_END").Value = ComboBox_End_Time.Text
        Me.DataGridView_Car.CurrentRow.Cells("JITU_TIME_END").Value = ComboBox_End_Time.Text

        Me.DataGridView_Car.CurrentRow.Cells("CAR_NAME").Value = TextBox_Yotei_Sagyo1.Text
        Me.DataGridView_Car.CurrentRow.Cells("SAGYO_NAME2").Value = ComboBox_Yotei_Sagyo2.Text

        ' EndEdit commits the pending new row to the BindingSource's list so it stops being an
        ' uncommitted AddNew row.
        Me.BindingSource_C_YOTEI.EndEdit()
    End Function
    ''' <summary>
    ''' Copies the plan header into the car detail controls and refreshes the filter. It returns
    ''' "Err" and changes nothing while the site-finished box is checked, and returns an empty
    ''' string otherwise.
    ''' </summary>
    Private Function Car_Data_Set() As String
        Dim gNITEI_CODE As String
        Dim sTorihiki_Code As String
        Dim sGenba_Code As String
        Car_Data_Set = ""

        gNITEI_CODE = TextBox_N_NITEI_CODE.Text
        sTorihiki_Code = TextBox_N_Torihiki_Code.Text
        sGenba_Code = TextBox_N_Genba_Code.Text

        If CheckBox_Genba_End.Checked = True Then
            MsgBox("現場終了時は追加できません、現場終了のチェックを外して下さい")
            Car_Data_Set = "Err" : Exit Function
        End If


        TextBox_C_NITEI_CODE.Text = TextBox_N_NITEI_CODE.Text
        TextBox_C_Torihiki_Code.Text = TextBox_N_Torihiki_Code.Text
        TextBox_C_Genba_Code.Text = TextBox_N_Genba_Code.Text
        TextBox_C_Set_Day.Text = TextBox_N_Set_Day.Text
        TextBox_C_Day_Class.Text = ComboBox_Day_Class.Text

        ComboBox_C_Start_Time.Text = ComboBox_Start_Time.Text
        ComboBox_C_End_Time.Text = ComboBox_End_Time.Text

        ' Work names are taken from the schedule only when the car fields are empty, so text
        ' already entered there is kept.
        If ComboBox_C_Sagyo.Text = "" Then ComboBox_C_Sagyo.Text = TextBox_Yotei_Sagyo1.Text
        If ComboBox_C_Sagyo2.Text = "" Then ComboBox_C_Sagyo2.Text = ComboBox_Yotei_Sagyo2.Text

        ' EndEdit commits what the bound detail controls hold before Filter_Cng changes which rows
        ' are shown.
        BindingSource_C_YOTEI.EndEdit()
        Filter_Cng()

    End Function

    ''' <summary>
    ''' Same flow as Car_Data_Make for an employee, returning "" or "ERR". Here sCode is the
    ''' employee code, and sFuri is written unchanged into SYAIN_FURI.
    ''' </summary>
    Public Function Syain_Data_Make(ByVal sDay As String, ByVal sName As String, ByVal sCode As String, ByVal sFuri As String) As String
        Dim i As Integer
        Dim Temp As String = ""

        Syain_Data_Make = ""

        If TextBox_N_Set_Day.Text <> sDay Then
            MsgBox("日付が違います！[" & TextBox_N_Set_Day.Text & ":" & sDay & "]")
            Syain_Data_Make = "ERR" : Exit Function
        End If

        If Me.DataGridView_S_Yotei.CurrentRow Is Nothing OrElse Me.DataGridView_S_Yotei.CurrentRow.Index < 0 Then
            MsgBox("作業予定が未設定です！")
            Syain_Data_Make = "ERR" : Exit Function
        End If

        '2014/1追加　同じ社員が入らないようにする
        For i = 0 To DataGridView_S_Yotei.RowCount - 1

            ' An employee may sit in any of the six code columns of a schedule row. The first
            ' match in any row sets Temp and leaves the loop, and the message is then shown once
            ' after it.
            If IsDBNull(DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_1").Value) = False Then
                If DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_1").Value = sCode Then Temp = "ERR" : Exit For
            End If
            If IsDBNull(DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_2").Value) = False Then
                If DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_2").Value = sCode Then Temp = "ERR" : Exit For
            End If
            If IsDBNull(DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_3").Value) = False Then
                If DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_3").Value = sCode Then Temp = "ERR" : Exit For
            End If
            If IsDBNull(DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_4").Value) = False Then
                If DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_4").Value = sCode Then Temp = "ERR" : Exit For
            End If
            If IsDBNull(DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_5").Value) = False Then
                If DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_5").Value = sCode Then Temp = "ERR" : Exit For
            End If
            If IsDBNull(DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_6").Value) = False Then
                If DataGridView_S_Yotei.Rows(i).Cells("SYAIN_CODE_6").Value = sCode Then Temp = "ERR" : Exit For
            End If

        Next
        If Temp <> "" Then
            MsgBox("既に同じ社員がこの現場に設定済みです")
            Syain_Data_Make = "ERR" : Exit Function
        End If
        '*****************
        If Yotei_Drop_Set("社員SEL||" & sCode & "|" & sName) <> "" Then
            ' The employee request keeps the code in the third field, as the car request does, but
            ' leaves the second field empty and carries the name in the fourth.
            Syain_Data_Make = "ERR" : Exit Function
        End If

        TabControl_Sel_Mode.SelectTab("社員")
        BindingSource_S_YOTEI.AddNew()

        Me.DataGridView_Sya.CurrentRow.Cells("YS_HISTORY_FLG").Value = "0"
        Me.DataGridView_Sya.CurrentRow.Cells("YS_DIVISION_FLG").Value = "0"

        ' Unlike the car row, the set day is taken from the header text rather than the sDay
        ' argument; the day check above makes the two equal.
        Me.DataGridView_Sya.CurrentRow.Cells("YS_SET_DAY").Value = TextBox_N_Set_Day.Text
        Me.DataGridView_Sya.CurrentRow.Cells("YS_DAY_CLASS").Value = ComboBox_Day_Class.Text

        Me.DataGridView_Sya.CurrentRow.Cells("YS_SYAIN_CODE").Value = sCode
        Me.DataGridView_Sya.CurrentRow.Cells("SYAIN_NAME").Value = sName
        Me.DataGridView_Sya.CurrentRow.Cells("SYAIN_FURI").Value = sFuri

        Me.DataGridView_Sya.CurrentRow.Cells("SYAIN_END_FLG").Value = False
        Me.DataGridView_Sya.CurrentRow.Cells("SYAIN_SHIME_FLG").Value = False
        Me.DataGridView_Sya.CurrentRow.Cells("YS_YOTEI_FLG1").Value = True

        Me.DataGridView_Sya.CurrentRow.Cells("NITEI_CODE").Value = TextBox_N_NITEI_CODE.Text
        Me.DataGridView_Sya.CurrentRow.Cells("N_TORIHIKI_CODE").Value = TextBox_N_Torihiki_Code.Text
        Me.DataGridView_Sya.CurrentRow.Cells("N_GENBA_CODE").Value = TextBox_N_Genba_Code.Text

        Me.DataGridView_Sya.CurrentRow.Cells("N_TIME_START").Value = ComboBox_Start_Time.Text
        Me.DataGridView_Sya.CurrentRow.Cells("N_TIME_END").Value = ComboBox_End_Time.Text

        ' Parent, product and work names are copied from the Yotei text boxes, so the new row
        ' repeats the labels currently shown there.
        Me.DataGridView_Sya.CurrentRow.Cells("SY_OYA").Value = TextBox_Yotei_Oya.Text
        Me.DataGridView_Sya.CurrentRow.Cells("SA_SYOHIN_NAME").Value = TextBox_Yotei_Syohin.Text
        Me.DataGridView_Sya.CurrentRow.Cells("SA_SAGYO_NAME").Value = TextBox_Yotei_Sagyo1.Text
        Me.DataGridView_Sya.CurrentRow.Cells("SA_SAGYO_NAME2").Value = ComboBox_Yotei_Sagyo2.Text
        Me.BindingSource_S_YOTEI.EndEdit()

    End Function
    ''' <summary>
    ''' Same steps as Car_Data_Set, applied to the employee tab. Having no As clause, it returns an
    ''' Object holding "" or "Err".
    ''' </summary>
    Private Function Syain_Data_Set()
        Dim sGenba_Code As String
        Dim sTorihiki_Code As String
        Dim gNITEI_CODE As String

        Syain_Data_Set = ""

        gNITEI_CODE = TextBox_N_NITEI_CODE.Text
        sTorihiki_Code = TextBox_N_Torihiki_Code.Text
        sGenba_Code = TextBox_N_Genba_Code.Text

        If CheckBox_Genba_End.Checked = True Then
            MsgBox("現場終了時は追加できません、現場終了のチェックを外して下さい")
            Syain_Data_Set = "Err" : Exit Function
        End If


        TextBox_S_NITEI_CODE.Text = TextBox_N_NITEI_CODE.Text
        TextBox_S_Torihiki_Code.Text = TextBox_N_Torihiki_Code.Text
        TextBox_S_Genba_Code.Text = TextBox_N_Genba_Code.Text
        TextBox_S_Set_Day.Text = TextBox_N_Set_Day.Text
        TextBox_S_Day_Class.Text = ComboBox_Day_Class.Text

        ComboBox_S_Start_Time.Text = ComboBox_Start_Time.Text
        ComboBox_S_End_Time.Text = ComboBox_End_Time.Text

        ' Parent, product and work fields are filled only while they are empty, keeping any values
        ' already entered.
        If TextBox_Syain_Oya.Text = "" Then TextBox_Syain_Oya.Text = TextBox_Yotei_Oya.Text

        If ComboBox_S_Syohin.Text = "" Then ComboBox_S_Syohin.Text = TextBox_Yotei_Syohin.Text
        If ComboBox_S_Sagyo.Text = "" Then ComboBox_S_Sagyo.Text = TextBox_Yotei_Sagyo1.Text
        If ComboBox_S_Sagyo2.Text = "" Then ComboBox_S_Sagyo2.Text = ComboBox_Yotei_Sagyo2.Text

        BindingSource_S_YOTEI.EndEdit()
        Filter_Cng()
    End Function

    ''' <summary>
    ''' Adds one equipment row for the plan day. It returns "" or "ERR", as an Object because there
    ''' is no As clause.
    ''' </summary>
    Public Function Bihin_Data_Make(ByVal bDay As String, ByVal bName As String, ByVal bNo As String, ByVal bCode As String)

        Dim sGenba_Code, sTorihiki_Code, sBihin_Code As String
        Dim uMONEY, kMONEY, cDayClass, [cType], cName As String
        Dim i As Integer

        Bihin_Data_Make = ""

        If TextBox_N_Set_Day.Text <> bDay Then
            MsgBox("日付が違います！[" & TextBox_N_Set_Day.Text & ":" & bDay & "]")
            Bihin_Data_Make = "ERR" : Exit Function
        End If

        If Me.DataGridView_S_Yotei.CurrentRow Is Nothing OrElse Me.DataGridView_S_Yotei.CurrentRow.Index < 0 Then
            MsgBox("作業予定が未設定です！")
            Bihin_Data_Make = "ERR" : Exit Function
        End If

        '2014/1追加　同じ備品が入らないようにする
        For i = 0 To DataGridView_B_Move.RowCount - 1

            ' Duplicates are checked against the equipment rows already in DataGridView_B_Move
            ' rather than the schedule grid.
            If DataGridView_B_Move.Rows(i).Cells("BI_BIHIN_CODE").Value = bCode Then
                MsgBox("この現場で使用されています！")
                Bihin_Data_Make = "ERR" : Exit Function
            End If
        Next
        '*************************
        sGenba_Code = TextBox_N_Genba_Code.Text
        sTorihiki_Code = TextBox_N_Torihiki_Code.Text
        sBihin_Code = TextBox_Bihin_Code.Text
        cDayClass = TextBox_B_Day_Class.Text
        [cType] = TextBox_BIHIN_TYPE.Text
        cName = TextBox_BIHIN_NAME.Text
        ' Both prices are fetched before AddNew from the form's equipment text boxes (code, day
        ' class, type, name), so those boxes must already describe the item being added. The sale
        ' price lookup also uses the site and customer codes.
        uMONEY = Module_PRIVIVEX.BW_Uri_TankaGET("MONEY_URI", sGenba_Code, sTorihiki_Code, cDayClass, [cType], cName, "")
        kMONEY = Module_PRIVIVEX.BW_Kai_TankaGET("MONEY_KAI", sBihin_Code, cDayClass, [cType], cName, "")
        Me.BindingSource_B_Move.AddNew()
        Me.DataGridView_B_Move.CurrentRow.Cells("BI_BIHIN_CODE").Value = bCode


        DataGridView_B_Move.CurrentRow.Cells("NBM_HISTORY_FLG").Value = "0"
        DataGridView_B_Move.CurrentRow.Cells("NBM_DIVISION_FLG").Value = "0"
        ' NBM_ENTRY_DAY is stamped with the current time when the row is created, not when it is
        ' later saved.
        DataGridView_B_Move.CurrentRow.Cells("NBM_ENTRY_DAY").Value = Now

        DataGridView_B_Move.CurrentRow.Cells("BI_BIHIN_TYPE").Value = "移動品"
        DataGridView_B_Move.CurrentRow.Cells("BI_BIHIN_NAME").Value = bName
        DataGridView_B_Move.CurrentRow.Cells("BI_BIHIN_NO").Value = bNo

        DataGridView_B_Move.CurrentRow.Cells("BI_SET_DAY").Value = bDay
        DataGridView_B_Move.CurrentRow.Cells("BI_DAY_CLASS").Value = ComboBox_Day_Class.Text

        ' USER_CODE receives the plan code, the same value that BM_NITEI_CODE gets below.
        DataGridView_B_Move.CurrentRow.Cells("USER_CODE").Value = TextBox_N_NITEI_CODE.Text


        DataGridView_B_Move.CurrentRow.Cells("BM_NITEI_CODE").Value = TextBox_N_NITEI_CODE.Text
        DataGridView_B_Move.CurrentRow.Cells("NBM_TORIHIKI_CODE").Value = TextBox_N_Torihiki_Code.Text
        DataGridView_B_Move.CurrentRow.Cells("NBM_GENBA_CODE").Value = TextBox_N_Genba_Code.Text

        DataGridView_B_Move.CurrentRow.Cells("BI_TIME_START").Value = ComboBox_Start_Time.Text
        DataGridView_B_Move.CurrentRow.Cells("BI_TIME_END").Value = ComboBox_End_Time.Text

        DataGridView_B_Move.CurrentRow.Cells("B_MONEY_KAI").Value = kMONEY
        DataGridView_B_Move.CurrentRow.Cells("B_MONEY_URI").Value = uMONEY

        BindingSource_B_Move.EndEdit()

    End Function
    ''' <summary>
    ''' Removes the current equipment row from the binding list after a Yes answer. Nothing happens
    ''' while the site-finished box is checked or when no row is current.
    ''' </summary>
    Private Sub Bihin_Data_Del()

        Dim sNam As String
        Dim sNo As String
        If Me.CheckBox_Genba_End.Checked = True Then
            MsgBox("現場終了時は削除できません、現場終了のチェックを外して下さい")
            Exit Sub
        End If

        If DataGridView_B_Move.CurrentRow Is Nothing Then
            Exit Sub
        End If
        sNam = DataGridView_B_Move.CurrentRow.Cells("BI_BIHIN_NAME").Value
        sNo = DataGridView_B_Move.CurrentRow.Cells("BI_BIHIN_NO").Value

        If MsgBox(sNam & "(" & sNo & ")を選択から外します。", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            BindingSource_B_Move.RemoveCurrent()
        End If

    End Sub

    ''' <summary>
    ''' Adds an other-line with a provisional serial made of the plan code, "_T" and a two-digit
    ''' counter.
    ''' </summary>
    Private Sub Button_Oth_Add_Click(sender As Object, e As System.EventArgs) Handles Button_Oth_Add.Click
        Dim sSerial As String

        Dim sNiteiCode As String = TextBox_N_NITEI_CODE.Text
        sSerial = sNiteiCode & "_T01"
        ' With existing rows, the loop keeps the greatest non-empty serial by string comparison,
        ' starting from code_T01. The counter is then the two characters at positions 10 and 11
        ' plus one, which are the counter digits only for a seven-character plan code. Example:
        ' code ABC1234 with greatest serial ABC1234_T03 gives ABC1234_T04; with rows but none
        ' above _T01, the result is _T02.
        If DataGridView_Other.RowCount > 0 Then
            Dim i As Integer
            Dim mTemp As String
            For i = 0 To DataGridView_Other.RowCount - 1
                If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_SERIAL").Value) = False Then
                    If DataGridView_Other.Rows(i).Cells("NOTHER_SERIAL").Value <> "" Then
                        mTemp = DataGridView_Other.Rows(i).Cells("NOTHER_SERIAL").Value
                        If sSerial < mTemp Then sSerial = mTemp
                    End If
                End If
            Next
            sSerial = sNiteiCode & "_T" & Format(CInt(Mid(sSerial, 10, 2)) + 1, "00")
        End If

        BindingSource_N_Other.AddNew()
        DataGridView_Other.CurrentRow.Cells("NOTHER_SERIAL").Value = sSerial
        DataGridView_Other.CurrentRow.Cells("OT_TORIHIKI_CODE").Value = TextBox_N_Torihiki_Code.Text
        DataGridView_Other.CurrentRow.Cells("OT_GENBA_CODE").Value = TextBox_N_Genba_Code.Text

        DataGridView_Other.CurrentRow.Cells("NO_HISTORY_FLG").Value = "0"
        DataGridView_Other.CurrentRow.Cells("NO_DIVISION_FLG").Value = "0"

        DataGridView_Other.CurrentRow.Cells("NO_SET_DAY").Value = TextBox_N_Set_Day.Text
        DataGridView_Other.CurrentRow.Cells("NO_DAY_CLASS").Value = ComboBox_Day_Class.Text
        CheckBox_OTH_SeikuV.Checked = True

        BindingSource_N_Other.EndEdit()

    End Sub

    ''' <summary>
    ''' Gives each provisional other-line of this plan a final serial that continues the highest one
    ''' stored in the database, then writes the N_OTHER table through its adapter.
    ''' </summary>
    Private Sub N_OTHER_Save()
        Dim NbuaiRows() As PRIVIVEXDataSet.N_OTHERRow
        Dim sNBUAI_SERIAL, sNITEI_CODE, sTorihiki_Code, sGenbaCd, sMode As String
        Dim sSQL As String
        Dim sDay As String
        Dim i, sNO As Integer

        sNITEI_CODE = TextBox_N_NITEI_CODE.Text
        sTorihiki_Code = TextBox_N_Torihiki_Code.Text
        sGenbaCd = TextBox_N_Genba_Code.Text
        sDay = TextBox_N_Set_Day.Text
        sMode = ComboBox_Day_Class.Text
        sNBUAI_SERIAL = "0"
        sNO = 0
        ' Quotes in the plan code are doubled so it fits inside the SQL literal. Only rows with
        ' History_Flg '0' count toward the maximum.
        sSQL = "SELECT MAX(NOTHER_SERIAL) From N_OTHER WHERE History_Flg='0' And NOTHER_SERIAL LIKE'" & Replace(sNITEI_CODE, "'", "''") & "_%'"
        subReader = Access_Execute_Sub(sSQL)

        If subReader.Read Then
            If Not IsDBNull(subReader(0)) Then
                ' Stored serials take the form code_NN, so characters 9 and 10 hold the counter
                ' for a seven-character code. A missing, short or non-numeric maximum leaves the
                ' count at 0; for example, ABC1234_05 gives 5.
                If Len(subReader(0)) > 8 Then
                    sNBUAI_SERIAL = Mid(subReader(0), 9, 2)
                End If

                If IsNumeric(sNBUAI_SERIAL) Then
                    sNO = CInt(sNBUAI_SERIAL)
                End If
            End If
        End If


        ' Select() with no arguments returns every current row of the table in its stored order,
        ' and that order decides which line gets which new number.
        NbuaiRows = Me.PriviVexDataSet1.Tables("N_OTHER").Select()

        For i = 0 To NbuaiRows.Length - 1

            ' Only lines of this plan whose serial is the plan code plus four characters, as the
            ' add button makes them, are renumbered. Every other serial, including the lines of
            ' other plans of the day, is written as it stands.
            If Len(NbuaiRows(i).Item("NOTHER_SERIAL")) = Len(sNITEI_CODE) + 4 AndAlso Mid(NbuaiRows(i).Item("NOTHER_SERIAL"), 1, Len(sNITEI_CODE)) = sNITEI_CODE Then
                If IsDBNull(NbuaiRows(i).Item("NOTHER_GOUKEI")) = False Then
                    ' A zero total only raises a warning; the row is still renumbered and saved.
                    If NbuaiRows(i).Item("NOTHER_GOUKEI") = "0" Then MsgBox("その他に合計金額が0円が有ります")
                End If
                sNO = sNO + 1
                ' Example: with a stored maximum of ABC1234_05, provisional lines ABC1234_T01 and
                ' ABC1234_T02 become ABC1234_06 and ABC1234_07. The new form is one character
                ' shorter, so these lines no longer pass the renumber test on a later save.
                NbuaiRows(i).Item("NOTHER_SERIAL") = TextBox_N_NITEI_CODE.Text & "_" & Format(sNO, "00")
                ' ENTRY_DAY is set only when it is empty, so a renumbered line keeps its first
                ' entry time.
                If IsDBNull(NbuaiRows(i).Item("ENTRY_DAY")) = True Then NbuaiRows(i).Item("ENTRY_DAY") = Now
            End If
        Next

        ' Update sends every pending insert, change and deletion in N_OTHER, not only the lines of
        ' this plan.
        Me.TableAdapter_N_OTHER.Update(Me.PriviVexDataSet1.N_OTHER)
    End Sub

    ''' <summary>
    ''' Adds a BUAI line the same way as the other-line button, with "_D" in the provisional serial.
    ''' The same rule for the counter at positions 10 and 11 applies, so ABC1234_D02 is followed by
    ''' ABC1234_D03.
    ''' </summary>
    Private Sub Button_Add_Click(sender As Object, e As System.EventArgs) Handles Button_BUAI_Add.Click

        Dim sSerial As String
        Dim mTemp As String
        Dim sNiteiCode As String = TextBox_N_NITEI_CODE.Text
        sSerial = sNiteiCode & "_D01"

        If DataGridView_N_BUAI.RowCount > 0 Then
            Dim i As Integer
            For i = 0 To DataGridView_N_BUAI.RowCount - 1
                If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_SERIAL").Value) = False Then
                    If DataGridView_N_BUAI.Rows(i).Cells("BUAI_SERIAL").Value <> "" Then
                        mTemp = DataGridView_N_BUAI.Rows(i).Cells("BUAI_SERIAL").Value
                        If sSerial < mTemp Then sSerial = mTemp
                    End If
                End If
            Next
            sSerial = sNiteiCode & "_D" & Format(CInt(Mid(sSerial, 10, 2)) + 1, "00")
        End If


        BindingSource_N_BUAI.AddNew()
        DataGridView_N_BUAI.CurrentRow.Cells("BUAI_SERIAL").Value = sSerial

        DataGridView_N_BUAI.CurrentRow.Cells("BU_TORIHIKI_CODE").Value = TextBox_N_Torihiki_Code.Text
        DataGridView_N_BUAI.CurrentRow.Cells("BU_GENBA_CODE").Value = TextBox_N_Genba_Code.Text

        DataGridView_N_BUAI.CurrentRow.Cells("NB_HISTORY_FLG").Value = "0"
        DataGridView_N_BUAI.CurrentRow.Cells("NB_DIVISION_FLG").Value = "0"

        DataGridView_N_BUAI.CurrentRow.Cells("NB_SET_DAY").Value = TextBox_N_Set_Day.Text
        DataGridView_N_BUAI.CurrentRow.Cells("NB_DAY_CLASS").Value = ComboBox_Day_Class.Text
        CheckBox_BU_SeikuV.Checked = True

        BindingSource_N_BUAI.EndEdit()

    End Sub

End Class
