Imports PRIVIVEX

' Jobs of the schedule detail 日程詳細 (Form_NITEI_Sub): other charges and output lines, the result
' of each assigned row, closing the job with its billing and pay lines and undoing it, deleting, cancelling, maps and
' related records. Each test enters its records through the program's screens and opens the schedule from 日程表.
Public Class NiteiCloseTests

    ' Codes of the records one scenario enters.
    Private Class Records
        Public Customer, Site, Staff1, Staff2, Car, Schedule As String
    End Class

    ' Day classes 平日 and 土曜; type-A products 2tトラック/運搬 (車両, 30000), 作業員/搬出 (社員, 18000, pay 12000) and
    ' 作業員/清掃 (社員, 16000 for 土曜 entered before 15000 for 平日; pay 11000/10000); a customer whose own prices are
    ' 31000 for 2tトラック and 19000 for 搬出 (its copy of 清掃 set to 0); a site of it whose own price of 2tトラック is
    ' 32000 without day class (its copies of the staff work set to 0); two staff and a vehicle; and a schedule on the
    ' day in the day class at that site: the vehicle on 2tトラック, the first staff member on 搬出, the second on 清掃.
    Private Shared Function Scenario(Optional ByVal day As String = "2026/05/11", Optional ByVal dayClass As String = "平日", Optional ByVal useOther As Boolean = False) As Records
        StartMain()
        If useOther Then UseOtherAndOutput()
        Dim r As New Records
        AddDayClass("平日", "08:00", "17:00")
        AddDayClass("土曜", "09:00", "15:00")
        AddProduct("車両", "2tトラック", "運搬", "平日", 30000, 20000)
        AddProduct("社員", "作業員", "搬出", "平日", 18000, 12000)
        AddProduct("社員", "作業員", "清掃", "土曜", 16000, 11000)
        AddProduct("社員", "作業員", "清掃", "平日", 15000, 10000)
        r.Customer = AddCustomer("山田商事", "ヤマダショウジ", "03-1111-2222")
        UI(Sub()
               Dim f = Main().MDIChildToriSaki
               SetPrices(f.Button_TYPE_COPY, f.DataGridView_Tanka_List, f.Button_T_UP, {"2tトラック", "運搬", "31000"}, {"作業員", "搬出", "19000"}, {"作業員", "清掃", "0"})
           End Sub)
        r.Site = AddSite(r.Customer, "本町倉庫", "東京都中央区本町1-1")
        UI(Sub()
               Dim f = Main().MDIChildGenba
               SetPrices(f.Button_TYPE_COPY, f.DataGridView_Tanka_List, f.Button_T_UP, {"2tトラック", "運搬", "32000", ""}, {"作業員", "搬出", "0"}, {"作業員", "清掃", "0"})
           End Sub)
        r.Staff1 = AddStaff("田中一郎", "タナカイチロウ")
        r.Staff2 = AddStaff("高橋次郎", "タカハシジロウ")
        r.Car = AddCar("2tトラック", "品川100あ1234")
        r.Schedule = AddSchedule(CDate(day), r.Customer, r.Site, dayClass,
                                 {({"車両", "2tトラック", "運搬"}), ({"社員", "作業員", "搬出"}), ({"社員", "作業員", "清掃"})},
                                 {({"搬出", r.Staff1}), ({"清掃", r.Staff2})}, r.Car)
        Messages.Clear()
        Return r
    End Function

    ' 「現場終了」 ends every assigned row with the prices looked up, and makes the billing lines (the vehicle and
    ' the 社員 rows) and the pay lines (the staff), which 「保存」 writes with the closed schedule.
    <Fact>
    Public Sub ClosingTheJobMakesBillingAndPayLines()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        UI(Sub() Click(f.Button_Genba_End))
        Assert.Contains(Messages, Function(m) m.StartsWith("請求情報と給与明細情報の作成終了！"))
        UI(Sub()
               Assert.True(f.CheckBox_Genba_End.Checked)
               Assert.True(f.CheckBox_Shime_Flg.Checked)
               Assert.Equal("終了", f.TextBox_End_State.Text)
               Assert.Equal({"15000", "19000", "32000"}, Column(f.DataGridView_Seikyu, "SE_GOUKEI").OrderBy(Function(x) x))
               Assert.Equal({"10000", "12000"}, Column(f.DataGridView_Meisai, "ME_GOUKEI").OrderBy(Function(x) x))
               Assert.Equal("66000", f.TextBox_Kei.Text)
               Assert.Equal("66000", f.TextBox_Seikyu_Kingaku.Text)
               Assert.Equal("22000", f.TextBox_Mei_Kei.Text)
               Click(f.Button_Data_Write)
           End Sub)
        Dim nitei = Query("SELECT GENBA_END_FLG, END_STATE, SEIKYU_KINGAKU, SIHARAI_KINGAKU FROM NITEI_MST").Rows(0)
        Assert.Equal({"True", "終了", "66000", "22000"}, nitei.ItemArray.Select(Function(x) x.ToString()))
        Dim lines = Query("SELECT MOTO_CODE, GENBA_CODE, BUNRUI, HIN_NAME, SAGYO, GOUKEI FROM N_SEIKYU WHERE NITEI_CODE='" & r.Schedule & "' ORDER BY MOTO_CODE").Rows
        Assert.Equal({r.Car & "|" & r.Site & "|車両|2tトラック|運搬|32000", r.Staff1 & "|" & r.Site & "|人員|作業員|搬出|19000", r.Staff2 & "|" & r.Site & "|人員|作業員|清掃|15000"},
                     lines.Cast(Of DataRow)().Select(Function(l) String.Join("|", l.ItemArray)))
        Dim pay = Query("SELECT SYAIN_NAME, GOUKEI FROM N_MEISAI WHERE NITEI_CODE='" & r.Schedule & "' ORDER BY MOTO_CODE").Rows
        Assert.Equal({"田中一郎|12000", "高橋次郎|10000"}, pay.Cast(Of DataRow)().Select(Function(l) String.Join("|", l.ItemArray)))
    End Sub

    ' The sales price of a row comes from the site's own price, else the customer's, else type A; at each level the
    ' price of the schedule's day class, else one of any day class. On 土曜: the site's 2tトラック (entered without day
    ' class) beats the customer's and type A; the customer's 搬出, entered for 平日, still beats type A; type A's 清掃 of
    ' 土曜 is taken, not the 平日 one (on 平日 the same schedule gives 15000, see above).
    <Fact>
    Public Sub PricesComeFromSiteThenCustomerThenTypeAByDayClass()
        Dim r = Scenario("2026/05/16", "土曜")
        Dim f = Open(r.Schedule)
        UI(Sub() Click(f.Button_Genba_End))
        Dim billed = UI(Function() Enumerable.Range(0, f.DataGridView_Seikyu.RowCount).ToDictionary(Function(i) CStr(f.DataGridView_Seikyu.Rows(i).Cells("SE_MOTO_CODE").Value), Function(i) CStr(f.DataGridView_Seikyu.Rows(i).Cells("SE_GOUKEI").Value)))
        Assert.Equal("32000", billed(r.Car))
        Assert.Equal("19000", billed(r.Staff1))
        Assert.Equal("16000", billed(r.Staff2))
    End Sub

    ' 「中止」: the rows are cleared and marked 中止, nothing is billed or paid, the schedule is 中止.
    <Fact>
    Public Sub CancellingTheJobBillsNothing()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        UI(Sub() Click(f.Button_Cyusi))
        Assert.Equal("予定表の[中止]処理が終了しました。", Messages.Last())
        UI(Sub()
               Assert.Equal(0, f.DataGridView_Seikyu.RowCount)
               Assert.Equal({"中止", "中止"}, Column(f.DataGridView_Sya, "DataGridViewTextBoxColumn7"))
               Click(f.Button_Data_Write)
           End Sub)
        Assert.Equal("中止", Query("SELECT END_STATE FROM NITEI_MST").Rows(0)(0))
        Assert.Equal(0, Query("SELECT * FROM N_SEIKYU").Rows.Count)
        Assert.Equal(0, Query("SELECT * FROM N_MEISAI").Rows.Count)
    End Sub

    ' 「クリア」 opens a closed schedule again and deletes its billing lines at once.
    <Fact>
    Public Sub UndoingTheCloseDeletesTheBillingLines()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        UI(Sub()
               Click(f.Button_Genba_End)
               Click(f.Button_Data_Write)
           End Sub)
        Assert.Equal(3, Query("SELECT * FROM N_SEIKYU").Rows.Count)
        f = Open(r.Schedule)
        UI(Sub()
               Assert.True(f.CheckBox_Genba_End.Checked)
               Click(f.Button_Mst_Cls)
               Assert.False(f.CheckBox_Genba_End.Checked)
               Assert.False(f.CheckBox_Shime_Flg.Checked)
               Assert.Equal("", f.TextBox_End_State.Text)
               Assert.Equal(0, f.DataGridView_Seikyu.RowCount)
           End Sub)
        Assert.Equal(0, Query("SELECT * FROM N_SEIKYU").Rows.Count)
        UI(Sub() Click(f.Button_Data_Write))
        Assert.Equal({"False", ""}, Query("SELECT GENBA_END_FLG, IFNULL(END_STATE, '') FROM NITEI_MST").Rows(0).ItemArray.Select(Function(x) x.ToString()))
    End Sub

    ' The buttons of the current vehicle row: 「終了」 fills the actual times and the site's price; 「中止」 clears
    ' the amounts, marks it 中止 and not billed; 「現着中」 marks it 現着中止 and billed; 「クリア」 opens it again. On a
    ' staff row 「終了」 also takes the pay price. The section totals follow.
    <Fact>
    Public Sub EachRowIsEndedCancelledOrCleared()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        UI(Sub()
               f.TabControl_Sel_Mode.SelectTab("車両")
               Click(f.Button_Car_End)
               Assert.Equal({"終了", "08:00", "17:00", "32000", "32000"}, {f.TextBox_Car_End_State.Text, f.ComboBox_C_Jitu_Time_Start.Text, f.ComboBox_C_Jitu_Time_End.Text, f.TextBox_C_MONEY_URI.Text, f.TextBox_C_JITU_URI.Text})
               Assert.True(f.CheckBox_C_End_Flg.Checked And f.CheckBox_C_SeikuV.Checked)
               Click(f.Button_Car_Kei)
               Application.DoEvents()
               Assert.Equal("32000", f.TextBox_YC_URI.Text)
               Click(f.Button_Car_Cyusi)
               Assert.Equal({"中止", "0", "0"}, {f.TextBox_Car_End_State.Text, f.TextBox_C_MONEY_URI.Text, f.TextBox_C_JITU_URI.Text})
               Assert.False(f.CheckBox_C_SeikuV.Checked)
               Click(f.Button_Car_CyakuCyusi)
               Assert.Equal("現着中止", f.TextBox_Car_End_State.Text)
               Assert.True(f.CheckBox_C_SeikuV.Checked)
               Click(f.Button_Car_Cls)
               Assert.Equal("", f.TextBox_Car_End_State.Text)
               Assert.False(f.CheckBox_C_End_Flg.Checked)
               f.TabControl_Sel_Mode.SelectTab("社員")
               Click(f.Button_Sya_End)
               Assert.Equal({"終了", "19000", "12000"}, {f.TextBox_Sya_End_State.Text, f.TextBox_SA_JITU_URI.Text, f.TextBox_SA_JITU_KAI.Text})
               Click(f.Button_Data_Write)
           End Sub)
        Dim car = Query("SELECT IFNULL(END_STATE, ''), CAR_END_FLG, C_JITU_URI FROM J_CAR_YOTEI WHERE NITEI_CODE='" & r.Schedule & "'").Rows(0)
        Assert.Equal({"", "False", "0"}, car.ItemArray.Select(Function(x) x.ToString()))
        Dim staff = Query("SELECT END_STATE, SA_JITU_URI, SA_JITU_KAI FROM J_SYAIN_YOTEI WHERE SYAIN_CODE='" & r.Staff1 & "' AND NITEI_CODE='" & r.Schedule & "'").Rows(0)
        Assert.Equal({"終了", "19000", "12000"}, staff.ItemArray.Select(Function(x) x.ToString()))
    End Sub

    ' A vehicle or staff row worked overnight (actual end before its start) on a planned start of midnight ends on the
    ' next day: 20:00 to 07:00 is 11 hours, 1 of break and 2 of overtime.
    <Fact>
    Public Sub AnOvernightRowEndsOnTheNextDay()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        UI(Sub()
               f.TabControl_Sel_Mode.SelectTab("車両")
               f.ComboBox_C_Start_Time.Text = "00:00"
               f.ComboBox_C_Jitu_Time_Start.Text = "20:00"
               f.ComboBox_C_Jitu_Time_End.Text = "07:00"
               Click(f.Button_Car_End)
               Assert.Equal({"1", "2"}, {f.ComboBox_C_Jitu_Time_KYUKEI.Text, f.ComboBox_C_Zangyo_Time.Text})
               f.TabControl_Sel_Mode.SelectTab("社員")
               f.ComboBox_S_Start_Time.Text = "00:00"
               f.ComboBox_SA_Jitu_Time_Start.Text = "20:00"
               f.ComboBox_SA_Jitu_Time_End.Text = "07:00"
               Click(f.Button_Sya_End)
               Assert.Equal({"1", "2"}, {f.ComboBox_SA_JITU_TIME_KYUKEI.Text, f.ComboBox_SA_Zangyo_Time.Text})
           End Sub)
    End Sub

    ' 「現場終了」 with the last staff row cancelled (it makes no pay line): the other charge's pay line names no staff
    ' member and takes none of the staff row's times.
    <Fact>
    Public Sub AnOtherChargesPayLineTakesNothingFromACancelledStaffRow()
        Dim r = Scenario(useOther:=True)
        Dim f = Open(r.Schedule)
        UI(Sub()
               f.TabControl_Sel_Mode.SelectTab("社員")
               f.BindingSource_S_YOTEI.Position = 1
               Assert.Equal("高橋次郎", f.DataGridView_Sya.CurrentRow.Cells("SYAIN_NAME").Value)
               Click(f.Button_Sya_Cyusi)
               f.TabControl_Sel_Mode.SelectTab("その他")
               Click(f.Button_Oth_Add)
               f.ComboBox_NO_NAME1.Text = "駐車場代"
               f.TextBox_NO_TANKA.Text = "1500"
               f.TextBox_NO_TANKA_KAI.Text = "1000"
               f.TextBox_NO_KOSU.Text = "2"
               Click(f.Button_Genba_End)
               Click(f.Button_Data_Write)
           End Sub)
        Dim pay = Query("SELECT IFNULL(SYAIN_NAME, ''), IFNULL(TIME_START, ''), GOUKEI FROM N_MEISAI WHERE NITEI_CODE='" & r.Schedule & "' ORDER BY MOTO_CODE").Rows
        Assert.Equal({"||2000", "田中一郎|08:00|12000"}, pay.Cast(Of DataRow)().Select(Function(l) String.Join("|", l.ItemArray)))
    End Sub

    ' An other-charge line (serial <code>_T01) priced from its 名称1 and ended, and an output line (_D01) with its
    ' own price; 「単価」 without 名称1 is refused. Both are saved with the schedule, numbered <code>_01.
    <Fact>
    Public Sub OtherChargesAndOutputLinesAreAddedAndEnded()
        Dim r = Scenario(useOther:=True)
        AddProduct("その他", "駐車場代", "", "平日", 1500, 1000)
        Dim f = Open(r.Schedule)
        UI(Sub()
               f.TabControl_Sel_Mode.SelectTab("その他")
               Click(f.Button_Oth_Add)
               Assert.Equal(r.Schedule & "_T01", f.TextBox_NO_SERIAL.Text)
               Click(f.Button_NO_TANKA)
               Assert.Equal("名称1未設定！", Messages.Last())
               f.ComboBox_NO_NAME1.Text = "駐車場代"
               f.TextBox_NO_KOSU.Text = "2"
               Click(f.Button_NO_TANKA)
               Assert.Equal("1500", f.TextBox_NO_TANKA.Text)
               Click(f.Button_Oth_End)
               Assert.Equal({"3000", "終了"}, {f.TextBox_NO_GOUKEI.Text, f.TextBox_Oth_End_State.Text})
               f.TabControl_Sel_Mode.SelectTab("出来高")
               Click(f.Button_BUAI_Add)
               Assert.Equal(r.Schedule & "_D01", f.TextBox_NB_SERIAL.Text)
               f.ComboBox_NB_NAME1.Text = "はつり"
               f.TextBox_NB_TANKA.Text = "800"
               f.TextBox_NB_KOSU.Text = "5"
               Click(f.Button_Deki_End)
               Assert.Equal({"4000", "終了"}, {f.TextBox_NB_GOUKEI.Text, f.TextBox_Deki_End_State.Text})
               Click(f.Button_Data_Write)
           End Sub)
        Assert.Equal({r.Schedule & "_01|駐車場代|1500|2|3000|終了"}, Query("SELECT NOTHER_SERIAL, NOTHER_NAME1, NOTHER_TANKA, NOTHER_KOSU, NOTHER_GOUKEI, END_STATE FROM N_OTHER").Rows.Cast(Of DataRow)().Select(Function(l) String.Join("|", l.ItemArray)))
        Assert.Equal({r.Schedule & "_01|はつり|800|5|4000|終了"}, Query("SELECT BUAI_SERIAL, BUAI_NAME1, BUAI_TANKA, BUAI_KOSU, BUAI_GOUKEI, END_STATE FROM N_BUAI").Rows.Cast(Of DataRow)().Select(Function(l) String.Join("|", l.ItemArray)))
    End Sub

    ' 「削除」 asks first (Cancel leaves all as it is), then marks the schedule and its work items deleted, refreshes
    ' 日程表 and closes.
    <Fact>
    Public Sub DeletingMarksTheScheduleAndItsWorkItems()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        Answers.Enqueue(DialogResult.Cancel)
        UI(Sub() Click(f.Button_Data_Del))
        Assert.Equal("0", Query("SELECT DIVISION_FLG FROM NITEI_MST").Rows(0)(0))
        UI(Sub() Click(f.Button_Data_Del))
        Assert.Equal("データ削除終了！", Messages.Last())
        Assert.True(UI(Function() f.IsDisposed))
        Assert.Equal("9", Query("SELECT DIVISION_FLG FROM NITEI_MST").Rows(0)(0))
        Assert.Equal({"9", "9", "9"}, Query("SELECT DIVISION_FLG FROM N_SYOHIN").Rows.Cast(Of DataRow)().Select(Function(l) CStr(l(0))))
    End Sub

    ' 「キャンセル」 closes without writing what was changed.
    <Fact>
    Public Sub CancelClosesWithoutSaving()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        UI(Sub()
               f.TextBox_Syugou.Text = "本町駅前"
               Click(f.Button_Data_Cancel)
           End Sub)
        Assert.True(UI(Function() f.IsDisposed))
        Assert.True(IsDBNull(Query("SELECT N_SYUGOU_JYUSYO FROM NITEI_MST").Rows(0)(0)))
    End Sub

    ' 「現場住所」 opens the map of the site's address in the web view; 「集合場所」 without an address says so; 詳細参照
    ' (right click) on the main contact opens the contact screen in 参照 on that name of the customer (it has no such
    ' contact registered: the screen says so), and without a name says so.
    <Fact>
    Public Sub MapsAndRelatedRecordsOpenFromTheDetail()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        UI(Sub()
               Click(f.Button_Map_View2)
               Assert.True(Main().MDIChildWeb.Visible)
               Click(f.Button_Map_View3)
               Assert.Equal("住所が登録されていません", Messages.Last())
               Assert.Equal("鈴木", f.ComboBox_Tantou1.Text)
               RightClick(f.ComboBox_Tantou1, f.ToolStripMenuItem6)
               Assert.Equal("担当者情報が有りません！" & vbCrLf & "会社コード[" & r.Customer & "]　　名前[鈴木]", Messages.Last())
               Assert.True(Main().MDIChildTantou.Visible)
               f.ComboBox_Tantou1.Text = ""
               RightClick(f.ComboBox_Tantou1, f.ToolStripMenuItem6)
               Assert.Equal("担当者が未設定です！", Messages.Last())
           End Sub)
    End Sub

    ' 請求書発行 finds the closed job's billing lines of the chosen customer in the period, with subtotal, tax
    ' (ZALREVAN_SYSTEM's 10 %) and total; 「印刷画面」 hands the lines, the company of 環境設定 and the totals to the
    ' invoice report, a second time too. Without a customer chosen, or without dates, the print screen refuses.
    <Fact>
    Public Sub BillingLinesOfTheClosedJobReachTheInvoice()
        Dim r = Scenario()
        Dim f = Open(r.Schedule)
        UI(Sub()
               Click(f.Button_Genba_End)
               Click(f.Button_Data_Write)
               Main().環境設定ToolStripMenuItem.PerformClick()
               Dim settings = Application.OpenForms.OfType(Of Form_J_SET)().Last()
               settings.TextBox_Kaisya_Name.Text = "ザルレバン工業"
               settings.TextBox_Furi1.Text = "みずほ銀行 本店 普通 1234567"
               settings.ValidateChildren()
               settings.Button4.PerformClick()
           End Sub)
        Messages.Clear()
        Dim reports As New List(Of CrystalDecisions.CrystalReports.Engine.ReportClass)
        UI(Sub()
               Main().ToolStripButton_Seikyu.PerformClick()
               Dim sel = Main().MDIChild_Seikyu
               sel.DateTimePicker_K_ST.Value = #5/1/2026#
               sel.DateTimePicker_K_ED.Value = #5/31/2026#
               Click(sel.Button_Data_W)
               Click(sel.Button_Print)
               sel.ComboBox_Kaisya.SelectedItem = sel.ComboBox_Kaisya.Items.Cast(Of String)().Single(Function(i) i.StartsWith(r.Customer & "]"))
               Assert.Equal({"15000", "19000", "32000"}, Column(sel.DataGridView_Seikyu, "SE_GOUKEI").OrderBy(Function(x) x))
               Assert.Equal({"66000", "6600", "72600"}, {sel.TextBox_Kei.Text, sel.TextBox_Zei.Text, sel.TextBox_Goukei.Text})
               For i = 1 To 2
                   Click(sel.Button_Print)
                   Dim print = Application.OpenForms.OfType(Of Form_Seikyu_Print)().Last()
                   reports.Add(print.CrystalReportViewer1.ReportSource)
                   print.Close()
               Next
               PRIVIVEX.Module_PRIVIVEX.sPri_DayS = ""
               PRIVIVEX.Module_PRIVIVEX.sPri_DayE = ""
               Call New Form_Seikyu_Print().Show()
           End Sub)
        Assert.Equal({"検索読込終了", "印刷明細が選択されていません。", "日付設定が不備です！"}, Messages)
        For Each report In reports
            Assert.Equal({"15000", "19000", "32000"}, report.DataSourceTable.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("GOUKEI"))).OrderBy(Function(x) x))
            Assert.Equal("ザルレバン工業", report.ParameterValues("Para_Kaisya"))
            Assert.Equal("みずほ銀行 本店 普通 1234567", report.ParameterValues("Para_FURIKOMI1"))
            Assert.Equal({"66000", "6600", "72600"}, {report.ParameterValues("Para_Kei"), report.ParameterValues("Para_Syouhi"), report.ParameterValues("Para_Goukei")})
        Next
    End Sub

    '---------------------------------------------------------------------------------------------------------------
    ' Entering the records through the program's screens.

    Private Shared Function Main() As Form_Main
        Return PRIVIVEX.My.MyProject.Forms.Form_Main
    End Function

    Private Shared Function NSub() As Form_NITEI_Sub
        Return Main().MDIChild_N_Sub
    End Function

    ' A click as the user makes it: on the button's tab pages, shown.
    Private Shared Sub Click(ByVal b As Button)
        Reveal(b)
        Application.DoEvents()
        b.PerformClick()
    End Sub

    ' Right click on the control, then the item of its context menu (the menu is told its source control, as Mono's
    ' right-click message does).
    Private Shared Sub RightClick(ByVal c As Control, ByVal item As ToolStripMenuItem)
        GetType(ContextMenuStrip).GetMethod("SetSourceControl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c.ContextMenuStrip, New Object() {c})
        item.PerformClick()
    End Sub

    ' Brings the tab pages that hold the control to the front, as the user clicks them.
    Private Shared Sub Reveal(ByVal c As Control)
        Dim p = c.Parent
        While p IsNot Nothing
            Dim tabs As Object = p.Parent ' a TabControl (typed by the program's stand-in)
            If TypeOf p Is TabPage Then tabs.SelectedTab = p
            p = p.Parent
        End While
    End Sub

    ' The cell values of a column of a grid's rows of records (not its row for a new entry; the grid is typed by the
    ' program's stand-in).
    Private Shared Function Column(ByVal grid As Object, ByVal name As String) As String()
        Dim rows As DataGridViewRowCollection = grid.Rows
        Return rows.Cast(Of DataGridViewRow)().Where(Function(r) r.DataBoundItem IsNot Nothing).Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    ' 環境設定: その他 and 出来高 used (the screens opened after it show them).
    Private Shared Sub UseOtherAndOutput()
        UI(Sub()
               Main().環境設定ToolStripMenuItem.PerformClick()
               Dim f = Application.OpenForms.OfType(Of Form_J_SET)().Last()
               Reveal(f.CheckBox_USE_Other)
               Application.DoEvents()
               f.CheckBox_USE_Other.Checked = True
               f.CheckBox_USE_Buai.Checked = True
               Click(f.Button4)
           End Sub)
    End Sub

    ' A day class entered through 初期›管理ステータス.
    Private Shared Sub AddDayClass(ByVal name As String, ByVal startTime As String, ByVal endTime As String)
        UI(Sub()
               Main().ToolStripMenuItem_Status.PerformClick()
               Dim f = Main().MDIChild_St
               f.Button_Add.PerformClick()
               f.TextBox_Class_S.Text = name
               f.TextBox_Class_B.Text = name
               f.ComboBox_Start_Time.Text = startTime
               f.ComboBox_End_Time.Text = endTime
               f.Button_Save.PerformClick()
           End Sub)
    End Sub

    ' A type-A product entered through 初期›商品管理 on the tab of its category.
    Private Shared Sub AddProduct(ByVal oya As String, ByVal name As String, ByVal work As String, ByVal dayClass As String, ByVal uri As Integer, ByVal kai As Integer)
        UI(Sub()
               Main().ToolStripMenuItem_Syohin.PerformClick()
               Dim f = Main().MDIChild_Syohin
               f.TabControl_TYPE.SelectedIndex = 0
               f.TabControl_Sel.SelectedTab = f.TabControl_Sel.TabPages.Cast(Of TabPage)().First(Function(t) t.Text = oya)
               f.Button_Add.PerformClick()
               f.ComboBox_SYOHIN_NAME.Text = name
               f.ComboBox_SAGYO_NAME.Text = work
               f.ComboBox_Day_Class.Text = dayClass
               f.TextBox_MONEY_URI.Text = CStr(uri)
               f.TextBox_MONEY_KAI.Text = CStr(kai)
               f.CheckBox_Yotei_Flg.Checked = True
               f.Button_Save.PerformClick()
           End Sub)
    End Sub

    ' A customer (元請) entered through 台帳›取引先; returns its code.
    Private Shared Function AddCustomer(ByVal name As String, ByVal furi As String, ByVal tel As String) As String
        Return UI(Function()
                      Main().取引先ToolStripMenuItem.PerformClick()
                      Dim f = Main().MDIChildToriSaki
                      f.Button_Add.PerformClick()
                      f.TextBox_Kaisya_F.Text = name
                      f.TextBox_Kaisya_Furi.Text = furi
                      f.TextBox_K_Tel1.Text = tel
                      f.CheckBox_Moto_Uke.Checked = True
                      Dim code = f.TextBox_Torihiki_Code.Text
                      f.Button_Save.PerformClick()
                      ' The list opens on the ア tab: the customer is shown under its own kana.
                      f.TabControl_Sel.SelectedTab = f.TabControl_Sel.TabPages.Cast(Of TabPage)().First(Function(t) t.Text = furi.Substring(0, 1))
                      GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TabControl_Sel, New Object() {EventArgs.Empty})
                      Return code
                  End Function)
    End Function

    ' Own prices of the customer or site on screen: 「単価Aから商品作成」 copies the type-A products, each given
    ' (name, work, sales price[, "" to clear the day class]) is edited in the grid (Enter ends the row), 「単価登録」.
    Private Shared Sub SetPrices(ByVal copy As Button, ByVal grid As Object, ByVal save As Button, ByVal ParamArray prices As String()())
        Click(copy)
        Dim rows As DataGridViewRowCollection = grid.Rows
        For Each price In prices
            For Each r As DataGridViewRow In rows
                If CStr(r.Cells("SYOHIN_NAME").Value) = price(0) AndAlso CStr(r.Cells("SAGYO_NAME").Value) = price(1) Then
                    grid.CurrentCell = r.Cells("MONEY_URI")
                    r.Cells("MONEY_URI").Value = CInt(price(2))
                    If price.Length > 3 Then r.Cells("DAY_CLASS").Value = DBNull.Value
                    grid.CurrentCell = rows((r.Index + 1) Mod rows.Count).Cells("MONEY_URI")
                End If
            Next
        Next
        save.PerformClick()
    End Sub

    ' A site of the customer entered through 台帳›現場 (社名 picked in the customer selection); returns its code.
    Private Shared Function AddSite(ByVal customerCode As String, ByVal name As String, ByVal address As String) As String
        Return UI(Function()
                      Main().ToolStripMenuItem3.PerformClick()
                      Dim f = Main().MDIChildGenba
                      f.Button_Add.PerformClick()
                      f.Button_Kaisya.PerformClick()
                      Dim sel = Application.OpenForms.OfType(Of Form_N_Torihiki_Sel)().Last(Function(x) x.Visible)
                      DoubleClickRow(sel, sel.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", 0, customerCode)
                      f.TextBox_Genba_Name.Text = name
                      f.ComboBox_Tantou1.Text = "鈴木"
                      f.TextBox_Jyusho1.Text = address
                      Dim code = f.TextBox_Genba_Code.Text
                      f.Button_Save.PerformClick()
                      ' The list opens on the ア tab: the site, without furigana, is shown under 全て.
                      f.TabControl_Sel.SelectedTab = f.TabControl_Sel.TabPages.Cast(Of TabPage)().First(Function(t) t.Text = "全て")
                      GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TabControl_Sel, New Object() {EventArgs.Empty})
                      Return code
                  End Function)
    End Function

    ' A staff member (稼動中) entered through 台帳›社員; returns the code.
    Private Shared Function AddStaff(ByVal name As String, ByVal furi As String) As String
        Return UI(Function()
                      Main().社員ToolStripMenuItem.PerformClick()
                      Dim f = Main().MDIChildSyain
                      f.Button_Add.PerformClick()
                      f.ComboBox_Kadou_St.Text = "稼動中"
                      f.TextBox_Name.Text = name
                      f.TextBox_Name_Furi.Text = furi
                      Dim code = f.TextBox_SYain_Code.Text
                      f.Button_Save.PerformClick()
                      Return code
                  End Function)
    End Function

    ' A vehicle entered through 台帳›車両; returns the code.
    Private Shared Function AddCar(ByVal type As String, ByVal number As String) As String
        Return UI(Function()
                      Main().ToolStripMenuItem_Car_Mst.PerformClick()
                      Dim f = Main().MDIChild_Car
                      f.Button_Add.PerformClick()
                      f.ComboBox_Car_Type.Text = type
                      f.TextBox_Car_No.Text = number
                      Dim code = f.TextBox_Car_Code.Text
                      f.Button_Save.PerformClick()
                      Return code
                  End Function)
    End Function

    ' A new schedule through 日程表 「追加」 on the day: customer and site from their selection lists, day class, the
    ' work items (category, name, work) double-clicked in the product list; each (work, staff) through the staff
    ' selection on a free slot of that work item, the vehicle through the vehicle selection; 「保存」. Returns its code.
    Private Shared Function AddSchedule(ByVal day As Date, ByVal customerCode As String, ByVal siteCode As String, ByVal dayClass As String,
                                        ByVal items As String()(), ByVal staff As String()(), ByVal carCode As String) As String
        Return UI(Function()
                      Main().日程表ToolStripMenuItem.PerformClick()
                      Dim list = Main().MDIChildNitei
                      list.MonthCalendar_Nit.SetDate(day)
                      list.Button_Data_Add.PerformClick()
                      Dim f = NSub()
                      f.Button_Kaisya.PerformClick()
                      Dim tsel = Main().MDIChild_Torihiki_Sel
                      DoubleClickRow(tsel, tsel.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", 0, customerCode)
                      f.Button_Genba.PerformClick()
                      Dim gsel = Main().MDIChild_Genba_Sel
                      DoubleClickRow(gsel, gsel.DataGridView_Gen, "DataGridView_Gen_CellMouseDoubleClick", "GENBACODE", siteCode)
                      f.ComboBox_Day_Class.Text = dayClass
                      For Each item In items
                          f.TabControl_Yotei_Sel.SelectedTab = f.TabControl_Yotei_Sel.TabPages.Cast(Of TabPage)().First(Function(t) t.Text = item(0))
                          Dim g = f.DataGridView_Main
                          Dim row = g.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells("SYOHIN_NAME").Value) = item(1) AndAlso CStr(x.Cells("SAGYO_NAME").Value) = item(2))
                          Invoke(f, "DataGridView_Main_CellDoubleClick", g, New DataGridViewCellEventArgs(0, row.Index))
                      Next
                      For Each pair In staff
                          SelectItem(f, pair(0))
                          Application.DoEvents() ' the work items are painted, which enables their assignment slots
                          Dim slots = {f.TextBox_Yotei_sCode1, f.TextBox_Yotei_sCode2, f.TextBox_Yotei_sCode3, f.TextBox_Yotei_sCode4, f.TextBox_Yotei_sCode5, f.TextBox_Yotei_sCode6}
                          Dim buttons = {f.Button_Yotei_S1_Cls, f.Button_Yotei_S2_Cls, f.Button_Yotei_S3_Cls, f.Button_Yotei_S4_Cls, f.Button_Yotei_S5_Cls, f.Button_Yotei_S6_Cls}
                          buttons(Array.FindIndex(slots, Function(t) t.Text = "")).PerformClick()
                          Dim ssel = Main().MDIChild_Syain_Sel
                          DoubleClickRow(ssel, ssel.DataGridView_Sya_List, "DataGridView1_CellMouseDoubleClick", "SYAIN_CODE", pair(1))
                      Next
                      SelectItem(f, "運搬")
                      f.Button_Yotei_C_Cls.PerformClick()
                      Dim csel = Main().MDIChild_Car_Sel
                      DoubleClickRow(csel, csel.DataGridView_CarSel, "DataGridView_CarSel_CellMouseDoubleClick", "CAR_CODE", carCode)
                      Dim code = f.TextBox_N_NITEI_CODE.Text
                      f.Button_Data_Write.PerformClick()
                      Return code
                  End Function)
    End Function

    ' Opens the saved schedule from 日程表: its row, then 「変更」.
    Private Shared Function Open(ByVal code As String) As Form_NITEI_Sub
        Return UI(Function()
                      Main().日程表ToolStripMenuItem.PerformClick()
                      Dim list = Main().MDIChildNitei
                      list.BindingSource_NITEI_MST.Position = list.BindingSource_NITEI_MST.Find("NITEI_CODE", code)
                      list.Button_Data_Cng.PerformClick()
                      Application.DoEvents()
                      Return NSub()
                  End Function)
    End Function

    ' Clicks the planned work item of that work in the 予定 grid.
    Private Shared Sub SelectItem(ByVal f As Form_NITEI_Sub, ByVal work As String)
        f.TabControl_Sel_Mode.SelectedIndex = 0
        Dim g = f.DataGridView_S_Yotei
        Dim row = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("NYS_SAGYO_NAME").Value) = work)
        g.CurrentCell = row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
    End Sub

    ' Double-clicks the row whose given cell holds the value, as the mouse does (the row becomes current first).
    Private Shared Sub DoubleClickRow(ByVal form As Form, ByVal grid As Object, ByVal handler As String, ByVal column As Object, ByVal value As String)
        Dim rows As DataGridViewRowCollection = grid.Rows
        Dim row = rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value) = value)
        grid.CurrentCell = row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Invoke(form, handler, grid, New DataGridViewCellMouseEventArgs(0, row.Index, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)))
    End Sub

    Private Shared Sub Invoke(ByVal target As Object, ByVal method As String, ByVal ParamArray args As Object())
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Sub

End Class
