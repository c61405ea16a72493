Imports PRIVIVEX.PRIVIVEXDataSetTableAdapters
Imports DS = PRIVIVEX.PRIVIVEXDataSet

' Jobs of the schedule list 日程表 (Form_NITEI): browsing a day range, the sub-list checkboxes,
' 保存, 詳細参照, the maps, 新規追加 and 変更. Day classes and customers are entered through
' 管理ステータス and 取引先; the schedules, with their items, assignments and billing lines, are written through the
' TableAdapters' Update, as the detail form's 保存 writes them.
Public Class NiteiTests

    Private Shared Sub Add(ByVal adapter As Object, ByVal table As DataTable, ByVal ParamArray values() As Object)
        Dim row = table.NewRow()
        For i = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        table.Rows.Add(row)
        CallByName(adapter, "Update", CallType.Method, table)
    End Sub

    ' The codes the program makes: a letter, the year's last two digits and a serial (Serial_Make).
    Private Shared Function Code(ByVal letter As String, ByVal n As Integer) As String
        Return letter & Now.ToString("yy") & n.ToString("0000")
    End Function

    Private Shared Function Day(ByVal n As Integer) As String
        Return Today.AddDays(n).ToString("yyyy/MM/dd")
    End Function

    ' Today: schedule 1 (通常, 甲社, two staff planned, one assigned), schedule 2 (夜間, 乙社, site ended and billing
    ' closed) and schedule 4, deleted; tomorrow: schedule 3, without customer or site. Staff and vehicles free or
    ' assigned on those days, the billing line and work item of each schedule, and schedule 1's equipment, other
    ' charge, output line and subcontractor.
    Private Shared Sub Schedules()
        Dim ds As New DS, nitei As New NITEI_MSTTableAdapter
        Add(nitei, ds.NITEI_MST, "NITEI_CODE", Code("N", 1), "N_SET_DAY", Day(0), "N_DAY_CLASS", "通常", "N_TIME_START", "08:00",
            "N_TORIHIKI_CODE", Code("T", 1), "TORIHIKI_NAME", "甲社", "N_GENBA_CODE", "G260001", "GENBA_NAME", "本社ビル",
            "N_GENBA_JYUSYO", "東京都千代田区1-1", "NG_TANTOU_NAME1", "佐藤", "N_YOTEI_NINZU_Cnt", 2, "N_YOTEI_CAR_Cnt", 1,
            "SEIKYU_KINGAKU", 50000, "SIHARAI_KINGAKU", 30000, "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(nitei, ds.NITEI_MST, "NITEI_CODE", Code("N", 2), "N_SET_DAY", Day(0), "N_DAY_CLASS", "夜間", "N_TIME_START", "18:00",
            "N_TORIHIKI_CODE", Code("T", 2), "TORIHIKI_NAME", "乙社", "N_GENBA_CODE", "G260002", "GENBA_NAME", "倉庫",
            "N_SYUGOU_JYUSYO", "新宿駅西口", "SEIKYU_KINGAKU", 20000, "GENBA_END_FLG", True, "TORIHIKI_END_FLG", True,
            "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(nitei, ds.NITEI_MST, "NITEI_CODE", Code("N", 3), "N_SET_DAY", Day(1), "N_DAY_CLASS", "通常", "SEIKYU_KINGAKU", 1000,
            "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(nitei, ds.NITEI_MST, "NITEI_CODE", Code("N", 4), "N_SET_DAY", Day(0), "N_DAY_CLASS", "通常", "SEIKYU_KINGAKU", 9000,
            "HISTORY_FLG", "0", "DIVISION_FLG", "9")
        Dim staff As New J_SYAIN_YOTEITableAdapter, car As New J_CAR_YOTEITableAdapter
        Add(staff, ds.J_SYAIN_YOTEI, "SYAIN_CODE", "S260001", "SYAIN_NAME", "山田", "SET_DAY", Day(0), "SY_DAY_CLASS", "通常",
            "NITEI_CODE", Code("N", 1), "SY_YOTEI_FLG1", True, "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(staff, ds.J_SYAIN_YOTEI, "SYAIN_CODE", "S260002", "SYAIN_NAME", "鈴木", "SET_DAY", Day(0), "SY_DAY_CLASS", "夜間",
            "SY_YOTEI_FLG1", True, "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(staff, ds.J_SYAIN_YOTEI, "SYAIN_CODE", "S260001", "SYAIN_NAME", "山田", "SET_DAY", Day(1), "SY_DAY_CLASS", "通常",
            "SY_YOTEI_FLG1", True, "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(car, ds.J_CAR_YOTEI, "CAR_CODE", "C260001", "CAR_NAME", "1号車", "SET_DAY", Day(0), "SY_DAY_CLASS", "通常",
            "NITEI_CODE", Code("N", 1), "SY_YOTEI_FLG1", True, "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(car, ds.J_CAR_YOTEI, "CAR_CODE", "C260002", "CAR_NAME", "2号車", "SET_DAY", Day(0), "SY_DAY_CLASS", "夜間",
            "SY_YOTEI_FLG1", True, "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Dim bill As New N_SEIKYUTableAdapter, item As New N_SYOHINTableAdapter
        Add(bill, ds.N_SEIKYU, "MAIN_KEY", Code("N", 1), "RENBAN", 1, "NITEI_CODE", Code("N", 1), "SET_DAY", Day(0), "HIN_NAME", "清掃", "GOUKEI", 50000)
        Add(bill, ds.N_SEIKYU, "MAIN_KEY", Code("N", 3), "RENBAN", 1, "NITEI_CODE", Code("N", 3), "SET_DAY", Day(1), "HIN_NAME", "点検", "GOUKEI", 1000)
        Add(item, ds.N_SYOHIN, "NITEI_CODE", Code("N", 1), "SYOHIN_NAME", "清掃", "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(item, ds.N_SYOHIN, "NITEI_CODE", Code("N", 2), "SYOHIN_NAME", "警備", "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(New J_BIHIN_MOVETableAdapter, ds.J_BIHIN_MOVE, "BIHIN_CODE", "B260001", "BIHIN_NAME", "脚立", "SET_DAY", Day(0),
            "NITEI_CODE", Code("N", 1), "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(New N_OTHERTableAdapter, ds.N_OTHER, "NOTHER_SERIAL", Code("N", 1) & "_01", "NOTHER_NAME1", "駐車代", "SET_DAY", Day(0),
            "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(New N_BUAITableAdapter, ds.N_BUAI, "BUAI_SERIAL", Code("N", 1) & "_01", "BUAI_NAME1", "養生材", "SET_DAY", Day(0),
            "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(New N_SITAUKETableAdapter, ds.N_SITAUKE, "NITEI_CODE", Code("N", 1), "UKE_NAME", "丙工業", "SET_DAY", Day(0),
            "HISTORY_FLG", "0", "DIVISION_FLG", "0")
    End Sub

    Private Shared Function Open(ByVal main As PRIVIVEX.Form_Main) As PRIVIVEX.Form_NITEI
        UI(Sub() main.日程表ToolStripMenuItem.PerformClick())
        Return main.MDIChildNitei
    End Function

    Private Shared Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(name).FormattedValue)).ToArray()
    End Function

    ' A right click on the control (the WM_CONTEXTMENU it gets opens its menu; a disabled control gets none) and a click
    ' on 「詳細参照」.
    Private Shared Sub DetailReference(ByVal list As PRIVIVEX.Form_NITEI, ByVal control As Control)
        Assert.True(control.Enabled, control.Name)
        Dim m = Message.Create(control.Handle, &H7B, control.Handle, New IntPtr(-1))
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {m})
        list.詳細参照ToolStripMenuItem.PerformClick()
    End Sub

    ' 日程表 opens on today's schedules (not tomorrow's, not a deleted one) with their count and the billing, pay
    ' and difference totals (a pay left empty counts nothing); the 社員, 車両 and 請求情報 tabs list the day's rows
    ' with the names of the schedule a row is assigned to. 「>」 moves to tomorrow, and a range on the calendar lists
    ' both days.
    <Fact>
    Public Sub DayRangeListsSchedulesWithTabsAndTotals()
        Dim main = StartMain()
        Schedules()
        Dim list = Open(main)
        UI(Sub()
               Assert.Equal(Day(0), list.TextBox_Sel_Date_Start.Text)
               Assert.Equal({Code("N", 1), Code("N", 2)}, Column(list.DataGridView_NITEI_VIEW, "NV_NITEI_CODE"))
               Assert.Equal({"2", "70000", "30000", "40000"}, {list.TextBox_K_CNT.Text, list.TextBox_JITU_URI.Text, list.TextBox_JITU_KAI.Text, list.TextBox_JITU_KEI.Text})
               list.TabControl1.SelectedTab = list.TabPage4
               Assert.Equal({"山田", "鈴木"}, Column(list.DataGridView_Syain_List, "SYAINNAMEDataGridViewTextBoxColumn1"))
               Assert.Equal({"甲社", ""}, Column(list.DataGridView_Syain_List, "TORIHIKI_NAME"))
               list.TabControl1.SelectedTab = list.TabPage5
               Assert.Equal({"1号車", "2号車"}, Column(list.DataGridView_Car_Y_All, "CAR_NAME"))
               Assert.Equal({"本社ビル", ""}, Column(list.DataGridView_Car_Y_All, "DataGridViewTextBoxColumn14"))
               list.TabControl1.SelectedTab = list.TabPage2
               Assert.Equal({"清掃"}, Column(list.DataGridView_Seikyu, "SE_HIN_NAME"))

               list.Button_Day_Af.PerformClick()
               Assert.Equal(Day(1), list.TextBox_Sel_Date_END.Text)
               Assert.Equal({Code("N", 3)}, Column(list.DataGridView_NITEI_VIEW, "NV_NITEI_CODE"))
               Assert.Equal({"1", "1000", "", "1000"}, {list.TextBox_K_CNT.Text, list.TextBox_JITU_URI.Text, list.TextBox_JITU_KAI.Text, list.TextBox_JITU_KEI.Text})
               Assert.Equal({"点検"}, Column(list.DataGridView_Seikyu, "SE_HIN_NAME"))

               list.MonthCalendar_Nit.SetSelectionRange(Today, Today.AddDays(1))
               Assert.Equal({Code("N", 1), Code("N", 2), Code("N", 3)}, Column(list.DataGridView_NITEI_VIEW, "NV_NITEI_CODE"))
               Assert.Equal("71000", list.TextBox_JITU_URI.Text)
               list.TabControl1.SelectedTab = list.TabPage4
               Assert.Equal(3, list.DataGridView_Syain_List.RowCount)
           End Sub)
        Assert.Empty(Messages)
    End Sub

    ' The schedule shown on opening and each one chosen in the list show their own work items, staff and vehicles;
    ' the assigned staff count turns pink when it differs from the planned one.
    <Fact>
    Public Sub ChosenScheduleShowsItsItemsStaffAndVehicles()
        Dim main = StartMain()
        Schedules()
        Dim list = Open(main)
        UI(Sub()
               Assert.Equal(Code("N", 1), list.TextBox_NITEI_CODE.Text)
               Assert.Equal({"清掃"}, Column(list.DataGridView_S_Yotei, "NYS_SYOHIN_NAME"))
               Assert.Equal({"S260001"}, Column(list.DataGridView_Syain, "YS_SYAIN_CODE"))
               Assert.Equal({"C260001"}, Column(list.DataGridView_Car, "YC_CAR_CODE"))
               Assert.Equal({"1", "2"}, {list.TextBox_Set_Ninzu.Text, list.TextBox_Ninzu.Text})
               Assert.Equal(Drawing.Color.LightPink, list.TextBox_Set_Ninzu.BackColor)
               Assert.Equal(Drawing.Color.White, list.TextBox_Set_Car.BackColor)

               list.DataGridView_NITEI_VIEW.CurrentCell = list.DataGridView_NITEI_VIEW.Rows(1).Cells("NV_SET_DAY")
               Assert.Equal({Code("N", 2), "乙社", "倉庫"}, {list.TextBox_NITEI_CODE.Text, list.TextBox_Kaisya_Name.Text, list.TextBox_Genba_Name.Text})
               Assert.Equal({"警備"}, Column(list.DataGridView_S_Yotei, "NYS_SYOHIN_NAME"))
               Assert.Equal(0, list.DataGridView_Syain.RowCount)
               Assert.Equal(0, list.DataGridView_Car.RowCount)
           End Sub)
    End Sub

    ' The day classes entered in 管理ステータス fill the 日付区分 filter, which narrows the schedules and the staff
    ' and vehicle tabs to that class; 現場未終了 and 請求書〆未終了 leave out the ended and the closed schedules.
    <Fact>
    Public Sub FiltersNarrowTheListByDayClassAndOpenFlags()
        Dim main = StartMain()
        UI(Sub()
               main.ToolStripMenuItem_Status.PerformClick()
               For Each name In {"通常", "夜間"}
                   main.MDIChild_St.Button_Add.PerformClick()
                   TypeInto(main.MDIChild_St.TextBox_Class_S, name)
                   main.MDIChild_St.Button_Save.PerformClick()
               Next
           End Sub)
        Schedules()
        Dim list = Open(main)
        UI(Sub()
               Assert.Equal({"", "通常", "夜間"}, list.ComboBox_Day_Kubun.Items.Cast(Of String)().ToArray())
               list.ComboBox_Day_Kubun.SelectedIndex = 2
               Assert.Equal({Code("N", 2)}, Column(list.DataGridView_NITEI_VIEW, "NV_NITEI_CODE"))
               list.TabControl1.SelectedTab = list.TabPage4
               Assert.Equal({"鈴木"}, Column(list.DataGridView_Syain_List, "SYAINNAMEDataGridViewTextBoxColumn1"))
               list.TabControl1.SelectedTab = list.TabPage5
               Assert.Equal({"2号車"}, Column(list.DataGridView_Car_Y_All, "CAR_NAME"))

               list.ComboBox_Day_Kubun.SelectedIndex = 0
               list.CheckBox_Genba_MiFlg.Checked = True
               Assert.Equal({Code("N", 1)}, Column(list.DataGridView_NITEI_VIEW, "NV_NITEI_CODE"))
               list.CheckBox_Genba_MiFlg.Checked = False
               Assert.Equal(2, list.DataGridView_NITEI_VIEW.RowCount)
               list.CheckBox_Sime_MiFlg.Checked = True
               Assert.Equal({Code("N", 1)}, Column(list.DataGridView_NITEI_VIEW, "NV_NITEI_CODE"))
           End Sub)
    End Sub

    ' With equipment, other charges and subcontractors used (other charges shown from the start) and output lines
    ' not used, as set in 環境設定, 日程表 offers those checkboxes, loads and shows the ticked lists of the chosen
    ' schedule, and loads and shows the others once they are ticked.
    <Fact>
    Public Sub SubListCheckboxesFollowTheFeatureFlags()
        Dim main = StartMain()
        UI(Sub()
               main.環境設定ToolStripMenuItem.PerformClick()
               Dim settings = main.MdiChildren.OfType(Of PRIVIVEX.Form_J_SET)().Single()
               settings.F_SET_TabControl.SelectedTab = settings.システム
               settings.CheckBox_USE_Bihin.Checked = True
               settings.CheckBox_USE_Other.Checked = True
               settings.CheckBox_DEF_Other.Checked = True
               settings.CheckBox_USE_Sitauke.Checked = True
               settings.Button4.PerformClick()
           End Sub)
        Schedules()
        Dim list = Open(main)
        UI(Sub()
               Assert.Equal({True, True, False, True}, {list.CheckBox_Sub_Bihin.Visible, list.CheckBox_Sub_Other.Visible, list.CheckBox_Sub_Buai.Visible, list.CheckBox_Sub_Sitauke.Visible})
               Assert.Equal({False, True, False}, {list.CheckBox_Sub_Bihin.Checked, list.CheckBox_Sub_Other.Checked, list.CheckBox_Sub_Sitauke.Checked})
               Assert.Equal({"駐車代"}, Column(list.DataGridView_N_Other, "NOTHERNAME1DataGridViewTextBoxColumn"))
               Assert.False(list.SplitContainer_Data4.Panel1Collapsed)
               Assert.Equal(0, list.DataGridView_B_Move.RowCount)
               Assert.True(list.SplitContainer_Data3.Panel1Collapsed)
               Assert.False(list.Panel_Uke.Visible)

               list.CheckBox_Sub_Bihin.Checked = True
               Assert.Equal({"脚立"}, Column(list.DataGridView_B_Move, "BIHINNAMEDataGridViewTextBoxColumn"))
               Assert.False(list.SplitContainer_Data3.Panel1Collapsed)
               list.CheckBox_Sub_Sitauke.Checked = True
               Assert.Equal({"丙工業"}, Column(list.DataGridView_Sitauke, "DataGridViewTextBoxColumn9"))
               Assert.True(list.Panel_Uke.Visible)
               list.CheckBox_Sub_Syain.Checked = False
               Assert.True(list.SplitContainer_Data2.Panel1Collapsed)
           End Sub)
        Assert.Empty(Messages)
    End Sub

    ' The 備考 and meeting place typed into the list for the second schedule are saved by 「保存」; the first keeps
    ' its own.
    <Fact>
    Public Sub SaveWritesTheEditedHeaderFields()
        Dim main = StartMain()
        Schedules()
        Dim list = Open(main)
        UI(Sub()
               list.DataGridView_NITEI_VIEW.CurrentCell = list.DataGridView_NITEI_VIEW.Rows(1).Cells("NV_SET_DAY")
               TypeInto(list.TextBox_Bikou, "雨天時は中止")
               TypeInto(list.TextBox_Syugou, "新宿駅東口")
               list.Button_Data_Write.PerformClick()
           End Sub)
        Assert.Equal({"日程データ変更終了！"}, Messages.ToArray())
        Dim rows = Query("SELECT NITEI_CODE, N_GENBA_BIKOU, N_SYUGOU_JYUSYO FROM NITEI_MST WHERE NITEI_CODE IN ('" & Code("N", 1) & "', '" & Code("N", 2) & "') ORDER BY NITEI_CODE")
        Assert.Equal({Code("N", 1), "", ""}, rows.Rows(0).ItemArray.Select(Function(v) If(IsDBNull(v), "", CStr(v))).ToArray())
        Assert.Equal({Code("N", 2), "雨天時は中止", "新宿駅東口"}, rows.Rows(1).ItemArray.Select(Function(v) CStr(v)).ToArray())
    End Sub

    ' 「詳細参照」 on the company, contact and site names and on the staff and vehicle lists opens 取引先, 担当者,
    ' 現場, 社員 and 車両 on the schedule's records; an empty contact, and a schedule without company or site, give their
    ' messages and open nothing.
    <Fact>
    Public Sub DetailReferenceOpensTheRelatedRecords()
        Dim main = StartMain()
        UI(Sub()
               main.取引先ToolStripMenuItem.PerformClick()
               For Each name In {"甲社", "乙社"}
                   main.MDIChildToriSaki.Button_Add.PerformClick()
                   TypeInto(main.MDIChildToriSaki.TextBox_Kaisya_F, name)
                   TypeInto(main.MDIChildToriSaki.TextBox_Kaisya_Furi, If(name = "甲社", "コウシャ", "オツシャ"))
                   TypeInto(main.MDIChildToriSaki.TextBox_K_Tel1, If(name = "甲社", "03-1111-1111", "03-2222-2222"))
                   main.MDIChildToriSaki.Button_Save.PerformClick()
               Next
               main.MDIChildToriSaki.Visible = False
           End Sub)
        Assert.Equal({Code("T", 1), Code("T", 2)}, Query("SELECT TORIHIKI_CODE FROM T_KAISYA ORDER BY ID").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        Dim ds As New DS
        Add(New T_TANTOUTableAdapter, ds.T_TANTOU, "TORIHIKI_CODE", Code("T", 1), "TANTOU_CODE", "TT260001", "TANTOU_NAME", "佐藤", "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(New T_GENBATableAdapter, ds.T_GENBA, "TORIHIKI_CODE", Code("T", 1), "GENBA_CODE", "G260001", "GENBA_NAME", "本社ビル", "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(New J_SYAINTableAdapter, ds.J_SYAIN, "SYAIN_CODE", "S260001", "SYAIN_NAME", "山田", "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Add(New J_CARTableAdapter, ds.J_CAR, "CAR_CODE", "C260001", "CAR_NAME", "1号車", "HISTORY_FLG", "0", "DIVISION_FLG", "0")
        Schedules()
        Messages.Clear()
        Dim list = Open(main)
        UI(Sub()
               DetailReference(list, list.TextBox_Kaisya_Name)
               Assert.True(main.MDIChildToriSaki.Visible)
               Assert.Equal(Code("T", 1), main.MDIChildToriSaki.TextBox_Torihiki_Code.Text)
               DetailReference(list, list.TextBox_Tantou1)
               Assert.Equal("佐藤", main.MDIChildTantou.BindingSource_TAN.Current("TANTOU_NAME"))
               DetailReference(list, list.TextBox_Genba_Name)
               Assert.Equal("G260001", main.MDIChildGenba.TextBox_Genba_Code.Text)
               DetailReference(list, list.DataGridView_Syain)
               Assert.Equal("S260001", main.MDIChildSyain.BindingSource_SYA.Current("SYAIN_CODE"))
               DetailReference(list, list.DataGridView_Car)
               Assert.Equal("C260001", main.MDIChild_Car.BindingSource_Car.Current("CAR_CODE"))
               Assert.Empty(Messages)
               DetailReference(list, list.TextBox_Tantou2)

               list.Button_Day_Af.PerformClick()
               Assert.Equal(Code("N", 3), list.TextBox_NITEI_CODE.Text)
               main.MDIChildToriSaki.Visible = False
               DetailReference(list, list.TextBox_Kaisya_Name)
               DetailReference(list, list.TextBox_Genba_Name)
               Assert.False(main.MDIChildToriSaki.Visible)
           End Sub)
        Assert.Equal({"担当者が未設定です！", "会社が未設定です！", "現場情報は登録されていません！"}, Messages.ToArray())
    End Sub

    ' 「現場」 opens the web view inside the main window on the site's address, and 「集合」 on the meeting place;
    ' a schedule without a meeting place gives its message and opens none. (Mono's web view has no engine to show the
    ' map page.)
    <Fact>
    Public Sub MapButtonsOpenTheWebView()
        Dim main = StartMain()
        Schedules()
        Dim list = Open(main)
        UI(Sub()
               list.Button_Map_View2.PerformClick()
               Dim siteMap = main.MDIChildWeb
               Assert.True(siteMap.Visible)
               Assert.Same(main, siteMap.MdiParent)
               list.Button_Map_View3.PerformClick()
               Assert.Same(siteMap, main.MDIChildWeb)
               list.DataGridView_NITEI_VIEW.CurrentCell = list.DataGridView_NITEI_VIEW.Rows(1).Cells("NV_SET_DAY")
               list.Button_Map_View3.PerformClick()
               Assert.NotSame(siteMap, main.MDIChildWeb)
               Assert.True(main.MDIChildWeb.Visible)
           End Sub)
        Assert.Equal({"住所が登録されていません"}, Messages.ToArray())
    End Sub

    ' 「新規追加」 opens the schedule detail for a new schedule, with a new code, on the day chosen in the calendar.
    <Fact>
    Public Sub NewScheduleOpensTheDetailOnTheCalendarDay()
        Dim main = StartMain()
        Schedules()
        Dim list = Open(main)
        UI(Sub()
               list.Button_Day_Af.PerformClick()
               list.Button_Data_Add.PerformClick()
               Dim detail = main.MDIChild_N_Sub
               Assert.True(detail.Visible)
               Assert.Contains("[追加]", detail.Text)
               Assert.Equal(Code("N", 5), detail.TextBox_N_NITEI_CODE.Text)
               Assert.Equal(Day(1), detail.TextBox_N_Set_Day.Text)
           End Sub)
    End Sub

    ' Once the 100 days of the trial have passed, without a share key, 日程表 offers no 「新規追加」.
    <Fact>
    Public Sub NewScheduleIsOfferedOnlyWithinTheTrial()
        Fresh()
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "PRIVIVEX.mdb"))
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("UPDATE ZALREVAN_SYSTEM SET BAN_INS_DAY = '" & Day(-101) & "'", cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim main = UI(Function()
                          PRIVIVEX.My.MyProject.Forms.Form_Main.Show()
                          Return PRIVIVEX.My.MyProject.Forms.Form_Main
                      End Function)
        Dim list = Open(main)
        Assert.False(UI(Function() list.Button_Data_Add.Visible))
    End Sub

    ' 「変更」 opens the chosen schedule in the detail, as does a double click on a row (the earlier detail closes),
    ' and 「詳細参照」 on the list opens it for reference.
    <Fact>
    Public Sub ChangeOpensTheChosenScheduleInTheDetail()
        Dim main = StartMain()
        Schedules()
        Dim list = Open(main)
        UI(Sub()
               list.DataGridView_NITEI_VIEW.CurrentCell = list.DataGridView_NITEI_VIEW.Rows(1).Cells("NV_SET_DAY")
               list.Button_Data_Cng.PerformClick()
               Dim first = main.MDIChild_N_Sub
               Assert.Contains("[変更]", first.Text)
               Assert.Equal({Code("N", 2), "乙社"}, {first.TextBox_N_NITEI_CODE.Text, first.TextBox_Kaisya_Name.Text})

               list.DataGridView_NITEI_VIEW.CurrentCell = list.DataGridView_NITEI_VIEW.Rows(0).Cells("NV_SET_DAY")
               Dim handler = GetType(PRIVIVEX.Form_NITEI).GetMethod("DataGridView_NITEI_VIEW_CellMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
               handler.Invoke(list, New Object() {list.DataGridView_NITEI_VIEW, New DataGridViewCellMouseEventArgs(0, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))})
               Assert.True(first.IsDisposed)
               Assert.Contains("[変更]", main.MDIChild_N_Sub.Text)
               Assert.Equal(Code("N", 1), main.MDIChild_N_Sub.TextBox_N_NITEI_CODE.Text)

               DetailReference(list, list.DataGridView_NITEI_VIEW)
               Assert.Contains("[参照]", main.MDIChild_N_Sub.Text)
               Assert.Equal(Code("N", 1), main.MDIChild_N_Sub.TextBox_N_NITEI_CODE.Text)
           End Sub)
    End Sub

End Class
