Imports System.Reflection
Imports PRIVIVEX

' Jobs of the schedule detail 日程詳細 (Form_NITEI_Sub) and its selection dialogs: loading, customer and site,
' work items, vehicles, staff, equipment and subcontractors, 保存.
Public Class NiteiSubTests

    Private Shared ReadOnly Day As Date = #5/11/2026#
    Private Shared ReadOnly Yy As String = Now.ToString("yy")

    Private Shared Function Main() As Form_Main
        Return PRIVIVEX.My.MyProject.Forms.Form_Main
    End Function

    ' My.Forms holds its instances per thread: the program's are those of the UI thread.
    Private Shared Function Detail() As Form_NITEI_Sub
        Return UI(Function() Main().MDIChild_N_Sub)
    End Function

    ' Calls a handler of a form as the event would (for controls whose PerformClick is refused while hidden or
    ' disabled, and for grid double-clicks).
    Private Shared Sub Handler(ByVal target As Object, ByVal name As String, ByVal ParamArray args As Object())
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Private Shared Function RowOf(ByVal grid As DataGridView, ByVal column As String, ByVal value As String) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value) = value).Index
    End Function

    ' A left double-click on the row of a selection dialog's grid (its first click makes the row the current one).
    Private Shared Sub Pick(ByVal form As Form, ByVal grid As DataGridView, ByVal name As String, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Handler(form, name, grid, New DataGridViewCellMouseEventArgs(0, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)))
    End Sub

    ' A right click on the control, as the window system tells it (WM_CONTEXTMENU): its context menu opens for it.
    Private Shared Sub RightClick(ByVal c As Control)
        Dim p = c.PointToScreen(New Drawing.Point(5, 30))
        Dim args As Object() = {Message.Create(c.Handle, &H7B, c.Handle, New IntPtr((p.Y << 16) Or (p.X And &HFFFF)))}
        c.GetType().GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, args)
    End Sub

    ' The back colour that the grid's CellFormatting gives the row's first cell when it is drawn.
    Private Shared Function Painted(ByVal grid As DataGridView, ByVal row As Integer) As String
        Dim e As New DataGridViewCellFormattingEventArgs(0, row, grid.Rows(row).Cells(0).Value, GetType(String), New DataGridViewCellStyle With {.BackColor = Drawing.Color.White})
        grid.GetType().GetMethod("OnCellFormatting", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {e})
        Return e.CellStyle.BackColor.Name
    End Function

    Private Shared Function Cells(ByVal grid As DataGridView, ByVal column As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) If(IsDBNull(r.Cells(column).Value), "", CStr(r.Cells(column).Value))).ToArray()
    End Function

    Private Shared Function Column(ByVal sql As String) As String()
        Return Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) If(IsDBNull(r(0)), "", CStr(r(0)))).ToArray()
    End Function

    ' The records a schedule needs, entered through the program's screens: day classes (初期›管理ステータス), type-A
    ' products marked for the schedule (初期›商品管理), customers (台帳›取引先), sites (台帳›現場), staff (台帳›社員) and
    ' vehicles (台帳›車両).
    Private Shared Sub Setup()
        StartMain()
        UI(Sub()
               Main().ToolStripMenuItem_Status.PerformClick()
               Dim st = Main().MDIChild_St
               For Each d In {"平日|08:00|17:00", "夜間|20:00|23:00"}
                   Dim p = d.Split("|"c)
                   st.Button_Add.PerformClick()
                   TypeInto(st.TextBox_Class_S, p(0))
                   TypeInto(st.ComboBox_Start_Time, p(1))
                   TypeInto(st.ComboBox_End_Time, p(2))
                   st.Button_Save.PerformClick()
               Next
               Main().ToolStripMenuItem_Syohin.PerformClick()
               Dim sh = Main().MDIChild_Syohin
               For Each d In {"車両|2tトラック|運搬", "車両|4tトラック|運搬", "社員|作業員|搬出"}
                   Dim p = d.Split("|"c)
                   sh.TabControl_TYPE.SelectedIndex = 0
                   sh.TabControl_Sel.SelectedTab = sh.TabControl_Sel.TabPages.Cast(Of TabPage)().First(Function(t) t.Text = p(0))
                   sh.Button_Add.PerformClick()
                   sh.ComboBox_SYOHIN_NAME.Text = p(1)
                   sh.ComboBox_SAGYO_NAME.Text = p(2)
                   sh.CheckBox_Yotei_Flg.Checked = True
                   sh.Button_Save.PerformClick()
               Next
               Main().取引先ToolStripMenuItem.PerformClick()
               Dim tk = Main().MDIChildToriSaki
               For Each d In {"山田建設|ヤマダケンセツ|03-1111-1111|1|0", "佐藤工業|サトウコウギョウ|03-2222-2222|0|1"}
                   Dim p = d.Split("|"c)
                   tk.Button_Add.PerformClick()
                   tk.TextBox_Kaisya_F.Text = p(0)
                   tk.TextBox_Kaisya_Furi.Text = p(1)
                   tk.TextBox_K_Tel1.Text = p(2)
                   tk.CheckBox_Moto_Uke.Checked = p(3) = "1"
                   tk.CheckBox_Sita_Uke.Checked = p(4) = "1"
                   tk.Button_Save.PerformClick()
               Next
               Main().ToolStripMenuItem3.PerformClick()
               Dim g = Main().MDIChildGenba
               For Each d In {"本社ビル|ホンシャビル|東京都千代田区1-1", "青葉倉庫|アオバソウコ|横浜市青葉区2-2"}
                   Dim p = d.Split("|"c)
                   g.Button_Add.PerformClick()
                   g.Button_Kaisya.PerformClick()
                   Dim sel = Application.OpenForms.OfType(Of Form_N_Torihiki_Sel)().Last(Function(f) f.Visible)
                   Pick(sel, sel.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", RowOf(sel.DataGridView_Torihiki, "DataGridViewTextBoxColumn2", "山田建設"))
                   g.TextBox_Genba_Name.Text = p(0)
                   g.TextBox14.Text = p(1)
                   g.TextBox_Jyusho1.Text = p(2)
                   g.ComboBox_Tantou1.Text = "田中"
                   g.Button_Save.PerformClick()
               Next
               Main().社員ToolStripMenuItem.PerformClick()
               Dim sy = Main().MDIChildSyain
               For Each d In {"山田太郎|ヤマダタロウ", "佐藤花子|サトウハナコ"}
                   Dim p = d.Split("|"c)
                   sy.Button_Add.PerformClick()
                   sy.ComboBox_Kadou_St.Text = "稼動中"
                   sy.TextBox_Name.Text = p(0)
                   sy.TextBox_Name_Furi.Text = p(1)
                   sy.Button_Save.PerformClick()
               Next
               Main().ToolStripMenuItem_Car_Mst.PerformClick()
               Dim car = Main().MDIChild_Car
               For Each d In {"2tトラック|品川100あ1111", "2tトラック|品川100あ2222", "4tトラック|品川100い3333"}
                   Dim p = d.Split("|"c)
                   car.Button_Add.PerformClick()
                   TypeInto(car.ComboBox_Car_Type, p(0))
                   TypeInto(car.TextBox_Car_No, p(1))
                   car.Button_Save.PerformClick()
               Next
           End Sub)
        Messages.Clear()
    End Sub

    ' 環境設定 with 備品 and 下請 in use, and two pieces of movable equipment (移動品) entered through 台帳›備品.
    Private Shared Sub EquipmentAndSubcontractorsInUse()
        UI(Sub()
               Main().環境設定ToolStripMenuItem.PerformClick()
               Dim js = Application.OpenForms.OfType(Of Form_J_SET)().Last()
               js.F_SET_TabControl.SelectedTab = js.システム
               js.CheckBox_USE_Bihin.Checked = True
               js.CheckBox_USE_Sitauke.Checked = True
               js.ValidateChildren()
               js.Button4.PerformClick()
               Main().ToolStripMenuItem4.PerformClick()
               Dim eq = Main().MDIChild_Bihin
               For n = 1 To 2
                   eq.Button_Add.PerformClick()
                   TypeInto(eq.ComboBox_Bihin_Type, "移動品")
                   TypeInto(eq.ComboBox_Bihin_Name, "足場")
                   TypeInto(eq.TextBox_Bihin_No, "A-" & n)
                   eq.Button_Save.PerformClick()
               Next
           End Sub)
        Messages.Clear()
    End Sub

    ' 日程表 on the day, 「新規追加」.
    Private Shared Function NewSchedule() As Form_NITEI_Sub
        Return UI(Function()
                      Main().日程表ToolStripMenuItem.PerformClick()
                      Main().MDIChildNitei.MonthCalendar_Nit.SetDate(Day)
                      Main().MDIChildNitei.Button_Data_Add.PerformClick()
                      Return Main().MDIChild_N_Sub
                  End Function)
    End Function

    ' 社名/事業所 → the customer double-clicked in the selection; 現場名 → the site double-clicked; the day class.
    Private Shared Sub Head(ByVal f As Form_NITEI_Sub, ByVal customer As String, ByVal site As String, ByVal dayClass As String)
        UI(Sub()
               f.Button_Kaisya.PerformClick()
               Dim ts = Main().MDIChild_Torihiki_Sel
               Pick(ts, ts.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", RowOf(ts.DataGridView_Torihiki, "DataGridViewTextBoxColumn2", customer))
               f.Button_Genba.PerformClick()
               Dim gs = Main().MDIChild_Genba_Sel
               Pick(gs, gs.DataGridView_Gen, "DataGridView_Gen_CellMouseDoubleClick", RowOf(gs.DataGridView_Gen, "GENBANAME", site))
               f.ComboBox_Day_Class.Text = dayClass
           End Sub)
    End Sub

    ' The product of the category tab double-clicked in the product list: a new work item, made the current one. The
    ' items' grid is drawn again, as on screen (its Paint handler counts the planned vehicles and staff).
    Private Shared Sub AddItem(ByVal f As Form_NITEI_Sub, ByVal category As String, ByVal product As String)
        UI(Sub()
               f.TabControl_Yotei_Sel.SelectedTab = f.TabControl_Yotei_Sel.TabPages.Cast(Of TabPage)().First(Function(t) t.Text = category)
               Handler(f, "DataGridView_Main_CellDoubleClick", f.DataGridView_Main, New DataGridViewCellEventArgs(0, RowOf(f.DataGridView_Main, "SYOHIN_NAME", product)))
               f.DataGridView_S_Yotei.Refresh()
           End Sub)
    End Sub

    ' The work item's 車両 slot clicked (the vehicle selection opens), the vehicle double-clicked there.
    Private Shared Sub AssignCar(ByVal f As Form_NITEI_Sub, ByVal item As Integer, ByVal car As String)
        UI(Sub()
               f.BindingSource_N_SYOHIN.Position = item
               Handler(f, "Button_Yotei_C_Cls_Click", f.Button_Yotei_C_Cls, EventArgs.Empty)
               Dim cs = Main().MDIChild_Car_Sel
               Pick(cs, cs.DataGridView_CarSel, "DataGridView_CarSel_CellMouseDoubleClick", RowOf(cs.DataGridView_CarSel, "CAR_CODE", car))
           End Sub)
    End Sub

    ' The work item's 管理1 slot clicked (the staff selection opens), the staff member double-clicked there.
    Private Shared Sub AssignStaff(ByVal f As Form_NITEI_Sub, ByVal item As Integer, ByVal staff As String)
        UI(Sub()
               f.BindingSource_N_SYOHIN.Position = item
               Handler(f, "Button_Yotei_S1_Cls_Click", f.Button_Yotei_S1_Cls, EventArgs.Empty)
               Dim ss = Main().MDIChild_Syain_Sel
               Pick(ss, ss.DataGridView_Sya_List, "DataGridView1_CellMouseDoubleClick", RowOf(ss.DataGridView_Sya_List, "SYAIN_CODE", staff))
           End Sub)
    End Sub

    ' A saved schedule of 山田建設 at 本社ビル: a 2tトラック item with C{yy}0001 and S{yy}0001.
    Private Shared Function SavedSchedule() As String
        Dim f = NewSchedule()
        Head(f, "山田建設", "本社ビル", "平日")
        AddItem(f, "車両", "2tトラック")
        AssignCar(f, 0, Serial_Make("C", 1))
        AssignStaff(f, 0, Serial_Make("S", 1))
        Dim code = UI(Function() f.TextBox_N_NITEI_CODE.Text)
        UI(Sub() f.Button_Data_Write.PerformClick())
        Messages.Clear()
        Return code
    End Function

    ' 「新規追加」 opens the detail on the calendar's day with the next schedule code, the customer choice open and
    ' the work areas shut until customer, site and day class are set; it makes the day's free rows of every vehicle and
    ' staff member for each day class. 「変更」 of a saved schedule loads it with its work item and assignments, the
    ' customer and site fixed.
    <Fact>
    Public Sub NewAndSavedSchedulesLoad()
        Setup()
        Dim f = NewSchedule()
        Assert.Equal({"N" & Yy & "0001", "2026/05/11", "-日程詳細-[追加]　予定"}, UI(Function() {f.TextBox_N_NITEI_CODE.Text, f.TextBox_N_Set_Day.Text, f.Text}))
        Assert.Equal({True, False, False}, UI(Function() {f.Button_Kaisya.Enabled, f.GroupBox_Sagyo.Enabled, f.TabControl_Sel_Mode.Enabled}))
        Assert.Equal({"", "平日", "夜間"}, UI(Function() f.ComboBox_Day_Class.Items.Cast(Of String)().ToArray()))
        Assert.Equal(6, Query("SELECT * FROM J_CAR_YOTEI WHERE SET_DAY='2026/05/11' AND SY_YOTEI_FLG1 AND NITEI_CODE IS NULL").Rows.Count)
        Assert.Equal({"S" & Yy & "0001|夜間", "S" & Yy & "0001|平日", "S" & Yy & "0002|夜間", "S" & Yy & "0002|平日"},
                     Column("SELECT SYAIN_CODE || '|' || SY_DAY_CLASS FROM J_SYAIN_YOTEI WHERE SET_DAY='2026/05/11' ORDER BY 1"))
        UI(Sub() f.Button_Data_Cancel.PerformClick())

        Dim code = SavedSchedule()
        UI(Sub() Main().N_Yotei_SEL_Open("日程", "変更", code, ""))
        f = Detail()
        Assert.Equal({code, "2026/05/11", "山田建設", "本社ビル", "平日", "08:00", "17:00", "-日程詳細-[変更]　車両"},
                     UI(Function() {f.TextBox_N_NITEI_CODE.Text, f.TextBox_N_Set_Day.Text, f.TextBox_Kaisya_Name.Text, f.ComboBox_Genba_Name.Text, f.ComboBox_Day_Class.Text, f.ComboBox_Start_Time.Text, f.ComboBox_End_Time.Text, f.Text}))
        Assert.Equal({"2tトラック"}, UI(Function() Cells(f.DataGridView_S_Yotei, "NYS_SYOHIN_NAME")))
        Assert.Equal({Serial_Make("C", 1), "山田太郎"}, UI(Function() {f.TextBox_Yotei_cCode.Text, f.TextBox_Yotei_sName1.Text}))
        Assert.Equal({Serial_Make("C", 1)}, UI(Function() Cells(f.DataGridView_Car, "YC_CAR_CODE")))
        Assert.Equal({"山田太郎"}, UI(Function() Cells(f.DataGridView_Sya, "SYAIN_NAME")))
        Assert.Equal({False, False}, UI(Function() {f.Button_Kaisya.Enabled, f.ComboBox_Genba_Name.Enabled}))
        Assert.Empty(Messages)
        ' Opening it again makes no second set of free rows.
        Assert.Equal(6 + 1, Query("SELECT * FROM J_CAR_YOTEI WHERE SET_DAY='2026/05/11'").Rows.Count)
    End Sub

    ' The job code's own filter of the equipment, parts and other-charge grids keeps this schedule's current rows:
    ' an empty day class stands for any class, as in the other filters, and rows of a deleted schedule (DIVISION_FLG
    ' 9) stay out whatever their serial.
    <Fact>
    Public Sub TheJobCodeFilterKeepsThisSchedulesCurrentRows()
        StartMain()
        Dim f = NewSchedule()
        Dim shown = UI(Function()
                           Dim code = f.TextBox_N_NITEI_CODE.Text
                           For Each t As DataTable In {f.PriviVexDataSet1.J_BIHIN_MOVE, f.PriviVexDataSet1.N_BUAI, f.PriviVexDataSet1.N_OTHER}
                               For Each division In {"0", "9"}
                                   Dim r = t.NewRow()
                                   r("HISTORY_FLG") = "0" : r("DIVISION_FLG") = division : r("SET_DAY") = "2026/05/11"
                                   For Each col In {"USER_CODE", "BUAI_SERIAL", "NOTHER_SERIAL"}
                                       If t.Columns.Contains(col) Then r(col) = code & If(col = "USER_CODE", "", "_01")
                                   Next
                                   If t.Columns.Contains("DAY_CLASS") Then r("DAY_CLASS") = "平日"
                                   t.Rows.Add(r)
                               Next
                           Next
                           Handler(f, "TextBox_NITEI_CODE_TextChanged1", f.TextBox_N_NITEI_CODE, EventArgs.Empty)
                           Return {f.ComboBox_Day_Class.Text, f.BindingSource_B_Move.Count, f.BindingSource_N_BUAI.Count, f.BindingSource_N_Other.Count}
                       End Function)
        Assert.Equal(New Object() {"", 1, 1, 1}, shown)
    End Sub

    ' 社名/事業所 lists only the customers who place orders (元請); the one double-clicked is set; 現場名 lists that
    ' customer's sites and the one double-clicked brings its code, name and address; 日程クリア clears the site. A site
    ' name chosen from the customer's earlier schedules that is no registered site fills the schedule from the latest
    ' of them: contact, address, day class, times and its work items.
    <Fact>
    Public Sub CustomerAndSiteComeFromTheirDialogs()
        Setup()
        Dim f = NewSchedule()
        UI(Sub() f.Button_Kaisya.PerformClick())
        Dim ts = UI(Function() Main().MDIChild_Torihiki_Sel)
        Assert.Equal({"山田建設"}, UI(Function() Cells(ts.DataGridView_Torihiki, "DataGridViewTextBoxColumn2")))
        UI(Sub() Pick(ts, ts.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", 0))
        Assert.Equal({"T" & Yy & "0001", "山田建設", "True", "False"}, UI(Function() {f.TextBox_N_Torihiki_Code.Text, f.TextBox_Kaisya_Name.Text, CStr(f.Button_Genba.Enabled), CStr(ts.Visible)}))
        UI(Sub() f.Button_Genba.PerformClick())
        Dim gs = UI(Function() Main().MDIChild_Genba_Sel)
        Assert.Equal({"青葉倉庫", "本社ビル"}, UI(Function() Cells(gs.DataGridView_Gen, "GENBANAME")))
        UI(Sub() Pick(gs, gs.DataGridView_Gen, "DataGridView_Gen_CellMouseDoubleClick", 0))
        Assert.Equal({"G" & Yy & "0002", "青葉倉庫", "横浜市青葉区2-2", "田中"}, UI(Function() {f.TextBox_N_Genba_Code.Text, f.ComboBox_Genba_Name.Text, f.TextBox_Jyusyo.Text, f.ComboBox_Tantou1.Text}))
        UI(Sub()
               f.Button_Genba.PerformClick()
               gs.Button_N_CLR.PerformClick()
           End Sub)
        Assert.Equal({"", ""}, UI(Function() {f.TextBox_N_Genba_Code.Text, f.ComboBox_Genba_Name.Text}))

        ' A schedule at a site that is not registered, its name typed in.
        UI(Sub()
               f.ComboBox_Genba_Name.Text = "臨時現場"
               f.ComboBox_Day_Class.Text = "夜間"
               f.ComboBox_Tantou1.Text = "鈴木"
               f.TextBox_Jyusyo.Text = "大阪市北区3-3"
           End Sub)
        AddItem(f, "車両", "4tトラック")
        UI(Sub() f.Button_Data_Write.PerformClick())
        Messages.Clear()
        f = NewSchedule()
        UI(Sub()
               f.Button_Kaisya.PerformClick()
               Pick(ts, ts.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", 0)
           End Sub)
        Assert.Equal({"", "臨時現場"}, UI(Function() f.ComboBox_Genba_Name.Items.Cast(Of String)().ToArray()))
        UI(Sub() f.ComboBox_Genba_Name.SelectedIndex = 1)
        Assert.Equal({"前回2026/05/11日の日程から補充しました！"}, Messages.ToArray())
        Assert.Equal({"", "鈴木", "大阪市北区3-3", "夜間", "20:00", "23:00"}, UI(Function() {f.TextBox_N_Genba_Code.Text, f.ComboBox_Tantou1.Text, f.TextBox_Jyusyo.Text, f.ComboBox_Day_Class.Text, f.ComboBox_Start_Time.Text, f.ComboBox_End_Time.Text}))
        Assert.Equal({"4tトラック"}, UI(Function() Cells(f.DataGridView_S_Yotei, "NYS_SYOHIN_NAME")))
        Assert.Equal({"N" & Yy & "0002"}, UI(Function() Cells(f.DataGridView_S_Yotei, "NYS_NITEI_CODE")))
    End Sub

    ' A double-clicked product becomes a work item with the counts of its category (a vehicle item one vehicle
    ' and one person, a staff item one person), and the planned totals follow; an item outside the product list needs
    ' its category (and is added on confirmation); an item with a vehicle set is not removed, another is on
    ' confirmation; 保存 writes the items.
    <Fact>
    Public Sub WorkItemsArePlannedCountedAndRemoved()
        Setup()
        Dim f = NewSchedule()
        Head(f, "山田建設", "本社ビル", "平日")
        AddItem(f, "車両", "2tトラック")
        AddItem(f, "社員", "作業員")
        Assert.Equal({"1|1|0", "0|1|0"}, UI(Function() f.DataGridView_S_Yotei.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("NYS_SYASU").Value & "|" & r.Cells("NYS_NINZU").Value & "|" & r.Cells("NYS_KOSU").Value).ToArray()))
        Assert.Equal({"1", "2", "0", "0"}, UI(Function() {f.TextBox_Car_Cnt.Text, f.TextBox_Ninzu.Text, f.TextBox_Set_Car.Text, f.TextBox_Set_Ninzu.Text}))
        Assert.Equal(Drawing.Color.LightPink, UI(Function() f.TextBox_Set_Ninzu.BackColor))

        UI(Sub()
               f.TextBox_S_ADD_Syohin.Text = "清掃"
               f.Button_S_ADD.PerformClick()
           End Sub)
        Assert.Equal({"管理用の分類は必須です、選択に無い場合は作成して下さい。" & vbNewLine & "処理を中止ます！"}, Messages.ToArray())
        Messages.Clear()
        UI(Sub()
               f.ComboBox_S_ADD_Bunrui.Text = "社員"
               f.Button_S_ADD.PerformClick()
           End Sub)
        Assert.Equal({"通常商品以外の予定を追加します、よろしいですか？"}, Messages.ToArray())
        Assert.Equal({"SO" & Yy & "0001|2tトラック", "SO" & Yy & "0003|作業員", "9999|清掃"}, UI(Function() f.DataGridView_S_Yotei.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("NYS_SYOHIN_CODE").Value & "|" & r.Cells("NYS_SYOHIN_NAME").Value).ToArray()))
        UI(Sub() f.DataGridView_S_Yotei.Refresh())
        Assert.Equal("3", UI(Function() f.TextBox_Ninzu.Text))

        AssignCar(f, 0, Serial_Make("C", 1))
        Messages.Clear()
        Dim rightClick = Sub(row As Integer) UI(Sub() Handler(f, "DataGridView_S_Yotei_CellMouseClick", f.DataGridView_S_Yotei, New DataGridViewCellMouseEventArgs(1, row, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0))))
        rightClick(0)
        Assert.Equal({"[車両]が設定されています。" & vbCrLf & "先に削除をお願いします！"}, Messages.ToArray())
        Messages.Clear()
        UI(Sub() f.BindingSource_N_SYOHIN.Position = 0)
        rightClick(2)
        Assert.Equal({"社員(清掃)を作業予定から外します。"}, Messages.ToArray())
        Assert.Equal({"2tトラック", "作業員"}, UI(Function() Cells(f.DataGridView_S_Yotei, "NYS_SYOHIN_NAME")))
        UI(Sub() f.Button_Data_Write.PerformClick())
        Assert.Equal({"N" & Yy & "0001|車両|2tトラック|運搬|1|1|" & Serial_Make("C", 1), "N" & Yy & "0001|社員|作業員|搬出|0|1|"},
                     Column("SELECT NITEI_CODE || '|' || OYA || '|' || SYOHIN_NAME || '|' || SAGYO_NAME || '|' || SYASU || '|' || NINZU || '|' || IFNULL(CAR_CODE, '') FROM N_SYOHIN ORDER BY ID"))
    End Sub

    ' A work item's 車両 slot opens the vehicle selection on the schedule's day and day class and the item's
    ' vehicle type, listing the vehicles of that type; the one double-clicked fills the slot and joins the 車両 list;
    ' the same vehicle for a second item, or a vehicle of another type, is refused with its message; a filled slot
    ' clicked again releases its vehicle; 保存 writes the vehicle's row of the schedule.
    <Fact>
    Public Sub VehiclesAreAssignedFromTheDaysList()
        Setup()
        Dim f = NewSchedule()
        Head(f, "山田建設", "本社ビル", "平日")
        AddItem(f, "車両", "2tトラック")
        AddItem(f, "車両", "2tトラック")
        Dim c1 = Serial_Make("C", 1), c2 = Serial_Make("C", 2), c3 = Serial_Make("C", 3)
        UI(Sub()
               f.BindingSource_N_SYOHIN.Position = 0
               Handler(f, "Button_Yotei_C_Cls_Click", f.Button_Yotei_C_Cls, EventArgs.Empty)
           End Sub)
        Dim cs = UI(Function() Main().MDIChild_Car_Sel)
        Assert.Equal({"2026/05/11", "平日", "2tトラック"}, UI(Function() {cs.DateTimePicker1.Value.ToString("yyyy/MM/dd"), cs.ComboBox_Day_Class.Text, cs.ComboBox_C_Type_Sel.Text}))
        Assert.Equal({c1, c2}, UI(Function() Cells(cs.DataGridView_CarSel, "CAR_CODE")))
        UI(Sub() Pick(cs, cs.DataGridView_CarSel, "DataGridView_CarSel_CellMouseDoubleClick", 0))
        Assert.Equal({c1, "品川100あ1111", "False"}, UI(Function() {f.TextBox_Yotei_cCode.Text, f.TextBox_Yotei_cName.Text, CStr(cs.Visible)}))
        Assert.Equal({c1}, UI(Function() Cells(f.DataGridView_Car, "YC_CAR_CODE")))

        AssignCar(f, 1, c1)
        Assert.Equal({"既に同じ車両がこの現場に設定済みです"}, Messages.ToArray())
        Messages.Clear()
        UI(Sub()
               cs.ComboBox_C_Type_Sel.Text = "4tトラック"
               Pick(cs, cs.DataGridView_CarSel, "DataGridView_CarSel_CellMouseDoubleClick", RowOf(cs.DataGridView_CarSel, "CAR_CODE", c3))
           End Sub)
        Assert.Equal({"車両の種類が違います！(2tトラック|4tトラック)"}, Messages.ToArray())
        Messages.Clear()
        UI(Sub()
               cs.ComboBox_C_Type_Sel.Text = "2tトラック"
               Pick(cs, cs.DataGridView_CarSel, "DataGridView_CarSel_CellMouseDoubleClick", RowOf(cs.DataGridView_CarSel, "CAR_CODE", c2))
           End Sub)
        Assert.Equal({c1, c2}, UI(Function() Cells(f.DataGridView_Car, "YC_CAR_CODE")))

        UI(Sub()
               f.BindingSource_N_SYOHIN.Position = 1
               Handler(f, "Button_Yotei_C_Cls_Click", f.Button_Yotei_C_Cls, EventArgs.Empty)
           End Sub)
        Assert.Equal({"", c1}, UI(Function() {f.TextBox_Yotei_cCode.Text, CStr(f.DataGridView_S_Yotei.Rows(0).Cells("CAR_CODE").Value)}))
        Assert.Equal({c1}, UI(Function() Cells(f.DataGridView_Car, "YC_CAR_CODE")))
        UI(Sub() f.Button_Data_Write.PerformClick())
        Dim site = Column("SELECT GENBA_CODE FROM T_GENBA WHERE GENBA_NAME='本社ビル'").Single()
        Assert.Equal({c1 & "|2tトラック|品川100あ1111|N" & Yy & "0001|T" & Yy & "0001|" & site & "|2026/05/11|平日|08:00|17:00"},
                     Column("SELECT CAR_CODE || '|' || CAR_TYPE || '|' || CAR_NO || '|' || NITEI_CODE || '|' || N_TORIHIKI_CODE || '|' || N_GENBA_CODE || '|' || SET_DAY || '|' || SY_DAY_CLASS || '|' || N_TIME_START || '|' || N_TIME_END FROM J_CAR_YOTEI WHERE NITEI_CODE IS NOT NULL"))
        Assert.Empty(Messages.Where(Function(m) m <> "変更データを登録します、よろしいですか？" AndAlso m <> "データ保存終了！"))
    End Sub

    ' A 管理 slot opens the staff selection on the schedule's day and day class, listing the staff of that day;
    ' the one double-clicked fills the first free slot and joins the 社員 list with the work item's product; the same
    ' staff member again is refused; a filled slot clicked again releases its staff member; 保存 writes the rows.
    <Fact>
    Public Sub StaffAreAssignedFromTheDaysList()
        Setup()
        Dim f = NewSchedule()
        Head(f, "山田建設", "本社ビル", "平日")
        AddItem(f, "社員", "作業員")
        Dim s1 = Serial_Make("S", 1), s2 = Serial_Make("S", 2)
        UI(Sub() Handler(f, "Button_Yotei_S1_Cls_Click", f.Button_Yotei_S1_Cls, EventArgs.Empty))
        Dim ss = UI(Function() Main().MDIChild_Syain_Sel)
        Assert.Equal({"2026/05/11", "平日"}, UI(Function() {ss.DateTimePicker1.Value.ToString("yyyy/MM/dd"), ss.ComboBox_Day_Class.Text}))
        Assert.Equal({"佐藤花子", "山田太郎"}, UI(Function() Cells(ss.DataGridView_Sya_List, "SYAIN_NAME")))
        UI(Sub() Pick(ss, ss.DataGridView_Sya_List, "DataGridView1_CellMouseDoubleClick", RowOf(ss.DataGridView_Sya_List, "SYAIN_CODE", s1)))
        Assert.Equal({s1, "山田太郎", "False"}, UI(Function() {f.TextBox_Yotei_sCode1.Text, f.TextBox_Yotei_sName1.Text, CStr(ss.Visible)}))
        UI(Sub()
               Handler(f, "Button_Yotei_S2_Cls_Click", f.Button_Yotei_S2_Cls, EventArgs.Empty)
               Pick(ss, ss.DataGridView_Sya_List, "DataGridView1_CellMouseDoubleClick", RowOf(ss.DataGridView_Sya_List, "SYAIN_CODE", s1))
           End Sub)
        Assert.Equal({"既に同じ社員がこの現場に設定済みです"}, Messages.ToArray())
        Messages.Clear()
        UI(Sub() Pick(ss, ss.DataGridView_Sya_List, "DataGridView1_CellMouseDoubleClick", RowOf(ss.DataGridView_Sya_List, "SYAIN_CODE", s2)))
        Assert.Equal({s2, "佐藤花子"}, UI(Function() {f.TextBox_Yotei_sCode2.Text, f.TextBox_Yotei_sName2.Text}))
        Assert.Equal({"山田太郎", "佐藤花子"}, UI(Function() Cells(f.DataGridView_Sya, "SYAIN_NAME")))
        Assert.Equal("2", UI(Function()
                                 f.DataGridView_S_Yotei.Refresh()
                                 Return f.TextBox_Set_Ninzu.Text
                             End Function))

        UI(Sub() Handler(f, "Button_Yotei_S1_Cls_Click", f.Button_Yotei_S1_Cls, EventArgs.Empty))
        Assert.Equal({"", s2}, UI(Function() {f.TextBox_Yotei_sCode1.Text, f.TextBox_Yotei_sCode2.Text}))
        Assert.Equal({"佐藤花子"}, UI(Function() Cells(f.DataGridView_Sya, "SYAIN_NAME")))
        UI(Sub() f.Button_Data_Write.PerformClick())
        Assert.Equal({s2 & "|佐藤花子|N" & Yy & "0001|2026/05/11|平日|社員|作業員|08:00|17:00"},
                     Column("SELECT SYAIN_CODE || '|' || SYAIN_NAME || '|' || NITEI_CODE || '|' || SET_DAY || '|' || SY_DAY_CLASS || '|' || OYA || '|' || SA_SYOHIN_NAME || '|' || N_TIME_START || '|' || N_TIME_END FROM J_SYAIN_YOTEI WHERE NITEI_CODE IS NOT NULL"))
        Assert.Equal({"|" & s2 & "|佐藤花子"}, Column("SELECT IFNULL(SYAIN_CODE_1, '') || '|' || SYAIN_CODE_2 || '|' || SYAIN_NAME_2 FROM N_SYOHIN"))
    End Sub

    ' With 備品 in use, the 備品 tab's 追加 opens the equipment selection on the schedule's day and day class,
    ' listing the movable equipment of that day; the one double-clicked joins the schedule's equipment, once only;
    ' 予定から外す takes it off on confirmation; 保存 writes the equipment row of the schedule.
    <Fact>
    Public Sub EquipmentIsAssignedFromTheDaysList()
        Setup()
        EquipmentAndSubcontractorsInUse()
        Dim f = NewSchedule()
        Head(f, "山田建設", "本社ビル", "平日")
        AddItem(f, "車両", "2tトラック")
        Dim b1 = Serial_Make("B", 1), b2 = Serial_Make("B", 2)
        UI(Sub()
               f.TabControl_Sel_Mode.SelectedTab = f.備品
               f.Button_Bihin_Add.PerformClick()
           End Sub)
        Dim bs = UI(Function() Main().MDIChild_Bihin_Sel)
        Assert.Equal({"2026/05/11", "平日"}, UI(Function() {bs.DateTimePicker1.Value.ToString("yyyy/MM/dd"), bs.ComboBox_Day_Class.Text}))
        Assert.Equal({b1, b2}, UI(Function() Cells(bs.DataGridView_B_Move, "BI_BIHIN_CODE")))
        UI(Sub() Pick(bs, bs.DataGridView_B_Move, "DataGridView_B_Move_CellMouseDoubleClick", 0))
        Assert.Equal({b1}, UI(Function() Cells(f.DataGridView_B_Move, "BI_BIHIN_CODE")))
        UI(Sub()
               f.Button_Bihin_Add.PerformClick()
               Pick(bs, bs.DataGridView_B_Move, "DataGridView_B_Move_CellMouseDoubleClick", 0)
           End Sub)
        Assert.Equal({"この現場で使用されています！"}, Messages.ToArray())
        Messages.Clear()
        UI(Sub() Pick(bs, bs.DataGridView_B_Move, "DataGridView_B_Move_CellMouseDoubleClick", 1))
        Assert.Equal({b1, b2}, UI(Function() Cells(f.DataGridView_B_Move, "BI_BIHIN_CODE")))
        UI(Sub()
               f.BindingSource_B_Move.Position = 1
               RightClick(f.DataGridView_B_Move)
               f.ToolStripMenuItem3.PerformClick()
           End Sub)
        Assert.Equal({"足場(A-2)を選択から外します。"}, Messages.ToArray())
        Assert.Equal({b1}, UI(Function() Cells(f.DataGridView_B_Move, "BI_BIHIN_CODE")))
        UI(Sub() f.Button_Data_Write.PerformClick())
        Assert.Equal({b1 & "|足場|A-1|2026/05/11|平日|N" & Yy & "0001|N" & Yy & "0001|08:00|17:00"},
                     Column("SELECT BIHIN_CODE || '|' || BIHIN_NAME || '|' || BIHIN_NO || '|' || SET_DAY || '|' || DAY_CLASS || '|' || USER_CODE || '|' || NITEI_CODE || '|' || N_TIME_START || '|' || N_TIME_END FROM J_BIHIN_MOVE WHERE NITEI_CODE IS NOT NULL"))
    End Sub

    ' With 下請 in use, a work item's 下請 slot opens a customer selection of the subcontractors only; the one
    ' double-clicked fills the slot and joins the 下請 list; the filled slot clicked again releases it; 保存 writes the
    ' subcontractor's row of the schedule.
    <Fact>
    Public Sub SubcontractorsAreAssignedFromTheirSelection()
        Setup()
        EquipmentAndSubcontractorsInUse()
        Dim f = NewSchedule()
        Head(f, "山田建設", "本社ビル", "平日")
        AddItem(f, "車両", "2tトラック")
        Dim choose = Sub()
                         UI(Sub() Handler(f, "Button_Yotei_Uke_Click", f.Button_Yotei_Uke, EventArgs.Empty))
                         Dim us = UI(Function() Application.OpenForms.OfType(Of Form_N_Torihiki_Sel)().Last(Function(x) x.Visible))
                         Assert.Equal({"佐藤工業"}, UI(Function() Cells(us.DataGridView_Torihiki, "DataGridViewTextBoxColumn2")))
                         UI(Sub() Pick(us, us.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", 0))
                     End Sub
        choose()
        Assert.Equal({"T" & Yy & "0002", "佐藤工業"}, UI(Function() {f.TextBox_Yotei_Uke_Code.Text, f.TextBox_Yotei_Uke_Name.Text}))
        Assert.Equal({"佐藤工業"}, UI(Function() Cells(f.DataGridView_Sitauke, "YU_UKE_NAME")))
        UI(Sub() Handler(f, "Button_Yotei_Uke_Click", f.Button_Yotei_Uke, EventArgs.Empty))
        Assert.Equal({"", "0"}, UI(Function() {f.TextBox_Yotei_Uke_Code.Text, CStr(f.DataGridView_Sitauke.RowCount)}))
        choose()
        UI(Sub() f.Button_Data_Write.PerformClick())
        Assert.Equal({"N" & Yy & "0001|T" & Yy & "0001|T" & Yy & "0002|佐藤工業|2026/05/11|平日"},
                     Column("SELECT NITEI_CODE || '|' || TORIHIKI_CODE || '|' || UKE_CODE || '|' || UKE_NAME || '|' || SET_DAY || '|' || DAY_CLASS FROM N_SITAUKE"))
        Assert.Equal({"T" & Yy & "0002|佐藤工業"}, Column("SELECT UKE_CODE || '|' || UKE_NAME FROM N_SYOHIN"))
    End Sub

    ' A subcontractor of a work item whose planned start is left empty, worked overnight (20:00 to 07:00): its end counts
    ' 11 hours on to the next day (1 of break, 2 of overtime) and no lateness.
    <Fact>
    Public Sub AnOvernightSubcontractorWithoutPlannedStartEndsOnTheNextDay()
        Setup()
        EquipmentAndSubcontractorsInUse()
        Dim f = NewSchedule()
        Head(f, "山田建設", "本社ビル", "平日")
        AddItem(f, "車両", "2tトラック")
        UI(Sub()
               Handler(f, "Button_Yotei_Uke_Click", f.Button_Yotei_Uke, EventArgs.Empty)
               Dim us = Application.OpenForms.OfType(Of Form_N_Torihiki_Sel)().Last(Function(x) x.Visible)
               Pick(us, us.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", 0)
               f.ComboBox_Yotei_sTime.Text = ""
               f.TabControl_Sel_Mode.SelectedTab = f.下請
               f.ComboBox_Uke_Jitu_Time_Start.Text = "20:00"
               f.ComboBox_Uke_Jitu_Time_End.Text = "07:00"
               Handler(f, "Button_Uke_End_Click", f.Button_Uke_End, EventArgs.Empty)
           End Sub)
        Assert.Equal({"1", "2", "0"}, UI(Function() {f.ComboBox_Uke_JITU_TIME_KYUKEI.Text, f.ComboBox_Uke_Zangyo_Time.Text, f.ComboBox_Uke_Chikoku_Time.Text}))
    End Sub

    ' 保存 lists every required field left empty and writes nothing; filled in, it asks first (Cancel writes
    ' nothing), then writes the schedule with its work items and staff, tells 「データ保存終了！」 and closes; the next
    ' new schedule takes the next code.
    <Fact>
    Public Sub SaveChecksAsksWritesAndCloses()
        Setup()
        Dim f = NewSchedule()
        UI(Sub() f.Button_Data_Write.PerformClick())
        Assert.Equal({"情報に不備が有ります" & vbCrLf & vbCrLf & "取引先が未設定です" & vbCrLf & "現場が未設定です" & vbCrLf & "日付区分が未設定です" & vbCrLf &
                      "開始時間が未設定です" & vbCrLf & "予定作業が未設定です" & vbCrLf & "作業人数が0です" & vbCrLf & vbCrLf & "黄色の必須情報を補充して下さい、保存を中止します！"}, Messages.ToArray())
        Messages.Clear()
        Head(f, "山田建設", "本社ビル", "平日")
        AddItem(f, "社員", "作業員")
        AssignStaff(f, 0, Serial_Make("S", 1))
        Messages.Clear()
        Answers.Enqueue(DialogResult.Cancel)
        UI(Sub() f.Button_Data_Write.PerformClick())
        Assert.Equal({"変更データを登録します、よろしいですか？"}, Messages.ToArray())
        Assert.Equal(0, Query("SELECT * FROM NITEI_MST").Rows.Count)
        Messages.Clear()
        UI(Sub() f.Button_Data_Write.PerformClick())
        Assert.Equal({"変更データを登録します、よろしいですか？", "データ保存終了！"}, Messages.ToArray())
        Assert.True(UI(Function() f.IsDisposed))
        Dim site = Column("SELECT GENBA_CODE FROM T_GENBA WHERE GENBA_NAME='本社ビル'").Single()
        Assert.Equal({"N" & Yy & "0001|2026/05/11|平日|08:00|17:00|T" & Yy & "0001|山田建設|" & site & "|本社ビル|東京都千代田区1-1|田中|1|0|0|0"},
                     Column("SELECT NITEI_CODE || '|' || N_SET_DAY || '|' || N_DAY_CLASS || '|' || N_TIME_START || '|' || N_TIME_END || '|' || N_TORIHIKI_CODE || '|' || TORIHIKI_NAME || '|' || N_GENBA_CODE || '|' || GENBA_NAME || '|' || N_GENBA_JYUSYO || '|' || NG_TANTOU_NAME1 || '|' || N_YOTEI_NINZU_Cnt || '|' || N_YOTEI_CAR_Cnt || '|' || HISTORY_FLG || '|' || DIVISION_FLG FROM NITEI_MST"))
        Assert.Equal({"N" & Yy & "0001|作業員|" & Serial_Make("S", 1) & "|山田太郎"}, Column("SELECT NITEI_CODE || '|' || SYOHIN_NAME || '|' || SYAIN_CODE_1 || '|' || SYAIN_NAME_1 FROM N_SYOHIN"))
        Assert.Equal({Serial_Make("S", 1) & "|N" & Yy & "0001"}, Column("SELECT SYAIN_CODE || '|' || NITEI_CODE FROM J_SYAIN_YOTEI WHERE NITEI_CODE IS NOT NULL"))
        Assert.Equal("N" & Yy & "0002", UI(Function() NewSchedule().TextBox_N_NITEI_CODE.Text))
    End Sub

    ' The vehicle selection shows a vehicle already set on another schedule of the day in cyan, and asks before it is
    ' set again: Cancel leaves it out and the selection open.
    <Fact>
    Public Sub AVehicleBookedElsewhereThatDayAsksFirst()
        Setup()
        SavedSchedule()
        Dim f = NewSchedule()
        Head(f, "山田建設", "青葉倉庫", "平日")
        AddItem(f, "車両", "2tトラック")
        UI(Sub() Handler(f, "Button_Yotei_C_Cls_Click", f.Button_Yotei_C_Cls, EventArgs.Empty))
        Dim cs = UI(Function() Main().MDIChild_Car_Sel)
        Dim c1 = Serial_Make("C", 1)
        Dim booked = UI(Function() cs.DataGridView_CarSel.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("CAR_CODE").Value) = c1 AndAlso Not IsDBNull(r.Cells("TORIHIKI_NAME").Value)).Index)
        Assert.Equal({"Cyan", "White"}, UI(Function() {Painted(cs.DataGridView_CarSel, booked), Painted(cs.DataGridView_CarSel, RowOf(cs.DataGridView_CarSel, "CAR_CODE", Serial_Make("C", 2)))}))
        Answers.Enqueue(DialogResult.Cancel)
        UI(Sub() Pick(cs, cs.DataGridView_CarSel, "DataGridView_CarSel_CellMouseDoubleClick", booked))
        Assert.Equal({"[2tトラック - 品川100あ1111]は" & vbCrLf & "[山田建設]の08:00 ～ 17:00に設定済みです" & vbCrLf & vbCrLf & "作業予定に追加しますか？"}, Messages.ToArray())
        Assert.Equal({"", "True"}, UI(Function() {f.TextBox_Yotei_cCode.Text, CStr(cs.Visible)}))
        Assert.Equal(0, UI(Function() f.DataGridView_Car.RowCount))
    End Sub

End Class
