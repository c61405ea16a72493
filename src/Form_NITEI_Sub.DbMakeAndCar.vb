' Builds detail and billing rows from shared SEI_ and MEI_ fields, and drives the vehicle tab's
' completion workflow on this form. The two row builders append a grid row through its binding
' source, stamp it with the current header keys and a category sort key, commit it, then clear
' only the per-line fields so the next line keeps the same header. The vehicle buttons chain
' shared helpers in a fixed order: copy work text from the schedule, look up unit prices for blank
' amounts, derive actual, overtime and lateness hours from the time combos, then recompute totals.
' Most of these helpers return early while ViewWrite_Flg is non-empty or nSub_vFlg is False.
Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.VisualBasic.FileIO
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared


Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one detail row from the SEI_ and MEI_ fields and returns "ADD", or returns an empty
    ''' string without touching the grid when SEI_GOUKEI is zero.
    ''' </summary>
    Private Function Meisiai_DB_Make() As String
        Dim kRec As Integer
        Dim rRec As Integer
        Dim flg As String = ""
        ' 9 is the sort key for a category outside the five listed below, and for ME_SORT2, which
        ' nothing here changes.
        kRec = 9
        rRec = 9
        Dim DateStr As String

        If SEI_GOUKEI = 0 Then Return flg


        ' Maps the category to ME_SORT1. For example, "社員" gives 2, so staff lines sort after
        ' vehicle lines (1) and before equipment lines (3).
        If SEI_BUNRUI = "車両" Then
            kRec = 1
        ElseIf SEI_BUNRUI = "社員" Then
            kRec = 2
        ElseIf SEI_BUNRUI = "備品" Then
            kRec = 3
        ElseIf SEI_BUNRUI = "その他" Then
            kRec = 4
        ElseIf SEI_BUNRUI = "出来高" Then
            kRec = 5
        End If

        ' AddNew makes the new row current, so every CurrentRow write below lands on that row.
        ' Moving the grid selection before EndEdit would write into another row.
        BindingSource_MEISAI.AddNew()
        SEI_ren = SEI_ren + 1        '追加ボタンを押したら連番を１つ繰り上げる。
        DataGridView_Meisai.CurrentRow.Cells("ME_MAIN_KEY").Value = SEI_mKey '売上データキーをセットする。
        DataGridView_Meisai.CurrentRow.Cells("ME_RENBAN").Value = SEI_ren
        DataGridView_Meisai.CurrentRow.Cells("ME_TORIHIKI_CODE").Value = SEI_tCode
        DataGridView_Meisai.CurrentRow.Cells("ME_GENBA_CODE").Value = SEI_gCode
        DataGridView_Meisai.CurrentRow.Cells("ME_NITEI_CODE").Value = SEI_nCode
        DataGridView_Meisai.CurrentRow.Cells("ME_MOTO_CODE").Value = SEI_mtCode
        DataGridView_Meisai.CurrentRow.Cells("ME_TORIHIKI_NAME").Value = SEI_kName
        DataGridView_Meisai.CurrentRow.Cells("ME_GENBA_NAME").Value = SEI_gName
        DataGridView_Meisai.CurrentRow.Cells("ME_ENTRY_DAY").Value = Now
        DataGridView_Meisai.CurrentRow.Cells("ME_SET_DAY").Value = SEI_setDay
        DataGridView_Meisai.CurrentRow.Cells("ME_DAY_CLASS").Value = SEI_dClass
        DataGridView_Meisai.CurrentRow.Cells("ME_TIME_START").Value = SEI_timeS
        DataGridView_Meisai.CurrentRow.Cells("ME_TIME_END").Value = SEI_timeE
        DataGridView_Meisai.CurrentRow.Cells("ME_BUNRUI").Value = SEI_BUNRUI
        DataGridView_Meisai.CurrentRow.Cells("ME_HIN_NAME").Value = SEI_HIN_NAME
        DataGridView_Meisai.CurrentRow.Cells("ME_SAGYO").Value = SEI_SAGYO
        DataGridView_Meisai.CurrentRow.Cells("ME_SAGYO2").Value = SEI_SAGYO2

        ' The staff and amount values come from the MEI_ fields, which the caller must fill before
        ' calling.
        DataGridView_Meisai.CurrentRow.Cells("ME_SYAIN_NAME").Value = MEI_NAME          '社員名
        DataGridView_Meisai.CurrentRow.Cells("ME_MONEY_KAI").Value = MEI_Money_Kai      '社員売上金額(開始から)
        DataGridView_Meisai.CurrentRow.Cells("ME_ZANGYO_TIME").Value = MEI_Zan_Time             '　残業時間
        DataGridView_Meisai.CurrentRow.Cells("ME_JITU_KAI_Zan").Value = MEI_Money_Zan       '社員売上金額(残業時間)
        DataGridView_Meisai.CurrentRow.Cells("ME_CHIKOKU_TIME").Value = MEI_Cikoku_Time         '　遅刻時間
        DataGridView_Meisai.CurrentRow.Cells("ME_JITU_KAI_Cikoku").Value = MEI_Money_Cikoku  '社員売上金額(遅刻時間)
        DataGridView_Meisai.CurrentRow.Cells("ME_JITU__Add_NAME").Value = MEI_Add_Name             '　入力項目名
        DataGridView_Meisai.CurrentRow.Cells("ME_JITU_KAI_Add").Value = MEI_Money_Add          '　金額
        DataGridView_Meisai.CurrentRow.Cells("ME_GOUKEI").Value = SEI_GOUKEI
        DataGridView_Meisai.CurrentRow.Cells("ME_KOSU").Value = MEI_Kosu
        DataGridView_Meisai.CurrentRow.Cells("ME_SORT1").Value = kRec
        DataGridView_Meisai.CurrentRow.Cells("ME_SORT2").Value = rRec

        ' EndEdit commits the row to the bound data source. Without it the row stays pending and
        ' could be discarded.
        BindingSource_MEISAI.EndEdit()
        flg = "ADD"

        '明細項目クリア
        SEI_mtCode = ""
        SEI_timeS = ""
        SEI_timeE = ""
        SEI_HIN_NAME = ""
        SEI_SAGYO = ""
        SEI_SAGYO2 = ""
        MEI_NAME = ""          '社員名
        MEI_Zan_Time = ""            '　残業時間
        MEI_Cikoku_Time = ""            '　遅刻時間
        MEI_Add_Name = ""              '　入力項目名
        MEI_Money_Kai = 0      '社員売上金額(開始から)
        MEI_Money_Zan = 0      '社員売上金額(残業時間)
        MEI_Money_Cikoku = 0   '社員売上金額(遅刻時間)
        MEI_Money_Add = 0          '　金額
        MEI_Kosu = 0
        Return flg
    End Function
    ''' <summary>
    ''' Billing-side counterpart of Meisiai_DB_Make. It writes unit price, quantity and total
    ''' instead of the staff amounts, and returns "ADD" or an empty string on a zero total.
    ''' </summary>
    Private Function Seikyu_DB_Make() As String
        Dim kRec As Integer
        Dim rRec As Integer
        Dim flg As String = ""
        kRec = 9
        rRec = 9
        Dim DateStr As String
        If SEI_GOUKEI = 0 Then Return flg

        If SEI_BUNRUI = "車両" Then
            kRec = 1
        ElseIf SEI_BUNRUI = "社員" Then
            kRec = 2
        ElseIf SEI_BUNRUI = "備品" Then
            kRec = 3
        ElseIf SEI_BUNRUI = "その他" Then
            kRec = 4
        ElseIf SEI_BUNRUI = "出来高" Then
            kRec = 5
        End If

        ' As in the detail builder, the writes rely on AddNew leaving the new row as
        ' DataGridView_Seikyu's current row. SEI_ren is incremented by both builders, so detail
        ' and billing rows share one running sequence.
        BindingSource_SEIKYU.AddNew()
        SEI_ren = SEI_ren + 1        '追加ボタンを押したら連番を１つ繰り上げる。
        DataGridView_Seikyu.CurrentRow.Cells("SE_MAIN_KEY").Value = SEI_mKey '売上データキーをセットする。
        DataGridView_Seikyu.CurrentRow.Cells("SE_RENBAN").Value = SEI_ren
        DataGridView_Seikyu.CurrentRow.Cells("SE_TORIHIKI_CODE").Value = SEI_tCode
        DataGridView_Seikyu.CurrentRow.Cells("SE_GENBA_CODE").Value = SEI_gCode
        DataGridView_Seikyu.CurrentRow.Cells("SE_NITEI_CODE").Value = SEI_nCode
        DataGridView_Seikyu.CurrentRow.Cells("SE_MOTO_CODE").Value = SEI_mtCode
        DataGridView_Seikyu.CurrentRow.Cells("SE_TORIHIKI_NAME").Value = SEI_kName
        DataGridView_Seikyu.CurrentRow.Cells("SE_GENBA_NAME").Value = SEI_gName
        DataGridView_Seikyu.CurrentRow.Cells("SE_ENTRY_DAY").Value = Now
        DataGridView_Seikyu.CurrentRow.Cells("SE_SET_DAY").Value = SEI_setDay
        DataGridView_Seikyu.CurrentRow.Cells("SE_DAY_CLASS").Value = SEI_dClass
        DataGridView_Seikyu.CurrentRow.Cells("SE_TIME_START").Value = SEI_timeS
        DataGridView_Seikyu.CurrentRow.Cells("SE_TIME_END").Value = SEI_timeE
        DataGridView_Seikyu.CurrentRow.Cells("SE_BUNRUI").Value = SEI_BUNRUI
        DataGridView_Seikyu.CurrentRow.Cells("SE_HIN_NAME").Value = SEI_HIN_NAME
        DataGridView_Seikyu.CurrentRow.Cells("SE_SAGYO").Value = SEI_SAGYO
        DataGridView_Seikyu.CurrentRow.Cells("SE_SAGYO2").Value = SEI_SAGYO2
        DataGridView_Seikyu.CurrentRow.Cells("SE_TANKA").Value = SEI_TANKA
        DataGridView_Seikyu.CurrentRow.Cells("SE_KOSU").Value = SEI_KOSU
        DataGridView_Seikyu.CurrentRow.Cells("SE_GOUKEI").Value = SEI_GOUKEI
        DataGridView_Seikyu.CurrentRow.Cells("SE_SORT1").Value = kRec
        DataGridView_Seikyu.CurrentRow.Cells("SE_SORT2").Value = rRec

        BindingSource_SEIKYU.EndEdit()
        flg = "ADD"

        '明細項目クリア
        SEI_mtCode = ""
        SEI_timeS = ""
        SEI_timeE = ""
        SEI_HIN_NAME = ""
        SEI_SAGYO = ""
        SEI_SAGYO2 = ""
        ' Unlike the detail builder, this also resets SEI_GOUKEI. A second call before a new total
        ' is set therefore returns an empty string and adds nothing.
        SEI_TANKA = 0
        SEI_KOSU = 0
        SEI_GOUKEI = 0
        Return flg
    End Function
    ''' <summary>
    ''' Positions BindingSource_N_SYOHIN on the record that matches the current row of the selected
    ''' tab, then copies schedule work text into that tab's fields. Which grid is searched is chosen
    ''' by the tab caption text.
    ''' </summary>
    Private Sub Sagyou_Data_Fill()
        Dim nFinds As Integer
        Dim tabTitle As String
        Dim FindWord As String
        Dim fRec As Integer
        tabTitle = TabControl_Sel_Mode.TabPages(TabControl_Sel_Mode.SelectedIndex).Text
        fRec = DataGridView_S_Yotei.RowCount
        ' No schedule rows means there is nothing to copy, whatever tab is selected.
        If fRec < 1 Then Exit Sub '項目データが１レコードも無ければ終了
        '車両の時
        If tabTitle = "車両" Then
            If DataGridView_Car.RowCount = 0 Then Exit Sub
            ' Find returns -1 when no record has this car code. In that case nothing is copied and
            ' the vehicle source is not committed.
            nFinds = BindingSource_N_SYOHIN.Find("CAR_CODE", DataGridView_Car.CurrentRow.Cells("YC_CAR_CODE").Value)
            If nFinds > -1 Then
                BindingSource_N_SYOHIN.Position = nFinds
                ' Filling runs in both directions. A blank vehicle field takes the schedule value,
                ' then a blank schedule field takes the vehicle value, so a value present on
                ' either side ends up on both.
                If ComboBox_C_Sagyo.Text = "" Then          '作業がブランクなら
                    ComboBox_C_Sagyo.Text = TextBox_Yotei_Sagyo1.Text                     '予定データセット
                End If
                If ComboBox_C_Sagyo2.Text = "" Then
                    ComboBox_C_Sagyo2.Text = ComboBox_Yotei_Sagyo2.Text
                End If
                If TextBox_Yotei_Sagyo1.Text = "" Then     '予定のほうもブランクなら
                    TextBox_Yotei_Sagyo1.Text = ComboBox_C_Sagyo.Text                     '売上データセット
                End If
                If ComboBox_Yotei_Sagyo2.Text = "" Then
                    ComboBox_Yotei_Sagyo2.Text = ComboBox_C_Sagyo2.Text
                End If
                BindingSource_C_YOTEI.EndEdit()
            End If

        ElseIf tabTitle = "下請" Then
            If DataGridView_Sitauke.RowCount = 0 Then Exit Sub
            nFinds = BindingSource_N_SYOHIN.Find("UKE_CODE", DataGridView_Sitauke.CurrentRow.Cells("YU_UKE_CODE").Value)
            If nFinds > -1 Then
                BindingSource_N_SYOHIN.Position = nFinds
                ' The subcontractor fields are overwritten every time, even when they already hold
                ' text, unlike the blank-only copies on the other tabs.
                TextBox_Uke_Oya.Text = TextBox_Yotei_Oya.Text
                TextBox_Uke_Syohin.Text = TextBox_Yotei_Syohin.Text
                TextBox_Uke_Sagyo.Text = TextBox_Yotei_Sagyo1.Text
                TextBox_Uke_Sagyo2.Text = ComboBox_Yotei_Sagyo2.Text
                TextBox_Uke_Car_Cnt.Text = ComboBox_Yotei_Car_Cnt.Text
                TextBox_Uke_Sya_Cnt.Text = ComboBox_Yotei_Sya_Cnt.Text
                TextBox_Uke_Bihi_Cnt.Text = ComboBox_Yotei_Bihi_Cnt.Text
                DataGridView_Sitauke.EndEdit()
            End If

        ElseIf tabTitle = "社員" Then
            If DataGridView_Sya.RowCount = 0 Then Exit Sub
            ' A staff code may sit in any of six columns. They are tried in order 1 to 6, and the
            ' first column with a match decides the position.
            FindWord = DataGridView_Sya.CurrentRow.Cells("YS_SYAIN_CODE").Value
            nFinds = -1
            ' Each hit calls Find twice, once to test and once to keep the index. The result is
            ' the same because the data does not change in between.
            If BindingSource_N_SYOHIN.Find("SYAIN_CODE_1", FindWord) > -1 Then
                nFinds = BindingSource_N_SYOHIN.Find("SYAIN_CODE_1", FindWord)
            ElseIf BindingSource_N_SYOHIN.Find("SYAIN_CODE_2", FindWord) > -1 Then
                nFinds = BindingSource_N_SYOHIN.Find("SYAIN_CODE_2", FindWord)
            ElseIf BindingSource_N_SYOHIN.Find("SYAIN_CODE_3", FindWord) > -1 Then
                nFinds = BindingSource_N_SYOHIN.Find("SYAIN_CODE_3", FindWord)
            ElseIf BindingSource_N_SYOHIN.Find("SYAIN_CODE_4", FindWord) > -1 Then
                nFinds = BindingSource_N_SYOHIN.Find("SYAIN_CODE_4", FindWord)
            ElseIf BindingSource_N_SYOHIN.Find("SYAIN_CODE_5", FindWord) > -1 Then
                nFinds = BindingSource_N_SYOHIN.Find("SYAIN_CODE_5", FindWord)
            ElseIf BindingSource_N_SYOHIN.Find("SYAIN_CODE_6", FindWord) > -1 Then
                nFinds = BindingSource_N_SYOHIN.Find("SYAIN_CODE_6", FindWord)
            End If
            If nFinds > -1 Then
                BindingSource_N_SYOHIN.Position = nFinds
                If TextBox_Syain_Oya.Text = "" Then
                    TextBox_Syain_Oya.Text = TextBox_Yotei_Oya.Text
                End If
                If ComboBox_S_Syohin.Text = "" Then
                    ComboBox_S_Syohin.Text = TextBox_Yotei_Syohin.Text
                End If
                If ComboBox_S_Sagyo.Text = "" Then
                    ComboBox_S_Sagyo.Text = TextBox_Yotei_Sagyo1.Text
                End If
                If ComboBox_S_Sagyo2.Text = "" Then
                    ComboBox_S_Sagyo2.Text = ComboBox_Yotei_Sagyo2.Text
                End If
            End If
            ' Committed even when no matching record was found.
            BindingSource_S_YOTEI.EndEdit()
        End If
    End Sub

    ''' <summary>
    ''' Only the user-editable path toggles the completion group. While the form is loading or
    ''' view-only, the checkbox state is left alone.
    ''' </summary>
    Private Sub CheckBox_C_End_Flg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_C_End_Flg.CheckedChanged
        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        GroupBox_C_End.Enabled = CheckBox_C_End_Flg.Checked
    End Sub
    ''' <summary>
    ''' Totals actual sales and actual purchase over every row of the vehicle grid into the two
    ''' summary boxes. Null cells are skipped, so an empty grid gives 0 and 0.
    ''' </summary>
    Private Sub Car_Goukei()
        Dim uKei As Integer
        Dim kKei As Integer
        Dim Fename As String
        Dim Rec As Integer
        Dim fRec As Integer

        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        kKei = 0
        uKei = 0
        fRec = DataGridView_Car.RowCount - 1
        For Rec = 0 To fRec
            If IsDBNull(DataGridView_Car.Rows(Rec).Cells("C_JITU_URI").Value) = False Then
                ' The sum is kept in an Integer, so each step rounds. For example, 1000 plus 0.5
                ' is stored as 1000.
                uKei = uKei + CDbl(DataGridView_Car.Rows(Rec).Cells("C_JITU_URI").Value)
            End If
            If IsDBNull(DataGridView_Car.Rows(Rec).Cells("C_JITU_KAI").Value) = False Then
                kKei = kKei + CDbl(DataGridView_Car.Rows(Rec).Cells("C_JITU_KAI").Value)
            End If
        Next
        TextBox_YC_URI.Text = uKei
        TextBox_YC_KAI.Text = kKei
    End Sub
    ''' <summary>
    ''' Totals and counts are recomputed on every repaint of the vehicle grid, so they follow edits
    ''' without an explicit refresh call.
    ''' </summary>
    Private Sub DataGridView_Car_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_Car.Paint
        Car_Goukei()
        Cnt_Set()
    End Sub
    ''' <summary>
    ''' Returns the current vehicle row to an unfinished, zero-amount state. The time and total
    ''' recalculations then run on the cleared values, which turns overtime and lateness to "0"
    ''' because the actual times are blank.
    ''' </summary>
    Private Sub Car_Cls()
        CheckBox_C_End_Flg.Checked = False
        CheckBox_C_SIME_Flg.Checked = False
        TextBox_Car_End_State.Text = ""
        ComboBox_C_Jitu_Time_Start.Text = ""
        ComboBox_C_Jitu_Time_End.Text = ""
        ComboBox_C_Jitu_Time_KYUKEI.Text = ""
        TextBox_C_MONEY_URI.Text = "0"
        TextBox_C_MONEY_URI_Zan.Text = "0"
        TextBox_C_MONEY_URI_Cikoku.Text = "0"
        TextBox_C_MONEY_KAI.Text = "0"
        TextBox_C_MONEY_KAI_Zan.Text = "0"
        TextBox_C_MONEY_KAI_Cikoku.Text = "0"
        Car_Time_Set()
        CAR_Kei()
    End Sub
    Private Sub Button_Car_Cls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Car_Cls.Click
        ' The edits bind to the current row, so with no rows the button does nothing.
        If DataGridView_Car.RowCount = 0 Then Exit Sub
        Car_Cls()
        BindingSource_C_YOTEI.EndEdit()
    End Sub
    ''' <summary>
    ''' Cancellation: clears everything first, then marks the row as finished with state "中止" and
    ''' unchecks the billing checkbox, so a cancelled job is not billed.
    ''' </summary>
    Private Sub Car_Cyusi()
        Car_Cls()
        CheckBox_C_End_Flg.Checked = True
        TextBox_Car_End_State.Text = "中止"
        CheckBox_C_SeikuV.Checked = False
    End Sub
    Private Sub Button_Car_Cyusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Car_Cyusi.Click
        If DataGridView_Car.RowCount = 0 Then Exit Sub
        Car_Cyusi()
        BindingSource_C_YOTEI.EndEdit()
    End Sub
    ''' <summary>
    ''' Cancellation after arrival. Unlike Car_Cyusi, times and amounts are kept and billing stays
    ''' checked.
    ''' </summary>
    Private Sub Car_CyakuCyusi()
        If DataGridView_Car.RowCount = 0 Then Exit Sub
        CheckBox_C_End_Flg.Checked = True
        TextBox_Car_End_State.Text = "現着中止"
        CheckBox_C_SeikuV.Checked = True
    End Sub
    Private Sub Button_Car_CyakuCyusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Car_CyakuCyusi.Click
        If DataGridView_Car.RowCount = 0 Then Exit Sub
        Car_CyakuCyusi()
        BindingSource_C_YOTEI.EndEdit()
    End Sub

    Private Sub Button_Car_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Car_End.Click
        If DataGridView_Car.RowCount = 0 Then Exit Sub
        ' The full recalculation runs before the finished flag and state are set, and EndEdit
        ' afterwards commits all of it together.
        Car_End_All_Set()
        CheckBox_C_End_Flg.Checked = True
        TextBox_Car_End_State.Text = "終了"
        BindingSource_C_YOTEI.EndEdit()
    End Sub
    ''' <summary>
    ''' The call order matters. Work text must be filled before price lookup, because the lookup
    ''' keys include the work fields. Times must be defaulted before hours are derived, and totals
    ''' come last.
    ''' </summary>
    Private Sub Car_End_All_Set()
        Sagyou_Data_Fill()
        Car_End_TimeMoney_Set()
        Car_Time_Set()
        CAR_Kei()
        ' The billing flag follows the actual sales: non-zero text checks it and "0" unchecks it.
        ' Blank text leaves it as it was.
        If TextBox_C_JITU_URI.Text <> "" And TextBox_C_JITU_URI.Text <> "0" Then
            CheckBox_C_SeikuV.Checked = True
        ElseIf TextBox_C_JITU_URI.Text = "0" Then
            CheckBox_C_SeikuV.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Fills blank time combos down a chain and looks up sales unit prices for amounts that are
    ''' blank or zero. Amounts the user entered are kept.
    ''' </summary>
    Private Sub Car_End_TimeMoney_Set()
        Dim Kcode As String, Gcode As String, Hcode As String, Kdate As String, Ksaki As String
        Dim Dclass As String, time1 As String
        Dim oTime As String, eTime As String, sKyuCode As String, Code As String
        Dim JiTime As String
        Dim timeS As String, timeE As String, Jitimes As String, jiTimee As String
        Dim Mnum As String
        Dim sTime, eTime2, ZanTime As Double
        Dim sagyo As String, sagyo2 As String, Hinmei As String, caroya As String

        ' The genba code box is passed as the lookup's second argument and the torihiki code box
        ' as its third, together with day class, product and both work fields.
        Kcode = TextBox_C_Genba_Code.Text
        Gcode = TextBox_C_Torihiki_Code.Text
        caroya = TextBox_Car_Code.Text
        Hcode = TextBox_C_Day_Class.Text
        Hinmei = TextBox_C_Syohin.Text
        sagyo = ComboBox_C_Sagyo.Text
        sagyo2 = ComboBox_C_Sagyo2.Text

        ' Defaults cascade. The form-level scheduled times fill the vehicle's scheduled times,
        ' which in turn fill the actual times, so unedited actuals equal the schedule.
        If ComboBox_C_Start_Time.Text = "" Then ComboBox_C_Start_Time.Text = ComboBox_Start_Time.Text
        If ComboBox_C_End_Time.Text = "" Then ComboBox_C_End_Time.Text = ComboBox_End_Time.Text
        If ComboBox_C_Jitu_Time_Start.Text = "" Then ComboBox_C_Jitu_Time_Start.Text = ComboBox_C_Start_Time.Text
        If ComboBox_C_Jitu_Time_End.Text = "" Then ComboBox_C_Jitu_Time_End.Text = ComboBox_C_End_Time.Text
        '明細データメモリ作成
        If TextBox_C_MONEY_URI.Text = "" Or TextBox_C_MONEY_URI.Text = "0" Then
            TextBox_C_MONEY_URI.Text = BW_Uri_TankaGET("MONEY_URI", Kcode, Gcode, Hcode, Hinmei, sagyo, sagyo2)     '売上（開始から）
        End If
        If TextBox_C_MONEY_URI_Zan.Text = "" Or TextBox_C_MONEY_URI_Zan.Text = "0" Then
            TextBox_C_MONEY_URI_Zan.Text = BW_Uri_TankaGET("MONEY_URI_Zan", Kcode, Gcode, Hcode, Hinmei, sagyo, sagyo2)    '売上（残業）
        End If
        If TextBox_C_MONEY_URI_Cikoku.Text = "" Or TextBox_C_MONEY_URI_Cikoku.Text = "0" Then
            TextBox_C_MONEY_URI_Cikoku.Text = BW_Uri_TankaGET("MONEY_URI_Cikoku", Kcode, Gcode, Hcode, Hinmei, sagyo, sagyo2)    '売上（遅刻）
        End If

    End Sub

    ''' <summary>
    ''' Derives working hours, break, overtime and lateness for the vehicle row from the set date
    ''' and the time combos. All are written as text in hours, and every result is "0" unless both
    ''' actual times are filled.
    ''' </summary>
    Private Sub Car_Time_Set()
        Dim Kcode As String, Gcode As String, Hcode As String, Kdate As String
        Dim oTime As String, eTime As String
        Dim JiTime As String
        Dim timeS As String, timeE As String, Jitimes As String, jiTimee As String
        Dim sTime, eTime2, ZanTime As Double
        Dim timeSS As String, timeEE As String
        Dim sDate, eDate As Date
        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        ' The first 10 characters are taken as the date part below. This assumes a 10-character
        ' date text ahead of the time.
        Kcode = TextBox_N_Set_Day.Text & " " & ComboBox_C_Start_Time.Text

        If ComboBox_C_Jitu_Time_Start.Text <> "" And ComboBox_C_Jitu_Time_End.Text <> "" Then
            sDate = CDate(Mid(Kcode, 1, 10) & " " & ComboBox_C_Jitu_Time_Start.Text)
            ' Times are compared as strings, which orders correctly only for zero-padded "HH:mm"
            ' values.
            If ComboBox_C_Jitu_Time_Start.Text <= ComboBox_C_Jitu_Time_End.Text Then
                eDate = CDate(Mid(Kcode, 1, 10) & " " & ComboBox_C_Jitu_Time_End.Text)
            Else
                ' The end is earlier than the start, so it falls on the next day. Example:
                ' 08:00 to 01:00 gives 1020 minutes, 17 hours.
                eDate = DateAdd("d", 1, CDate(Mid(Kcode, 1, 10) & " " & ComboBox_C_Jitu_Time_End.Text))
                '　　↑開始が08：00で終了が01：00の場合、１日足して開始日の日付に合わせないとシステム上はマイナス値になってしまう。
            End If
            ' JiTime is a String and holds fractional hours, for example "7.5" for 08:00 to 15:30.
            ' Later numeric comparisons convert it back.
            JiTime = DateDiff("n", sDate, eDate) / 60 '　実働時間

            ' The break is set only when blank or zero, so a user-entered break is kept. For
            ' example, 6 working hours gives a break of "1", and 4.5 hours gives "0".
            If ComboBox_C_Jitu_Time_KYUKEI.Text = "" Or ComboBox_C_Jitu_Time_KYUKEI.Text = "0" Then
                If JiTime >= 5 Then
                    ComboBox_C_Jitu_Time_KYUKEI.Text = "1"      '休憩時間が5時間以上作業していたら
                Else
                    ComboBox_C_Jitu_Time_KYUKEI.Text = "0"
                End If
            End If
            ' For example, 08:00 to 19:00 is 11 hours. With a break of 1, 11 - 1 is 10, which is
            ' above 8, so overtime is 2.
            If (JiTime - ComboBox_C_Jitu_Time_KYUKEI.Text) > 8 Then
                ComboBox_C_Zangyo_Time.Text = JiTime - ComboBox_C_Jitu_Time_KYUKEI.Text - 8   '残業時間=実働時間-休憩時間-8(固定就業時間)
            Else
                ComboBox_C_Zangyo_Time.Text = "0"
            End If
            '遅刻時間
            If ComboBox_C_Start_Time.Text <> "" And ComboBox_C_Start_Time.Text < ComboBox_C_Jitu_Time_Start.Text Then      '開始実績時間が開始予定時間より小さければ、開始時間から開始実績を引く
                ComboBox_C_Chikoku_Time.Text = DateDiff("n", CDate(Kcode), sDate) / 60
            Else
                ComboBox_C_Chikoku_Time.Text = "0"
            End If
        Else
            ' Without both actual times no duration can be computed, so break, overtime and
            ' lateness are forced to zero.
            ComboBox_C_Jitu_Time_KYUKEI.Text = "0"
            ComboBox_C_Zangyo_Time.Text = "0"
            ComboBox_C_Chikoku_Time.Text = "0"
        End If
    End Sub
End Class
