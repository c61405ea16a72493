Imports System.Reflection

' Jobs of 台帳›車両 and 台帳›備品, on records entered through the program's own screens.
Public Class CarBihinTests

    ' A right-click on the control: Mono's WM_CONTEXTMENU opens its context menu with the control as SourceControl.
    Private Shared Sub RightClick(ByVal c As Control)
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {Message.Create(c.Handle, &H7B, c.Handle, New IntPtr(-1))})
    End Sub

    ' Quits the program and starts it again on the same database (with no data folder until Form_Main's Load sets it,
    ' as in a new process).
    Private Shared Function Restart() As PRIVIVEX.Form_Main
        UI(Sub()
               PRIVIVEX.My.MyProject.Forms.Form_Main.Close()
               PRIVIVEX.My.MyProject.Forms.Form_Main = Nothing
           End Sub)
        PRIVIVEX.Module_PRIVIVEX.FilePath = Nothing
        Return UI(Function()
                      Dim main = PRIVIVEX.My.MyProject.Forms.Form_Main
                      main.Show()
                      Return main
                  End Function)
    End Function

    ' Day classes through 初期›管理ステータス.
    Private Shared Sub DayClasses(ByVal main As PRIVIVEX.Form_Main, ByVal ParamArray names As String())
        UI(Sub()
               main.ToolStripMenuItem_Status.PerformClick()
               Dim st = main.MDIChild_St
               For Each name In names
                   st.Button_Add.PerformClick()
                   TypeInto(st.TextBox_Class_S, name)
                   TypeInto(st.ComboBox_Start_Time, "08:00")
                   TypeInto(st.ComboBox_End_Time, "17:00")
                   st.Button_Save.PerformClick()
               Next
           End Sub)
    End Sub

    ' A type-A product through 初期›商品管理, on the tab of its category, offered in the schedule (予定表示).
    Private Shared Sub Product(ByVal main As PRIVIVEX.Form_Main, ByVal category As String, ByVal name As String, ByVal work As String, ByVal dayClass As String, ByVal uri As Integer, ByVal kai As Integer)
        UI(Sub()
               main.ToolStripMenuItem_Syohin.PerformClick()
               Dim f = main.MDIChild_Syohin
               f.TabControl_TYPE.SelectedIndex = 0
               f.TabControl_Sel.SelectedTab = f.TabControl_Sel.TabPages.Cast(Of TabPage)().First(Function(t) t.Text = category)
               f.Button_Add.PerformClick()
               TypeInto(f.ComboBox_SYOHIN_NAME, name)
               TypeInto(f.ComboBox_SAGYO_NAME, work)
               TypeInto(f.ComboBox_Day_Class, dayClass)
               TypeInto(f.TextBox_MONEY_URI, CStr(uri))
               TypeInto(f.TextBox_MONEY_KAI, CStr(kai))
               f.CheckBox_Yotei_Flg.Checked = True
               f.Button_Save.PerformClick()
           End Sub)
    End Sub

    ' 環境設定›システム: equipment used (off in a new database), then 設定.
    Private Shared Sub UseEquipment(ByVal main As PRIVIVEX.Form_Main)
        UI(Sub() main.環境設定ToolStripMenuItem.PerformClick())
        UI(Sub()
               Dim s = Application.OpenForms.OfType(Of PRIVIVEX.Form_J_SET)().Last()
               s.F_SET_TabControl.SelectedTab = s.システム
               s.CheckBox_USE_Bihin.Checked = True
               s.ValidateChildren()
               s.Button4.PerformClick()
           End Sub)
    End Sub

    Private Shared Function Cars(ByVal main As PRIVIVEX.Form_Main) As PRIVIVEX.Form_Car
        UI(Sub() main.ToolStripMenuItem_Car_Mst.PerformClick())
        Return UI(Function() main.MDIChild_Car)
    End Function

    Private Shared Function Equipment(ByVal main As PRIVIVEX.Form_Main) As PRIVIVEX.Form_Bihin
        UI(Sub() main.ToolStripMenuItem4.PerformClick())
        Return UI(Function() main.MDIChild_Bihin)
    End Function

    ' 新規追加, 車種 and ナンバー, 保存 (confirmed); returns the new C code.
    Private Shared Function AddCar(ByVal f As PRIVIVEX.Form_Car, ByVal type As String, ByVal number As String) As String
        Return UI(Function()
                      f.Button_Add.PerformClick()
                      Dim code = f.TextBox_Car_Code.Text
                      TypeInto(f.ComboBox_Car_Type, type)
                      TypeInto(f.TextBox_Car_No, number)
                      f.Button_Save.PerformClick()
                      Return code
                  End Function)
    End Function

    ' 新規追加, 管理属性, 名称 and 管理番号, 保存 (confirmed); returns the new B code.
    Private Shared Function AddEquipment(ByVal f As PRIVIVEX.Form_Bihin, ByVal type As String, ByVal name As String, ByVal number As String) As String
        Return UI(Function()
                      f.Button_Add.PerformClick()
                      Dim code = f.TextBox_bihin_Code.Text
                      TypeInto(f.ComboBox_Bihin_Type, type)
                      TypeInto(f.ComboBox_Bihin_Name, name)
                      TypeInto(f.TextBox_Bihin_No, number)
                      f.Button_Save.PerformClick()
                      Return code
                  End Function)
    End Function

    Private Shared Function Rows(ByVal sql As String) As String()
        Return Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) CStr(If(IsDBNull(v), "", v))))).ToArray()
    End Function

    ' The vehicle list shows the current vehicles; 車種絞込 offers the types registered (read when the screen is
    ' made, so after a new start) and narrows the list to one; a deleted vehicle shows only with 削除データ表示.
    <Fact>
    Public Sub VehiclesAreListedByTypeWithDeletedOnesOnRequest()
        Dim main = StartMain()
        Dim f = Cars(main)
        AddCar(f, "ワゴン", "品川500あ1234")
        AddCar(f, "トラック", "品川100い5678")
        AddCar(f, "ワゴン", "品川500う0001")
        UI(Sub()
               f.Button_Del.PerformClick()
               f.Button_Save.PerformClick()
           End Sub)
        f = Cars(Restart())
        Assert.Equal({"", "トラック", "ワゴン"}, UI(Function() f.ComboBox_C_Type_Sel.Items.Cast(Of String)().ToArray()))
        Assert.Equal(2, UI(Function() f.DataGridView_Car.RowCount))
        UI(Sub() f.ComboBox_C_Type_Sel.SelectedItem = "ワゴン")
        Assert.Equal({"品川500あ1234"}, UI(Function() f.DataGridView_Car.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("CARNODataGridViewTextBoxColumn").Value)).ToArray()))
        UI(Sub() f.CheckBox_List_All.Checked = True)
        Assert.Equal({"品川500あ1234", "品川500う0001"}, UI(Function() f.DataGridView_Car.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("CARNODataGridViewTextBoxColumn").Value)).ToArray()))
        Assert.NotNull(UI(Function() f.PictureBox_Car.Image))
    End Sub

    ' 新規追加 gives the next C code; 保存 checks 車種 and ナンバー, and for a new vehicle warns of a ナンバー already
    ' registered (Cancel keeps it out); an edit is saved without that check; 削除 marks the vehicle deleted, which 保存
    ' writes, and the list no longer shows it. Opened to show a vehicle (参照, as 日程表 does), it goes to the vehicle,
    ' and says so for a code it does not have.
    <Fact>
    Public Sub VehiclesAreRegisteredEditedAndDeleted()
        Dim main = StartMain()
        Dim f = Cars(main)
        Dim c1 = AddCar(f, "ワゴン", "品川500あ1234")
        Dim c2 = AddCar(f, "トラック", "品川100い5678")
        Assert.Equal({"C" & Mid(Now, 3, 2) & "0001", "C" & Mid(Now, 3, 2) & "0002"}, {c1, c2})
        Messages.Clear()
        UI(Sub()
               f.Button_Add.PerformClick()
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({"必須情報に不備が有ります" & vbCrLf & vbCrLf & "車種が未設定です" & vbCrLf & "ナンバーが未設定です" & vbCrLf & vbCrLf & "黄色の必須情報を補充して下さい、保存を中止します！"}, Messages.ToArray())
        Messages.Clear()
        Answers.Enqueue(DialogResult.OK) : Answers.Enqueue(DialogResult.Cancel)
        UI(Sub()
               TypeInto(f.ComboBox_Car_Type, "ワゴン")
               TypeInto(f.TextBox_Car_No, "品川500あ1234")
               f.Button_Save.PerformClick()
               f.Button_Cancel.PerformClick()
           End Sub)
        Assert.Equal("既に同じナンバーが登録されています！" & vbCrLf & vbCrLf & vbCrLf & "登録しますか？", Messages(1))
        Messages.Clear()
        UI(Sub()
               f.BindingSource_Car.Position = f.BindingSource_Car.Find("CAR_CODE", c1)
               TypeInto(f.TextBox_Car_No, "品川500あ9999")
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({"変更データを登録します、よろしいですか？", "保存しました"}, Messages.ToArray())
        Messages.Clear()
        UI(Sub()
               main.C_Yotei_Open("参照", c2)
               main.C_Yotei_Open("参照", "C999999")
           End Sub)
        Assert.Equal(c2, UI(Function() f.TextBox_Car_Code.Text))
        Assert.Equal({"車両情報が有りません！" & vbCrLf & "コード[C999999]"}, Messages.ToArray())
        UI(Sub()
               f.Button_Del.PerformClick()
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({c1 & "|0|ワゴン|品川500あ9999", c2 & "|削除|トラック|品川100い5678"},
                     Rows("SELECT CAR_CODE, DIVISION_FLG, CAR_TYPE, CAR_NO FROM J_CAR ORDER BY CAR_CODE"))
        Assert.Equal(1, UI(Function() f.BindingSource_Car.Count))
    End Sub

    ' 設定 puts a period in; 予定日作成 without a day class says so; with one it adds a planned day of that class for
    ' each day of the period, the last day too, and for those days only once; a right-click 削除 removes a day at once;
    ' 予定登録 writes a remark put into the grid.
    <Fact>
    Public Sub AvailabilityDaysAreMadeForAPeriod()
        Dim main = StartMain()
        DayClasses(main, "日勤", "夜勤")
        Dim f = Cars(main)
        AddCar(f, "トラック", "品川100い5678")
        Dim c2 = AddCar(f, "ワゴン", "品川500あ1234")
        Messages.Clear()
        UI(Sub()
               f.RadioButton_SEL_KIKAN.Checked = True
               f.DateTimePicker_K_ST.Value = #4/29/2026#
               f.DateTimePicker_K_ED.Value = #5/2/2026#
               f.Button_Y_Day_Set.PerformClick()
               f.Button_Yotei_Make.PerformClick()
               f.ComboBox_Y_Day_Kubun.SelectedItem = "夜勤"
               f.Button_Yotei_Make.PerformClick()
               f.Button_Yotei_Make.PerformClick()
           End Sub)
        Assert.Equal({"日付区分が未選択です" & vbCrLf, "4件の予定日を追加しました！", "予定日の追加は有りません！"}, Messages.ToArray())
        Assert.Equal({"2026/04/29", "2026/04/30", "2026/05/01", "2026/05/02"}, UI(Function() f.DataGridView_C_Yotei.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("SET_DAY").Value)).ToArray()))
        UI(Sub()
               f.DataGridView_C_Yotei.CurrentCell = f.DataGridView_C_Yotei.Rows(1).Cells("SET_DAY")
               RightClick(f.DataGridView_C_Yotei)
               f.ToolStripMenuItem6.PerformClick()
               f.DataGridView_C_Yotei.Rows(0).Cells("SY_DAY_BIKOU").Value = "車検"
               f.Button_Yotei_Write.PerformClick()
           End Sub)
        Assert.Equal({c2 & "|2026/04/29|夜勤|ワゴン|品川500あ1234|True|車検", c2 & "|2026/05/01|夜勤|ワゴン|品川500あ1234|True|", c2 & "|2026/05/02|夜勤|ワゴン|品川500あ1234|True|"},
                     Rows("SELECT CAR_CODE, SET_DAY, SY_DAY_CLASS, CAR_TYPE, CAR_NO, SY_YOTEI_FLG1, SY_DAY_BIKOU FROM J_CAR_YOTEI ORDER BY SET_DAY"))
    End Sub

    ' 単価作成 copies the type-A vehicle products named as the vehicle's 車種 (one per day class) into its prices,
    ' and again adds nothing; 単価登録 writes a price changed in the grid; a right-click 削除 removes a price at once.
    <Fact>
    Public Sub VehiclePricesAreMadeFromTheProducts()
        Dim main = StartMain()
        DayClasses(main, "日勤", "夜勤")
        Product(main, "車両", "ワゴン", "運搬", "日勤", 30000, 20000)
        Product(main, "車両", "ワゴン", "運搬", "夜勤", 36000, 24000)
        Product(main, "車両", "トラック", "運搬", "日勤", 50000, 40000)
        Dim f = Cars(main)
        AddCar(f, "トラック", "品川100い5678")
        Dim c2 = AddCar(f, "ワゴン", "品川500あ1234")
        Messages.Clear()
        UI(Sub()
               f.TabControl1.SelectedTab = f.TabPage2
               f.Button_T_ADD.PerformClick()
               f.Button_T_ADD.PerformClick()
           End Sub)
        Assert.Equal({"車両 - ワゴンの単価を2件追加しました", "追加単価は有りません"}, Messages.ToArray())
        UI(Sub()
               f.DataGridView_Tanka_List.Rows(1).Cells("MONEY_URI").Value = 38000
               f.Button_T_UP.PerformClick()
               f.DataGridView_Tanka_List.CurrentCell = f.DataGridView_Tanka_List.Rows(0).Cells("MONEY_URI")
               RightClick(f.DataGridView_Tanka_List)
               f.ToolStripMenuItem6.PerformClick()
           End Sub)
        Assert.Equal({"車両|" & c2 & "|ワゴン|夜勤|38000|24000"}, Rows("SELECT OYA, OYA_CODE, SYOHIN_NAME, DAY_CLASS, MONEY_URI, MONEY_KAI FROM J_SYOHIN_USE"))
    End Sub

    ' The equipment list shows the current items; 管理属性 絞込 offers the types registered (read when the screen is
    ' made, so after a new start) and narrows the list to one; a deleted item shows only with 削除データ表示.
    <Fact>
    Public Sub EquipmentIsListedByTypeWithDeletedItemsOnRequest()
        Dim main = StartMain()
        Dim f = Equipment(main)
        AddEquipment(f, "移動品", "足場", "A-001")
        AddEquipment(f, "レンタル", "発電機", "R-001")
        AddEquipment(f, "移動品", "発電機", "G-001")
        UI(Sub()
               f.Button_Del.PerformClick()
               f.Button_Save.PerformClick()
           End Sub)
        f = Equipment(Restart())
        Assert.Equal({"", "レンタル", "移動品"}, UI(Function() f.ComboBox_B_Type_Sel.Items.Cast(Of String)().ToArray()))
        Assert.Equal(2, UI(Function() f.DataGridView_Bihin.RowCount))
        UI(Sub() f.ComboBox_B_Type_Sel.SelectedItem = "移動品")
        Assert.Equal({"A-001"}, UI(Function() f.DataGridView_Bihin.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("BIHIN_NO").Value)).ToArray()))
        UI(Sub() f.CheckBox_List_All.Checked = True)
        Assert.Equal({"A-001", "G-001"}, UI(Function() f.DataGridView_Bihin.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("BIHIN_NO").Value)).ToArray()))
        Assert.NotNull(UI(Function() f.PictureBox_Bihin.Image))
    End Sub

    ' 新規追加 gives the next B code; 保存 checks 管理属性, 名称 and 管理番号, and for a new item warns of a 管理番号
    ' already registered (Cancel keeps it out); an edit is saved without that check; 削除 marks the item deleted, which
    ' 保存 writes, and the list no longer shows it. Opened to show an item (参照), it goes to the item or says so.
    <Fact>
    Public Sub EquipmentIsRegisteredEditedAndDeleted()
        Dim main = StartMain()
        Dim f = Equipment(main)
        Dim b1 = AddEquipment(f, "移動品", "足場", "A-001")
        Dim b2 = AddEquipment(f, "移動品", "発電機", "G-001")
        Assert.Equal({"B" & Mid(Now, 3, 2) & "0001", "B" & Mid(Now, 3, 2) & "0002"}, {b1, b2})
        Messages.Clear()
        UI(Sub()
               f.Button_Add.PerformClick()
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({"必須情報に不備が有ります" & vbCrLf & vbCrLf & "管理属性が未設定です" & vbCrLf & "名称が未設定です" & vbCrLf & "管理番号が未設定です" & vbCrLf & vbCrLf & "黄色の必須情報を補充して下さい、保存を中止します！"}, Messages.ToArray())
        Messages.Clear()
        Answers.Enqueue(DialogResult.OK) : Answers.Enqueue(DialogResult.Cancel)
        UI(Sub()
               TypeInto(f.ComboBox_Bihin_Type, "移動品")
               TypeInto(f.ComboBox_Bihin_Name, "足場")
               TypeInto(f.TextBox_Bihin_No, "A-001")
               f.Button_Save.PerformClick()
               f.Button_Cancel.PerformClick()
           End Sub)
        Assert.Equal("既に同じ管理番号が登録されています！" & vbCrLf & vbCrLf & vbCrLf & "登録しますか？", Messages(1))
        Messages.Clear()
        UI(Sub()
               f.BindingSource_Bihin.Position = f.BindingSource_Bihin.Find("BIHIN_CODE", b1)
               TypeInto(f.TextBox_Bihin_No, "A-002")
               f.Button_Save.PerformClick()
               main.Bihin_Open("参照", b2)
               main.Bihin_Open("参照", "B999999")
           End Sub)
        Assert.Equal(b2, UI(Function() f.TextBox_bihin_Code.Text))
        UI(Sub()
               f.Button_Del.PerformClick()
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({"変更データを登録します、よろしいですか？", "保存しました", "備品情報が有りません！" & vbCrLf & "コード[B999999]", "データを削除します、よろしいですか？", "変更データを登録します、よろしいですか？", "保存しました"}, Messages.ToArray())
        Assert.Equal({b1 & "|0|移動品|足場|A-002", b2 & "|削除|移動品|発電機|G-001"},
                     Rows("SELECT BIHIN_CODE, DIVISION_FLG, BIHIN_TYPE, BIHIN_NAME, BIHIN_NO FROM J_BIHIN ORDER BY BIHIN_CODE"))
        Assert.Equal(1, UI(Function() f.BindingSource_Bihin.Count))
    End Sub

    ' 単価追加 copies the equipment products of the item's 管理属性 and 名称 (one per day class) into its prices, and
    ' again adds nothing; for an item with no such product it says to register the product first; 単価登録 writes a
    ' price changed in the grid; a right-click 削除 removes a price at once.
    <Fact>
    Public Sub EquipmentPricesAreMadeFromTheProducts()
        Dim main = StartMain()
        UseEquipment(main)
        DayClasses(main, "日勤", "夜勤")
        Product(main, "備品", "移動品", "足場", "日勤", 5000, 3000)
        Product(main, "備品", "移動品", "足場", "夜勤", 6000, 3500)
        Product(main, "備品", "移動品", "発電機", "日勤", 8000, 6000)
        Dim f = Equipment(main)
        AddEquipment(f, "固定品", "金庫", "K-001")
        Dim b2 = AddEquipment(f, "移動品", "足場", "A-001")
        Messages.Clear()
        UI(Sub()
               f.TabControl1.SelectedTab = f.TabPage2
               f.Button_T_ADD.PerformClick()
               f.Button_T_ADD.PerformClick()
               f.BindingSource_Bihin.Position = 0
               f.Button_T_ADD.PerformClick()
               f.BindingSource_Bihin.Position = 1
           End Sub)
        Assert.Equal({"2件の商品単価を追加しました", "追加単価は有りません", "商品MSTに未登録です、先に登録して下さい"}, Messages.ToArray())
        UI(Sub()
               f.DataGridView_Tanka_List.Rows(1).Cells("MONEY_URI").Value = 6500
               f.Button_T_UP.PerformClick()
               f.DataGridView_Tanka_List.CurrentCell = f.DataGridView_Tanka_List.Rows(0).Cells("MONEY_URI")
               RightClick(f.DataGridView_Tanka_List)
               f.ToolStripMenuItem6.PerformClick()
           End Sub)
        Assert.Equal({"備品|" & b2 & "|移動品|足場|夜勤|6500|3500"}, Rows("SELECT OYA, OYA_CODE, SYOHIN_NAME, SAGYO_NAME, DAY_CLASS, MONEY_URI, MONEY_KAI FROM J_SYOHIN_USE"))
    End Sub

    ' A schedule of the day for the first customer and site, entered as a user does through 台帳›日程表: 新規追加, 社名 and
    ' 現場名 picked, the day class, the vehicle product double-clicked as the work item, its 車両 slot given the vehicle in
    ' the vehicle selection, on the 備品 tab 追加 and the equipment picked, then 現場締め and 保存.
    Private Shared Sub Schedule(ByVal main As PRIVIVEX.Form_Main, ByVal day As Date, ByVal dayClass As String, ByVal product As String)
        UI(Sub()
               main.日程表ToolStripMenuItem.PerformClick()
               main.MDIChildNitei.MonthCalendar_Nit.SetDate(day)
               main.MDIChildNitei.Button_Data_Add.PerformClick()
               Dim f = main.MDIChild_N_Sub
               f.Button_Kaisya.PerformClick()
               Pick(main.MDIChild_Torihiki_Sel, main.MDIChild_Torihiki_Sel.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", 0)
               f.Button_Genba.PerformClick()
               Pick(main.MDIChild_Genba_Sel, main.MDIChild_Genba_Sel.DataGridView_Gen, "DataGridView_Gen_CellMouseDoubleClick", 0)
               f.ComboBox_Day_Class.Text = dayClass
               f.TabControl_Yotei_Sel.SelectedTab = f.TabControl_Yotei_Sel.TabPages.Cast(Of TabPage)().First(Function(t) t.Text = "車両")
               Dim item = f.DataGridView_Main.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("SYOHIN_NAME").Value) = product).Index
               Handler(f, "DataGridView_Main_CellDoubleClick", f.DataGridView_Main, New DataGridViewCellEventArgs(0, item))
               Handler(f, "Button_Yotei_C_Cls_Click", f.Button_Yotei_C_Cls, EventArgs.Empty)
               Pick(main.MDIChild_Car_Sel, main.MDIChild_Car_Sel.DataGridView_CarSel, "DataGridView_CarSel_CellMouseDoubleClick", 0)
               f.TabControl_Sel_Mode.SelectTab("備品")
               f.Button_Bihin_Add.PerformClick()
               Pick(main.MDIChild_Bihin_Sel, main.MDIChild_Bihin_Sel.DataGridView_B_Move, "DataGridView_B_Move_CellMouseDoubleClick", 0)
               f.Button_Genba_End.PerformClick()
               f.Button_Data_Write.PerformClick()
           End Sub)
    End Sub

    Private Shared Sub Handler(ByVal target As Object, ByVal name As String, ByVal ParamArray args As Object())
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    ' A left double-click on a row of a selection dialog's grid.
    Private Shared Sub Pick(ByVal form As Form, ByVal grid As DataGridView, ByVal name As String, ByVal row As Integer)
        Handler(form, name, grid, New DataGridViewCellMouseEventArgs(0, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)))
    End Sub

    ' The vehicle's and the equipment's work of two ended schedules, shown for the period 設定 gives
    ' (its first and last day in, the day after out), with the count and the totals of sales, cost and their balance
    ' as the schedules' end put them; a right-click 削除 (confirmed) removes a move from the equipment's history.
    ' (The second schedule is made after a new start: a second new schedule in one session fails to save, see the
    ' report of this job.)
    <Fact>
    Public Sub ScheduledWorkShowsInTheVehicleResultsAndEquipmentMoves()
        Dim main = StartMain()
        UseEquipment(main)
        DayClasses(main, "日勤")
        Product(main, "車両", "ワゴン", "運搬", "日勤", 30000, 20000)
        Product(main, "備品", "移動品", "足場", "日勤", 5000, 3000)
        UI(Sub()
               main.取引先ToolStripMenuItem.PerformClick()
               Dim t = main.MDIChildToriSaki
               t.Button_Add.PerformClick()
               TypeInto(t.TextBox_Kaisya_F, "山田建設")
               TypeInto(t.TextBox_Kaisya_Furi, "ヤマダケンセツ")
               TypeInto(t.TextBox_K_Tel1, "03-1111-1111")
               t.CheckBox_Moto_Uke.Checked = True
               t.Button_Save.PerformClick()
               main.ToolStripMenuItem3.PerformClick()
               Dim g = main.MDIChildGenba
               g.Button_Add.PerformClick()
               g.Button_Kaisya.PerformClick()
               Dim sel = Application.OpenForms.OfType(Of PRIVIVEX.Form_N_Torihiki_Sel)().Last(Function(x) x.Visible)
               Pick(sel, sel.DataGridView_Torihiki, "DataGridView_Torihiki_CellMouseDoubleClick", 0)
               TypeInto(g.TextBox_Genba_Name, "本社ビル")
               TypeInto(g.TextBox14, "ホンシャビル")
               TypeInto(g.TextBox_Jyusho1, "東京都千代田区1-1")
               TypeInto(g.ComboBox_Tantou1, "田中")
               g.Button_Save.PerformClick()
           End Sub)
        Dim c = Cars(main)
        Dim car = AddCar(c, "ワゴン", "品川500あ1234")
        UI(Sub()
               c.TabControl1.SelectedTab = c.TabPage2
               c.Button_T_ADD.PerformClick()
           End Sub)
        Dim b = Equipment(main)
        Dim tool = AddEquipment(b, "移動品", "足場", "A-001")
        Schedule(main, #5/11/2026#, "日勤", "ワゴン")
        main = Restart()
        Schedule(main, #5/12/2026#, "日勤", "ワゴン")
        Messages.Clear()
        ' What the schedules' end put into the vehicle's work of each day: sales and cost.
        Dim carWork = Query("SELECT C_JITU_URI, C_JITU_KAI FROM J_CAR_YOTEI WHERE NITEI_CODE <> '' ORDER BY SET_DAY").Rows.Cast(Of DataRow)().Select(Function(r) {CInt(r(0)), CInt(r(1))}).ToArray()
        Assert.Equal(2, carWork.Length)
        Assert.Equal(30000, carWork(0)(0))
        Dim shown = Function(n As Integer, uri As Integer, kai As Integer) {CStr(n), If(uri = 0, "", CStr(uri)), If(kai = 0, "", CStr(kai)), If(uri = 0 AndAlso kai = 0, "", CStr(uri - kai))}
        c = Cars(main)
        Dim results = Function(first As Date, last As Date) UI(Function()
                                                                   c.TabControl1.SelectedTab = c.TabPage1
                                                                   c.TabControl2.SelectedTab = c.TabPage4
                                                                   c.RadioButton_SEL_KIKAN.Checked = True
                                                                   c.DateTimePicker_K_ST.Value = first
                                                                   c.DateTimePicker_K_ED.Value = last
                                                                   c.Button_Y_Day_Set.PerformClick()
                                                                   Return {c.TextBox_K_CNT.Text, c.TextBox_JITU_URI.Text, c.TextBox_JITU_KAI.Text, c.TextBox_JITU_KEI.Text}
                                                               End Function)
        Assert.Equal(shown(1, carWork(0)(0), carWork(0)(1)), results(#5/1/2026#, #5/11/2026#))
        Assert.Equal(shown(2, carWork(0)(0) + carWork(1)(0), carWork(0)(1) + carWork(1)(1)), results(#5/11/2026#, #5/12/2026#))
        Assert.Equal(shown(0, 0, 0), results(#5/13/2026#, #5/31/2026#))
        Dim moveWork = Query("SELECT C_JITU_URI, C_JITU_KAI FROM J_BIHIN_MOVE WHERE NITEI_CODE <> '' ORDER BY SET_DAY").Rows.Cast(Of DataRow)().Select(Function(r) {CInt(If(IsDBNull(r(0)), 0, r(0))), CInt(If(IsDBNull(r(1)), 0, r(1)))}).ToArray()
        Assert.Equal(2, moveWork.Length)
        Assert.Equal(5000, moveWork(0)(0))
        b = Equipment(main)
        Dim moves = Function(first As Date, last As Date) UI(Function()
                                                                 b.TabControl1.SelectedTab = b.TabPage1
                                                                 b.RadioButton_SEL_KIKAN.Checked = True
                                                                 b.DateTimePicker_K_ST.Value = first
                                                                 b.DateTimePicker_K_ED.Value = last
                                                                 b.Button_Y_Day_Set.PerformClick()
                                                                 Return {b.TextBox_K_CNT.Text, b.TextBox_JITU_URI.Text, b.TextBox_JITU_KAI.Text, b.TextBox_JITU_KEI.Text}
                                                             End Function)
        Assert.Equal(shown(1, moveWork(1)(0), moveWork(1)(1)), moves(#5/12/2026#, #5/31/2026#))
        Assert.Equal(shown(2, moveWork(0)(0) + moveWork(1)(0), moveWork(0)(1) + moveWork(1)(1)), moves(#5/1/2026#, #5/12/2026#))
        UI(Sub()
               b.DataGridView_B_Move.CurrentCell = b.DataGridView_B_Move.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(x) x.Visible)
               RightClick(b.DataGridView_B_Move)
               b.ToolStripMenuItem6.PerformClick()
           End Sub)
        Assert.Equal({"データを削除します、本当によろしいですか？"}, Messages.ToArray())
        Assert.Equal({tool & "|2026/05/12"}, Rows("SELECT BIHIN_CODE, SET_DAY FROM J_BIHIN_MOVE WHERE NITEI_CODE <> ''"))
    End Sub

    ' The period that 設定 gives by month: with a closing day N, from the day after N of the month before to N of the
    ' month; with 末日 (or none), the whole month; without a month it says so. (Both screens have the rule.)
    <Fact>
    Public Sub MonthPeriodsRunToTheClosingDay()
        Dim main = StartMain()
        Dim month = Now.AddMonths(-1)
        Dim ym = month.ToString("yyyy/MM")
        Dim c = Cars(main)
        Dim b = Equipment(main)
        ' The period controls are enabled once a vehicle and an item are chosen.
        AddCar(c, "2t", "品川 1")
        AddEquipment(b, "工具", "発電機", "E-1")
        Messages.Clear()
        Dim period = UI(Function()
                            c.RadioButton_SEL_Tuki.Checked = True
                            c.ComboBox_Y_Month.Text = ym
                            c.ComboBox_Y_Simebi.Text = "20"
                            c.Button_Y_Day_Set.PerformClick()
                            b.RadioButton_SEL_Tuki.Checked = True
                            b.ComboBox_Y_Month.Text = ym
                            b.ComboBox_Y_Simebi.Text = "末日"
                            b.Button_Y_Day_Set.PerformClick()
                            b.ComboBox_Y_Month.Text = ""
                            b.Button_Y_Day_Set.PerformClick()
                            Return {c.TextBox_YO_Start.Text, c.TextBox_YO_End.Text, b.TextBox_YO_Start.Text, b.TextBox_YO_End.Text}
                        End Function)
        Dim first = New Date(month.Year, month.Month, 1)
        Assert.Equal({first.AddMonths(-1).AddDays(20).ToString("yyyy/MM/dd"), first.AddDays(19).ToString("yyyy/MM/dd"),
                      first.ToString("yyyy/MM/dd"), first.AddMonths(1).AddDays(-1).ToString("yyyy/MM/dd")}, period)
        Assert.Equal({"年月が未設定です。"}, Messages.ToArray())
        ' A closing day past the month's end closes on its last day.
        Dim shortMonths = UI(Function()
                                 c.ComboBox_Y_Month.Text = "2025/02"
                                 c.ComboBox_Y_Simebi.Text = "30"
                                 c.Button_Y_Day_Set.PerformClick()
                                 b.ComboBox_Y_Month.Text = "2025/04"
                                 b.ComboBox_Y_Simebi.Text = "31"
                                 b.Button_Y_Day_Set.PerformClick()
                                 Return {c.TextBox_YO_Start.Text, c.TextBox_YO_End.Text, b.TextBox_YO_Start.Text, b.TextBox_YO_End.Text}
                             End Function)
        Assert.Equal({"2025/01/31", "2025/02/28", "2025/04/01", "2025/04/30"}, shortMonths)
    End Sub

    ' 予定日作成 makes at most 101 days, from the first day of the period on.
    <Fact>
    Public Sub AvailabilityDaysStopAfter101Days()
        Dim main = StartMain()
        DayClasses(main, "日勤")
        Dim f = Cars(main)
        Dim car = AddCar(f, "ワゴン", "品川500あ1234")
        Messages.Clear()
        UI(Sub()
               f.RadioButton_SEL_KIKAN.Checked = True
               f.DateTimePicker_K_ST.Value = #1/1/2026#
               f.DateTimePicker_K_ED.Value = #6/30/2026#
               f.Button_Y_Day_Set.PerformClick()
               f.ComboBox_Y_Day_Kubun.SelectedItem = "日勤"
               f.Button_Yotei_Make.PerformClick()
           End Sub)
        Assert.Equal({"101件の予定日を追加しました！"}, Messages.ToArray())
        Assert.Equal({"101|2026/01/01|2026/04/11"}, Rows("SELECT COUNT(*), MIN(SET_DAY), MAX(SET_DAY) FROM J_CAR_YOTEI WHERE CAR_CODE='" & car & "'"))
    End Sub

End Class
