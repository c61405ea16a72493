' Maintains the car master list and the per-car detail grids on one form. On load it fills the
' J_CAR table, builds the combo box lists from newline-separated text, and applies the list filter
' and picture through Mst_Filter_Cng. Whenever TextBox_Car_Code changes, Filter_Cng reloads the
' schedule (J_CAR_YOTEI), the results view (VIEW_NITEI_CAR_LIST) and the unit-price rows
' (J_SYOHIN_USE) for that code. It also enables or disables the detail area. Schedule rows can be
' generated day by day with direct SQL inserts or edited and written back through the table
' adapter. Car records are added, saved, cancelled or flagged as deleted, with ope_mode and
' Bottun_Look/Bottun_Ok locking the rest of the form while a new record is being entered.
Option Explicit On
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Partial Public Class Form_Car
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' J_CAR is filled before anything else so the bound controls have rows when the lists and
    ''' filters are set. Every list below starts with a blank item, so "" can mean no selection. The
    ''' method ends by setting the month and today's date range, then calling Mst_Filter_Cng.
    ''' </summary>
    Private Sub Form_Car_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TableAdapter_J_CAR.Fill(Me.PriviVexDataSet1.J_CAR)
        WIN_LOAD(Me)
        ComboBox_C_Type_Sel.Items.Clear()
        ComboBox_Car_Type.Items.Clear()
        ComboBox_C_Type_Sel.Items.Add("")
        ComboBox_Car_Type.Items.Add("")
        ' The query result comes back as one text block; splitting it on vbCrLf gives one car type
        ' per entry. Empty entries, such as the one a trailing CRLF produces, are skipped.
        Dim ListTXT As String = BW_SQL_TextGET("SELECT DISTINCT CAR_TYPE FROM J_CAR Order By CAR_TYPE ASC", "CAR_TYPE")
        Dim wARRAY() As String = Split(ListTXT, vbCrLf)
        For i As Integer = 0 To wARRAY.Length - 1
            If wARRAY(i) <> "" Then
                ComboBox_C_Type_Sel.Items.Add(wARRAY(i))
                ComboBox_Car_Type.Items.Add(wARRAY(i))
            End If
        Next
        '車名
        ComboBox_Car_Name.Items.Clear()
        ComboBox_Car_Name.Items.Add("")
        ListTXT = BW_Syohin_ListGET("車両")
        wARRAY = Split(ListTXT, vbCrLf)
        For i As Integer = 0 To wARRAY.Length - 1
            If wARRAY(i) <> "" Then
                ComboBox_Car_Name.Items.Add(wARRAY(i))
            End If
        Next
        'Yotei 日付区分
        ComboBox_Y_Day_Kubun.Items.Clear()
        ComboBox_Y_Day_Kubun.Items.Add("")
        ListTXT = BW_DaySel_PuruS_ListGET()
        wARRAY = Split(ListTXT, vbCrLf)
        For i As Integer = 0 To wARRAY.Length - 1
            If wARRAY(i) <> "" Then
                ComboBox_Y_Day_Kubun.Items.Add(wARRAY(i))
            End If
        Next
        'Yotei 閉日CB
        ComboBox_Y_Simebi.Items.Clear()
        ComboBox_Y_Simebi.Items.Add("")
        ListTXT = BW_PuruB_ListGET("閉日2")
        wARRAY = Split(ListTXT, vbCrLf)
        For i As Integer = 0 To wARRAY.Length - 1
            If wARRAY(i) <> "" Then
                ComboBox_Y_Simebi.Items.Add(wARRAY(i))
            End If
        Next
        '年月テーブル生成
        ComboBox_Y_Month.Items.Clear()
        ComboBox_Y_Month.Items.Add("")
        ListTXT = PuruDataGet_YearMonth()
        wARRAY = Split(ListTXT, vbCrLf)
        For i As Integer = 0 To wARRAY.Length - 1
            If wARRAY(i) <> "" Then
                ComboBox_Y_Month.Items.Add(wARRAY(i))
            End If
        Next
        ' The first seven characters of Now converted to text depend on the current date format.
        ' With a year/month/day format this is the "yyyy/MM" part, matching the month items and
        ' the "/01" appended in Button_Y_Day_Set_Click.
        ComboBox_Y_Month.Text = Mid(Now, 1, 7)

        ' Characters 1 to 10 keep only the date part of Now as text, so start and end both default
        ' to today.
        TextBox_YO_Start.Text = Mid(Now, 1, 10)
        TextBox_YO_End.Text = Mid(Now, 1, 10)

        Mst_Filter_Cng()

    End Sub
    ''' <summary>
    ''' Rebuilds the car list filter from scratch on every call. Only History_Flg '0' rows are
    ''' shown, optionally only the selected type, and only Division_Flg '0' rows unless "list all"
    ''' is ticked. The method then shows the current row's picture, falling back to NOTHING.jpg in
    ''' FilePath when the name is blank or the file does not exist.
    ''' </summary>
    Private Sub Mst_Filter_Cng()
        Dim ND_Str As String = ComboBox_C_Type_Sel.Text
        Dim Syori_URL As String
        Dim File_Name As String
        BindingSource_Car.Filter = "History_Flg='0'"
        If ND_Str <> "" Then
            BindingSource_Car.Filter &= " And Car_TYPE='" & ND_Str & "'"
        End If
        If CheckBox_List_All.Checked = False Then
            BindingSource_Car.Filter &= " And Division_Flg='0'"
        End If
        File_Name = TextBox_File_Name.Text
        Syori_URL = FilePath & "NOTHING.jpg"
        If TextBox_File_Name.Text <> "" Then
            If My.Computer.FileSystem.FileExists(FilePath & File_Name) Then
                Syori_URL = FilePath & File_Name
            End If
        End If
        Dim oldImage As Image = PictureBox_Car.Image
        Dim bmp As Bitmap
        ' Copying the image and disposing the file-backed bitmap straight away releases the image
        ' file. Button1_Click can then copy over a file of the same name while it is displayed.
        Using srcBmp As New Bitmap(Syori_URL)
            bmp = New Bitmap(srcBmp)
        End Using
        PictureBox_Car.Image = bmp
        ' The previous image is disposed only after the PictureBox already holds the new one, so
        ' the control never keeps a disposed bitmap.
        If oldImage IsNot Nothing Then
            oldImage.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Moving to another car row reloads that row's picture; the filter string it reapplies is
    ''' rebuilt unchanged.
    ''' </summary>
    Private Sub BindingSource_Car_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource_Car.PositionChanged
        Mst_Filter_Cng()
    End Sub

    Private Sub ComboBox_C_Type_Sel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_C_Type_Sel.SelectedIndexChanged
        Mst_Filter_Cng()
    End Sub

    Private Sub CheckBox_List_All_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_List_All.CheckedChanged
        Mst_Filter_Cng()
    End Sub
    ''' <summary>
    ''' Loads the results view for the current car and date range, filters it, and totals the
    ''' visible grid rows. It returns early if either date box is empty. At the end it also
    ''' refreshes the schedule grid.
    ''' </summary>
    Public Sub Keltuka_Grid_Reflesh()
        Dim DT1 As String
        Dim DT2 As String
        Dim wsta As Double
        Dim [wend] As Double
        Dim Car_Code As String = TextBox_Car_Code.Text
        Dim Filter_Str As String
        If TextBox_YO_Start.Text = "" Or TextBox_YO_End.Text = "" Then
            Exit Sub
        End If
        DT1 = TextBox_YO_Start.Text
        DT2 = TextBox_YO_End.Text
        ' The view is filled up to the day after the end date; converting the date back to a
        ' string uses the current date format.
        DT2 = DateAdd("d", 1, CDate(DT2))
        If DT1 <> "" And DT2 <> "" Then
            ' Both values are strings here, so this is a text comparison of the two dates.
            If DT1 <= DT2 Then
                Me.TableAdapter_VIEW_NITEI_CAR_LIST.FillBy_cCodeDayDay(PriviVexDataSet1.VIEW_NITEI_CAR_LIST, Car_Code, DT1, DT2)
            End If
        End If
        '実績
        BindingSource_Car_View.Filter = "History_Flg='0' And NITEI_CODE IS NOT NULL And NITEI_CODE <> ''"
        Filter_Str = ComboBox_Y_Day_Kubun.Text
        If Filter_Str <> "" Then
            BindingSource_Car_View.Filter &= " And SY_DAY_CLASS = '" & ComboBox_Y_Day_Kubun.Text & "'"
        End If
        If CheckBox_Y_Genba.Checked = True Then
            BindingSource_Car_View.Filter &= " And CAR_END_FLG = 'False'"
        End If
        If CheckBox_Y_Sime.Checked = True Then
            BindingSource_Car_View.Filter &= " And CAR_SHIME_FLG = 'False'"
        End If
        ' Counts and totals use the grid rows left after the filter above, not the whole filled
        ' table.
        TextBox_K_CNT.Text = Me.DataGridView_Kadou.RowCount
        TextBox_JITU_URI.Text = ""
        TextBox_JITU_KAI.Text = ""
        TextBox_JITU_KEI.Text = ""
        For i As Integer = 0 To Me.DataGridView_Kadou.RowCount - 1
            If Not IsDBNull(DataGridView_Kadou.Rows(i).Cells("C_JITU_URI").Value) Then
                [wend] = [wend] + CDbl(DataGridView_Kadou.Rows(i).Cells("C_JITU_URI").Value)
            End If
            If Not IsDBNull(DataGridView_Kadou.Rows(i).Cells("C_JITU_KAI").Value) Then
                wsta = wsta + CDbl(DataGridView_Kadou.Rows(i).Cells("C_JITU_KAI").Value)
            End If
        Next
        ' Each total is shown only when non-zero, and the third box is URI minus KAI. For example,
        ' URI 5000 and KAI 3000 gives 2000; if both are zero all three boxes stay blank.
        If [wend] <> 0 Then
            TextBox_JITU_URI.Text = [wend]
        End If
        If wsta <> 0 Then
            TextBox_JITU_KAI.Text = wsta
        End If
        If [wend] <> 0 Or wsta <> 0 Then
            TextBox_JITU_KEI.Text = [wend] - wsta
        End If
        Yotei_Grid_Reflesh()
    End Sub
    ''' <summary>
    ''' Sets the date range and then refreshes the grids. The period radio takes both picker dates,
    ''' and the month radio derives the range from the month and closing-day combos. With neither
    ''' radio checked, the range is today to today.
    ''' </summary>
    Private Sub Button_Y_Day_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Y_Day_Set.Click
        Dim KIKAN_ST_DAY As String = Mid(Now, 1, 10)
        Dim KIKAN_ED_DAY As String = Mid(Now, 1, 10)
        Dim Month_SIME As String = ""
        Dim YO_UP As String
        Dim TsG As String
        If RadioButton_SEL_KIKAN.Checked = True Then
            KIKAN_ST_DAY = Mid(DateTimePicker_K_ST.Value, 1, 10)
            KIKAN_ED_DAY = Mid(DateTimePicker_K_ED.Value, 1, 10)
        ElseIf RadioButton_SEL_Tuki.Checked = True Then
            If ComboBox_Y_Month.Text = "" Then
                MsgBox("年月が未設定です。")
                Exit Sub
            End If
            TsG = ComboBox_Y_Month.Text
            If RadioButton_SEL_Tuki.Checked = True Then
                Month_SIME = ComboBox_Y_Simebi.Text
            End If
            ' A blank or 末日 closing day gives the whole calendar month: the 1st, plus one month,
            ' minus one day. For example, "yyyy/04" becomes 04/01 to 04/30.
            If Month_SIME = "" Or Month_SIME = "末日" Then
                KIKAN_ST_DAY = TsG & "/01"
                KIKAN_ED_DAY = DateAdd("m", 1, CDate(KIKAN_ST_DAY))
                KIKAN_ED_DAY = DateAdd("d", -1, CDate(KIKAN_ED_DAY))
            ElseIf IsNumeric(Month_SIME) Then
                YO_UP = Sime_Day_Get(CDate(TsG & "/01"), Month_SIME)
                KIKAN_ST_DAY = Sime_Day_Get(DateAdd("m", -1, CDate(YO_UP)), Month_SIME)
                KIKAN_ST_DAY = DateAdd("d", 1, CDate(KIKAN_ST_DAY))
                KIKAN_ED_DAY = YO_UP
            End If

        End If
        ' Mid keeps at most ten characters, dropping any time part the date-to-string conversion
        ' added.
        TextBox_YO_Start.Text = Mid(KIKAN_ST_DAY, 1, 10)
        TextBox_YO_End.Text = Mid(KIKAN_ED_DAY, 1, 10)
        Keltuka_Grid_Reflesh()
    End Sub

    Private Sub ComboBox_Y_Day_Kubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Y_Day_Kubun.SelectedIndexChanged
        Keltuka_Grid_Reflesh()
    End Sub

    Private Sub CheckBox_Y_Genba_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Y_Genba.CheckedChanged
        Keltuka_Grid_Reflesh()
    End Sub

    Private Sub CheckBox_Y_Sime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Y_Sime.CheckedChanged
        Keltuka_Grid_Reflesh()
    End Sub
    ''' <summary>
    ''' Reloads the schedule rows for the car over the start and end text as entered, unlike
    ''' Keltuka_Grid_Reflesh, which passes the day after the end. The list filter then keeps
    ''' History_Flg '0' rows and, if a day class is chosen, only that class.
    ''' </summary>
    Private Sub Yotei_Grid_Reflesh()
        Dim DT1 As String
        Dim DT2 As String
        Dim Filter_Str As String = ComboBox_Y_Day_Kubun.Text
        Dim Car_Code As String = TextBox_Car_Code.Text
        If TextBox_YO_Start.Text <> "" And TextBox_YO_End.Text <> "" Then
            DT1 = TextBox_YO_Start.Text
            DT2 = TextBox_YO_End.Text
            Me.TableAdapter_J_CAR_YOTEI.FillBy_cCodeDayDay(PriviVexDataSet1.J_CAR_YOTEI, Car_Code, DT1, DT2)
        End If
        BindingSource_C_Yotei.Filter = "History_Flg='0'"
        If Filter_Str <> "" Then
            BindingSource_C_Yotei.Filter &= " And SY_DAY_CLASS='" & Filter_Str & "'"
        End If

    End Sub
    Private Sub CheckBox_Yotei_Sel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Yotei_Grid_Reflesh()
    End Sub

    Private Sub ComboBox_Month_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Yotei_Grid_Reflesh()
    End Sub

    Private Sub ComboBox_Day_Kubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Yotei_Grid_Reflesh()
    End Sub

    ''' <summary>
    ''' Loads the unit-price rows whose parent code is the current car code and shows only
    ''' History_Flg '0' rows.
    ''' </summary>
    Public Sub Tanka_Grid_Reflesh()
        Dim Car_Code As String = TextBox_Car_Code.Text
        Me.TableAdapter_J_SYOHIN_USE.FillByOyaCode(PriviVexDataSet1.J_SYOHIN_USE, Car_Code)
        BindingSource_Tanka.Filter = "History_Flg='0'"
    End Sub

    ''' <summary>
    ''' Central refresh for the selected car. Clearing the code disables the header panel and tabs,
    ''' so detail edits need a car code.
    ''' </summary>
    Private Sub Filter_Cng()
        Dim Car_Code As String = TextBox_Car_Code.Text
        Yotei_Grid_Reflesh()
        Keltuka_Grid_Reflesh()
        Tanka_Grid_Reflesh()
        If Car_Code = "" Then
            Panel_Head.Enabled = False
            TabControl1.Enabled = False
        Else
            Panel_Head.Enabled = True
            TabControl1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Fires whenever the code text changes, including when the binding moves to another car and
    ''' when New_Add assigns a new code.
    ''' </summary>
    Private Sub TextBox_Car_Code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Car_Code.TextChanged
        Filter_Cng()
    End Sub


    ''' <summary>
    ''' Creates one schedule row per day from the start date to the end date inclusive for the
    ''' chosen day class. A day is skipped if an active row already exists for the same car, class
    ''' and day. All inserts are committed once after the loop.
    ''' </summary>
    Private Sub Button_Yotei_Make_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yotei_Make.Click
        Dim ErrorStr As String = ""
        Dim Car_Code As String
        Dim ENDDAY As String
        Dim STDAY As String
        Dim DAY_CLASS As String
        Dim Cnt As Integer
        Dim SET_DAY As String
        Dim Sql_Str As String
        Dim i1 As Integer
        If TextBox_Car_Code.Text = "" Then
            ErrorStr = ErrorStr & "車両が未選択です" & vbCrLf
        End If
        If TextBox_YO_Start.Text = "" Or TextBox_YO_End.Text = "" Then
            MsgBox("日付未設定！")
            Exit Sub
        End If
        If ComboBox_Y_Day_Kubun.Text = "" Then
            ErrorStr = ErrorStr & "日付区分が未選択です" & vbCrLf
        End If
        If ErrorStr <> "" Then
            MsgBox(ErrorStr)
            Exit Sub
        End If
        STDAY = TextBox_YO_Start.Text
        ' The end bound is the day after the end date, so the loop below stops once the end date
        ' has been processed.
        ENDDAY = Mid(DateAdd("d", 1, CDate(TextBox_YO_End.Text)), 1, 10)

        Car_Code = TextBox_Car_Code.Text
        DAY_CLASS = ComboBox_Y_Day_Kubun.Text
        i1 = 0
        Cnt = 0
        ' The dates are compared as ten-character strings, which follow date order only when the
        ' text format sorts that way, such as zero-padded year/month/day.
        Do While Mid(DateAdd("d", i1, CDate(STDAY)), 1, 10) < ENDDAY
            SET_DAY = Mid(DateAdd("d", i1, CDate(STDAY)), 1, 10)
            Sql_Str = "SELECT COUNT(*) From J_CAR_YOTEI WHERE History_Flg='0' And Division_Flg='0'"
            ' Single quotes are doubled so the text values stay inside their SQL string literals.
            Sql_Str &= " And CAR_CODE='" & Replace(Car_Code, "'", "''") & "'"
            Sql_Str &= " And SY_DAY_CLASS='" & Replace(DAY_CLASS, "'", "''") & "'"
            Sql_Str &= " And SET_DAY='" & Replace(SET_DAY, "'", "''") & "'"
            subReader = Access_Execute_Sub(Sql_Str)
            subReader.Read()
            ' The first column is the COUNT(*) result; an insert happens only when it is zero. The
            ' reader is closed each day before the next query is opened.
            If subReader(0) = 0 Then
                Sql_Str = "INSERT INTO J_CAR_YOTEI ("
                Sql_Str &= "CAR_CODE,"
                Sql_Str &= "HISTORY_FLG,"
                Sql_Str &= "DIVISION_FLG,"
                Sql_Str &= "ENTRY_DAY,"
                Sql_Str &= "SY_DAY_CLASS,"
                Sql_Str &= "SET_DAY,"
                Sql_Str &= "CAR_TYPE,"
                Sql_Str &= "CAR_NAME,"
                Sql_Str &= "CAR_NO,"
                Sql_Str &= "SY_YOTEI_FLG1"
                Sql_Str &= ") VALUES ("
                Sql_Str &= "'" & Replace(Car_Code, "'", "''") & "',"
                Sql_Str &= "'0',"
                Sql_Str &= "'0',"
                ' Now is written between # signs, which Access reads as a date/time literal.
                Sql_Str &= "#" & Now & "#,"
                Sql_Str &= "'" & Replace(DAY_CLASS, "'", "''") & "',"
                Sql_Str &= "'" & Replace(SET_DAY, "'", "''") & "',"
                Sql_Str &= "'" & Replace(ComboBox_Car_Type.Text, "'", "''") & "',"
                Sql_Str &= "'" & Replace(ComboBox_Car_Name.Text, "'", "''") & "',"
                Sql_Str &= "'" & Replace(TextBox_Car_No.Text, "'", "''") & "',"
                ' Appending the Boolean writes its text form, True or False, as the flag value.
                Sql_Str &= CheckBox_Kadou_First_Set.Checked
                Sql_Str &= ")"
                Access_Execute(Sql_Str)
                Cnt += 1
            End If
            subReader.Close()
            i1 += 1
            ' i1 is checked after it is incremented, so at most 101 days (offsets 0 to 100) are
            ' processed, whatever the end date.
            If i1 > 100 Then
                Exit Do
            End If
        Loop
        Access_Commit()
        Filter_Cng()
        If Cnt = 0 Then
            MsgBox("予定日の追加は有りません！")
        Else
            MsgBox(Cnt & "件の予定日を追加しました！")
        End If
    End Sub

    Private Sub Button_Yotei_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yotei_Write.Click
        ' Writes edited schedule rows back through the adapter, then reloads all detail grids.
        Me.TableAdapter_J_CAR_YOTEI.Update(Me.PriviVexDataSet1.J_CAR_YOTEI)
        Filter_Cng()
    End Sub

    ''' <summary>
    ''' Copies the chosen file into FilePath under the car code plus an underscore. For example,
    ''' code C0001 and photo.jpg become C0001_photo.jpg. EndEdit commits the name into the current
    ''' row only; it reaches the database when Button_Save updates J_CAR.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ofd As New OpenFileDialog()
        Dim File_Name As String
        If TextBox_Car_Code.Text = "" Then
            Exit Sub
        End If
        If ofd.ShowDialog() = DialogResult.OK Then
            If ofd.FileName <> "" Then
                File_Name = TextBox_Car_Code.Text & "_" & ofd.SafeFileName
                FileCopy(ofd.FileName, FilePath & File_Name)
                TextBox_File_Name.Text = File_Name
                BindingSource_Car.EndEdit()
                Mst_Filter_Cng()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Requires a car code and a car type, then asks BW_Tanka_ADD to add price rows. The grids are
    ''' refreshed only when it reports more than zero rows.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_T_ADD.Click
        Dim Cnt As Integer
        Dim Kind_Flg As String = "車両"
        Dim Error_Str As String = ""
        Dim Oya_Code As String
        Dim Oya_Name As String
        Oya_Code = TextBox_Car_Code.Text
        Oya_Name = ComboBox_Car_Type.Text
        If Oya_Code = "" Then
            Error_Str &= "車両コードが未設定です" & vbCrLf
        End If
        If Oya_Name = "" Then
            Error_Str &= "車種が未選択です" & vbCrLf
        End If
        If Error_Str <> "" Then
            MsgBox(Error_Str)
            Exit Sub
        End If
        Cnt = BW_Tanka_ADD(Kind_Flg, Oya_Name, Oya_Code)
        If Cnt > 0 Then
            Filter_Cng()
        End If
    End Sub

    Private Sub Button_T_UP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_T_UP.Click
        ' Saves edited unit-price rows, then reloads the detail grids before confirming.
        Me.TableAdapter_J_SYOHIN_USE.Update(PriviVexDataSet1.J_SYOHIN_USE)
        Filter_Cng()
        MsgBox("商品単価を登録しました")
    End Sub


    ''' <summary>
    ''' Used while a new car is being entered: list, navigation, add/delete and the tabs are locked,
    ''' and ope_mode "新規" tells Button_Save to run the duplicate check. Bottun_Ok restores the
    ''' controls and clears the mode.
    ''' </summary>
    Private Sub Bottun_Look()
        Panel_Sel.Enabled = False
        DataGridView_Car.Enabled = False
        Button_Add.Enabled = False
        Button_Del.Enabled = False
        TabControl1.Enabled = False
        BindingNavigator1.Enabled = False
        Button_Data_Chk.Visible = True
        ope_mode = "新規"
    End Sub
    Private Sub Bottun_Ok()
        Panel_Sel.Enabled = True
        DataGridView_Car.Enabled = True
        Button_Add.Enabled = True
        Button_Del.Enabled = True
        TabControl1.Enabled = True
        BindingNavigator1.Enabled = True
        Button_Data_Chk.Visible = False
        ope_mode = ""
    End Sub
    ''' <summary>
    ''' Adds a blank car row with both flags "0", so it passes the list filters. The next code comes
    ''' from the last key found for "C" plus characters 3 and 4 of Now. If characters 4 to 7 of that
    ''' key are "0012", LAST_NUM is 12 and 13 goes to Serial_Make.
    ''' </summary>
    Private Sub New_Add()
        Dim LAST_KEY As String
        Dim LAST_NUM As Integer
        BindingSource_Car.AddNew()
        DataGridView_Car.CurrentRow.Cells("C_History_FLG").Value = "0"
        DataGridView_Car.CurrentRow.Cells("C_DIVISION_FLG").Value = "0"
        'デフォルト項目書き込み
        LAST_KEY = Last_Num_Get("J_CAR", "CAR_CODE", "C" & Mid(Now, 3, 2))
        LAST_NUM = Mid(LAST_KEY, 4, 4)
        ' Setting the code text also triggers Filter_Cng for the new car.
        TextBox_Car_Code.Text = Serial_Make("C", LAST_NUM + 1)
        DataGridView_Car.Invalidate()
        Bottun_Look()
    End Sub
    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click
        New_Add()
    End Sub
    ''' <summary>
    ''' Checks the required type and number, asks for confirmation and, for new records, shows
    ''' Same_Chk's message, which the user may still accept. It then commits and updates J_CAR.
    ''' </summary>
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        Dim Err_String As String = ""
        Dim Msg_String As String = ""
        Dim Find_Num As Integer
        Dim ID_Keep As String
        If ComboBox_Car_Type.Text = "" Then
            Err_String &= "車種が未設定です" & vbCrLf
        End If
        If TextBox_Car_No.Text = "" Then
            Err_String &= "ナンバーが未設定です" & vbCrLf
        End If
        If Err_String <> "" Then
            Err_String = "必須情報に不備が有ります" & vbCrLf _
                        & vbCrLf _
                        & Err_String & vbCrLf
            Err_String &= "黄色の必須情報を補充して下さい、保存を中止します！"
            MsgBox(Err_String)
            Exit Sub
        End If
        If MsgBox("変更データを登録します、よろしいですか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        If ope_mode = "新規" Then
            Err_String = Same_Chk()
            If Err_String <> "" Then
                Err_String &= vbCrLf & vbCrLf & "登録しますか？"
                If MsgBox(Err_String, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
                    Exit Sub
                End If
            End If
        End If
        ' ENTRY_DAY is set only when still empty, so editing an existing car keeps its original
        ' entry time.
        If IsDBNull(DataGridView_Car.CurrentRow.Cells("C_ENTRY_DAY").Value) = True Then
            DataGridView_Car.CurrentRow.Cells("C_ENTRY_DAY").Value = Now
        End If
        ID_Keep = TextBox_Car_Code.Text
        BindingSource_Car.EndEdit()
        Me.TableAdapter_J_CAR.Update(PriviVexDataSet1.J_CAR)
        ' Refilling the table after the update resets the current position, so the saved code is
        ' looked up again. Find returns -1 when the code is not found, and the position is then
        ' left unchanged.
        Me.TableAdapter_J_CAR.Fill(PriviVexDataSet1.J_CAR)
        Find_Num = BindingSource_Car.Find("CAR_CODE", ID_Keep)
        If Find_Num >= 0 Then
            BindingSource_Car.Position = Find_Num
        End If

        Bottun_Ok()
        MsgBox("保存しました")
    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' Discards pending edits on the current row, including a row started by AddNew, and leaves
        ' new-record mode.
        BindingSource_Car.CancelEdit()
        Bottun_Ok()
    End Sub

    ''' <summary>
    ''' Deletion only flags the row with 削除 in the dataset. Nothing is removed, and the flag reaches
    ''' the database when Button_Save updates J_CAR.
    ''' </summary>
    Private Sub Button_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del.Click
        If MsgBox("データを削除します、よろしいですか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        DataGridView_Car.CurrentRow.Cells("C_DIVISION_FLG").Value = "削除"
        BindingSource_Car.EndEdit()
        DataGridView_Car.Refresh()
    End Sub

    ''' <summary>
    ''' Row index -1 is the header row and is skipped; DBNull is checked before comparing. Any row
    ''' whose DIVISION_FLG is not "0", such as one flagged 削除, is painted red.
    ''' </summary>
    Private Sub DataGridView_Car_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Car.CellFormatting
        If e.RowIndex > -1 Then
            If IsDBNull(DataGridView_Car.Rows(e.RowIndex).Cells("C_DIVISION_FLG").Value) = False Then
                If DataGridView_Car.Rows(e.RowIndex).Cells("C_DIVISION_FLG").Value <> "0" Then
                    e.CellStyle.BackColor = Color.Red
                End If
            End If
        End If
    End Sub
End Class
