Imports System.Reflection

' Jobs of the site ledger 現場 (Form_Genba_Mst, 台帳›現場): browse, register/edit/delete, recurring
' schedule template, standard work items, site prices, schedules and totals for a period, maps.
Public Class GenbaTests

    Private Shared ReadOnly Year As String = Now.ToString("yy")

    ' Calls a handler of a form as its event would.
    Private Shared Sub Raise(ByVal target As Object, ByVal handler As String, ByVal e As EventArgs)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {target, e})
    End Sub

    ' A right-click on the control: Mono's WM_CONTEXTMENU opens its context menu with the control as SourceControl.
    Private Shared Sub RightClick(ByVal c As Control)
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {Message.Create(c.Handle, &H7B, c.Handle, New IntPtr(-1))})
    End Sub

    ' Day classes through 初期›管理ステータス, customers (元請) through 台帳›取引先, with products through 初期›商品管理 when
    ' asked; then 台帳›現場.
    Private Shared Function Start(Optional ByVal products As Boolean = False) As PRIVIVEX.Form_Main
        Dim main = StartMain()
        UI(Sub()
               main.ToolStripMenuItem_Status.PerformClick()
               Dim st = main.MDIChild_St
               For Each d In {"日勤|08:00|17:00", "夜勤|20:00|05:00"}
                   Dim p = d.Split("|"c)
                   st.Button_Add.PerformClick()
                   TypeInto(st.TextBox_Class_B, p(0))
                   TypeInto(st.TextBox_Class_S, p(0))
                   TypeInto(st.ComboBox_Start_Time, p(1))
                   TypeInto(st.ComboBox_End_Time, p(2))
                   st.Button_Save.PerformClick()
               Next
               main.取引先ToolStripMenuItem.PerformClick()
               Dim tk = main.MDIChildToriSaki
               For Each d In {"山田建設|ヤマダケンセツ|03-1111-1111", "加藤工業|カトウコウギョウ|03-2222-2222"}
                   Dim p = d.Split("|"c)
                   tk.Button_Add.PerformClick()
                   TypeInto(tk.TextBox_Kaisya_F, p(0))
                   TypeInto(tk.TextBox_Kaisya_Furi, p(1))
                   TypeInto(tk.TextBox_K_Tel1, p(2))
                   tk.CheckBox_Moto_Uke.Checked = True
                   tk.Button_Save.PerformClick()
               Next
               If products Then
                   main.ToolStripMenuItem_Syohin.PerformClick()
                   Dim sy = main.MDIChild_Syohin
                   For Each d In {"車両|2t車|15000|10000", "社員|作業員|12000|9000"}
                       Dim p = d.Split("|"c)
                       sy.TabControl_Sel.SelectTab(p(0))
                       sy.Button_Add.PerformClick()
                       TypeInto(sy.ComboBox_SYOHIN_NAME, p(1))
                       TypeInto(sy.TextBox_MONEY_URI, p(2))
                       TypeInto(sy.TextBox_MONEY_KAI, p(3))
                       sy.CheckBox_Yotei_Flg.Checked = True
                       sy.Button_Save.PerformClick()
                   Next
               End If
               main.ToolStripMenuItem3.PerformClick()
           End Sub)
        Messages.Clear()
        Return main
    End Function

    ' 新規追加; the customer picked in the selection dialog that 社名/事業所 opens; the required fields; 保存.
    Private Shared Function AddSite(ByVal main As PRIVIVEX.Form_Main, ByVal customer As String, ByVal name As String, ByVal furi As String, ByVal address As String) As String
        Return UI(Function()
                      Dim g = main.MDIChildGenba
                      g.Button_Add.PerformClick()
                      Dim code = g.TextBox_Genba_Code.Text
                      PickCustomer(g.Button_Kaisya, customer)
                      TypeInto(g.TextBox_Genba_Name, name)
                      TypeInto(g.TextBox14, furi)
                      TypeInto(g.TextBox_Jyusho1, address)
                      TypeInto(g.ComboBox_Tantou1, "田中")
                      g.Button_Save.PerformClick()
                      Assert.Equal("保存しました", Messages.Last())
                      Messages.Clear()
                      Return code
                  End Function)
    End Function

    ' 社名/事業所 opens the customer selection dialog; a double-click on the customer's row hands it back.
    Private Shared Sub PickCustomer(ByVal kaisya As Button, ByVal customer As String)
        kaisya.PerformClick()
        Dim sel = Application.OpenForms.OfType(Of PRIVIVEX.Form_N_Torihiki_Sel)().Last(Function(f) f.Visible)
        Dim row = sel.DataGridView_Torihiki.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = customer)
        Raise(sel, "DataGridView_Torihiki_CellMouseDoubleClick", New DataGridViewCellMouseEventArgs(1, row.Index, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
    End Sub

    ' The 全て tab, then the site of that name as the current one (a click on its row).
    Private Shared Function SelectSite(ByVal main As PRIVIVEX.Form_Main, ByVal name As String) As PRIVIVEX.Form_Genba_Mst
        Return UI(Function()
                      Dim g = main.MDIChildGenba
                      g.TabControl_Sel.SelectTab("全て")
                      Raise(g, "TabControl_T_Genba_NAME_Click", EventArgs.Empty)
                      g.DataGridView_GENBA.CurrentCell = g.DataGridView_GENBA.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = name).Cells(0)
                      Return g
                  End Function)
    End Function

    ' 日程表 › 新規追加 on the day chosen in its calendar; in 日程詳細 the customer and the site through their selection
    ' dialogs (社名/事業所, 現場名), the day class, a planned work item, the head count and the amount billed; 保存.
    Private Shared Sub AddSchedule(ByVal main As PRIVIVEX.Form_Main, ByVal day As Date, ByVal site As String, ByVal dayClass As String, ByVal amount As String)
        UI(Sub()
               main.日程表ToolStripMenuItem.PerformClick()
               main.MDIChildNitei.MonthCalendar_Nit.SetDate(day)
               main.MDIChildNitei.Button_Data_Add.PerformClick()
               Dim n = main.MDIChild_N_Sub
               n.Button_Kaisya.PerformClick()
               Dim ts = main.MDIChild_Torihiki_Sel
               ts.DataGridView_Torihiki.CurrentCell = ts.DataGridView_Torihiki.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "山田建設").Cells(1)
               Raise(ts, "DataGridView_Torihiki_CellMouseDoubleClick", New DataGridViewCellMouseEventArgs(1, ts.DataGridView_Torihiki.CurrentRow.Index, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
               n.Button_Genba.PerformClick()
               Dim gs = main.MDIChild_Genba_Sel
               gs.DataGridView_Gen.CurrentCell = gs.DataGridView_Gen.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("GENBANAME").Value) = site).Cells("GENBANAME")
               Raise(gs, "DataGridView_Gen_CellMouseDoubleClick", New DataGridViewCellMouseEventArgs(1, gs.DataGridView_Gen.CurrentRow.Index, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
               n.ComboBox_Day_Class.SelectedItem = dayClass
               Raise(n, "DataGridView_Main_CellDoubleClick", New DataGridViewCellEventArgs(0, 0))
               TypeInto(n.TextBox_Ninzu, "2")
               TypeInto(n.TextBox_Seikyu_Kingaku, amount)
               n.Button_Data_Write.PerformClick()
               Assert.Equal("データ保存終了！", Messages.Last())
               Messages.Clear()
           End Sub)
    End Sub

    ' The addresses that the code hands on to the WebBrowser of every web view (Form_WEB_VIEW) joining the main window
    ' from now on, after the view's own start page. Mono's WebBrowser has no engine and navigates nowhere, so its host
    ' is wrapped in a proxy that notes each Go on its Navigation and hands the call on.
    Private Shared Function WebViewAddresses(ByVal main As PRIVIVEX.Form_Main) As List(Of String)
        Dim urls As New List(Of String)
        UI(Sub() AddHandler main.Controls.OfType(Of MdiClient)().Single().ControlAdded,
                   Sub(sender, e)
                       Dim view = TryCast(e.Control, PRIVIVEX.Form_WEB_VIEW)
                       If view Is Nothing Then Exit Sub
                       Dim host = GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)
                       Dim proxy As New HostProxy(host.FieldType, host.GetValue(view.WebBrowser1), urls)
                       host.SetValue(view.WebBrowser1, proxy.GetTransparentProxy())
                       AddHandler view.Load, Sub() proxy.Recording = True
                   End Sub)
        Return urls
    End Function

    Private Class HostProxy
        Inherits Runtime.Remoting.Proxies.RealProxy
        Private ReadOnly target As Object
        Private ReadOnly urls As List(Of String)
        Public Recording As Boolean

        Public Sub New(ByVal type As Type, ByVal target As Object, ByVal urls As List(Of String))
            MyBase.New(type)
            Me.target = target
            Me.urls = urls
        End Sub

        Public Overrides Function Invoke(ByVal msg As Runtime.Remoting.Messaging.IMessage) As Runtime.Remoting.Messaging.IMessage
            Dim c = CType(msg, Runtime.Remoting.Messaging.IMethodCallMessage)
            Dim m = CType(c.MethodBase, MethodInfo)
            If m.Name = "Go" AndAlso Recording Then urls.Add(CStr(c.Args(0)))
            Dim result = m.Invoke(target, c.Args)
            If m.Name = "get_Navigation" AndAlso result IsNot Nothing Then result = New HostProxy(m.ReturnType, result, urls) With {.Recording = Recording}.GetTransparentProxy()
            Return New Runtime.Remoting.Messaging.ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class

    Private Shared Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(If(IsDBNull(r.Cells(name).Value), "", r.Cells(name).Value))).ToArray()
    End Function

    Private Shared Function Rows(ByVal sql As String) As String()
        Return Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(Function(x) CStr(If(IsDBNull(x), "", x))))).ToArray()
    End Function

    ' The kana tabs show the sites whose reading falls in their range; 会社別 shows only the sites of the current
    ' site's customer.
    <Fact>
    Public Sub SitesAreListedByKanaTabAndByCustomer()
        Dim main = Start()
        AddSite(main, "山田建設", "本社ビル", "ホンシャビル", "東京都千代田区1-1")
        AddSite(main, "山田建設", "青葉倉庫", "アオバソウコ", "横浜市青葉区2-2")
        AddSite(main, "加藤工業", "川崎工場", "カワサキコウジョウ", "川崎市川崎区3-3")
        AddSite(main, "加藤工業", "赤坂支店", "アカサカシテン", "東京都港区4-4")
        Dim shown = UI(Function()
                           Dim g = main.MDIChildGenba
                           Dim lists As New List(Of String)
                           For Each kana In {"全て", "ア", "カ", "ハ", "マ"}
                               g.TabControl_Sel.SelectTab(kana)
                               Raise(g, "TabControl_T_Genba_NAME_Click", EventArgs.Empty)
                               lists.Add(String.Join(",", Column(g.DataGridView_GENBA, "GENBANAMEDataGridViewTextBoxColumn")))
                           Next
                           g.TabControl_Sel.SelectTab("全て")
                           Raise(g, "TabControl_T_Genba_NAME_Click", EventArgs.Empty)
                           g.DataGridView_GENBA.CurrentCell = g.DataGridView_GENBA.Rows(2).Cells(0)
                           g.CheckBox_Tori_Sel.Checked = True
                           lists.Add(String.Join(",", Column(g.DataGridView_GENBA, "GENBANAMEDataGridViewTextBoxColumn")))
                           Return lists
                       End Function)
        Assert.Equal({"青葉倉庫,赤坂支店,川崎工場,本社ビル", "青葉倉庫,赤坂支店", "川崎工場", "本社ビル", ""}, shown.Take(5))
        Assert.Equal("赤坂支店,川崎工場", shown(5))
    End Sub

    ' 新規追加 gives the next G code; the customer comes from the selection dialog; 保存 writes the site. The
    ' 主担当/担当2/担当3 lists of the site shown offer its own customer's contacts (registered in 担当者). An edit
    ' (address, 稼働区分 with its day class's default times) is saved; 削除 flags the site, which 保存 writes and the
    ' list then hides unless 削除データ表示 is ticked.
    <Fact>
    Public Sub SiteIsRegisteredEditedAndDeleted()
        Dim main = Start()
        ' A contact of each customer through 台帳›担当者; then 台帳›現場 again.
        UI(Sub()
               main.ToolStripMenuItem2.PerformClick()
               Dim t = main.MDIChildTantou
               For Each d In {"山田建設|山田太郎|ヤマダタロウ", "加藤工業|加藤花子|カトウハナコ"}
                   Dim p = d.Split("|"c)
                   t.Button_Add.PerformClick()
                   PickCustomer(t.Button_Kaisya, p(0))
                   TypeInto(t.TextBox_Tantou_Name, p(1))
                   TypeInto(t.TextBox_Tantou_Furi, p(2))
                   t.Button_Save.PerformClick()
               Next
               main.ToolStripMenuItem3.PerformClick()
           End Sub)
        Dim codes = {AddSite(main, "山田建設", "本社ビル", "ホンシャビル", "東京都千代田区1-1"),
                     AddSite(main, "加藤工業", "青葉倉庫", "アオバソウコ", "横浜市青葉区2-2")}
        Assert.Equal({"G" & Year & "0001", "G" & Year & "0002"}, codes)
        Assert.Equal({"G" & Year & "0001|T" & Year & "0001|山田建設|本社ビル|ホンシャビル|東京都千代田区1-1|田中|0|0",
                      "G" & Year & "0002|T" & Year & "0002|加藤工業|青葉倉庫|アオバソウコ|横浜市青葉区2-2|田中|0|0"},
                     Rows("SELECT GENBA_CODE, TORIHIKI_CODE, TORIHIKI_NAME, GENBA_NAME, GENBA_FURI, GENBA_JYUSYO, TANTOU_NAME1, HISTORY_FLG, DIVISION_FLG FROM T_GENBA WHERE ENTRY_DAY IS NOT NULL ORDER BY GENBA_CODE"))
        Dim g = SelectSite(main, "本社ビル")
        Dim contacts = Function() UI(Function() String.Join(",", {g.ComboBox_Tantou1, g.ComboBox_Tantou2, g.ComboBox_Tantou3}.Select(Function(c) String.Join("/", c.Items.Cast(Of String)()))))
        Dim first = contacts()
        Dim times = UI(Function()
                           TypeInto(g.TextBox_Jyusho1, "東京都港区9-9")
                           g.ComboBox_Kadou_kubun.SelectedItem = "夜勤"
                           g.Button_Save.PerformClick()
                           Return g.ComboBox_Start.Text & "-" & g.ComboBox_End.Text
                       End Function)
        Assert.Equal("20:00-05:00", times)
        SelectSite(main, "青葉倉庫")
        Assert.Equal({"山田太郎,山田太郎,山田太郎", "加藤花子,加藤花子,加藤花子"}, {first, contacts()})
        Dim lists = UI(Function()
                           g.Button_Del.PerformClick()
                           g.Button_Save.PerformClick()
                           Dim shown = String.Join(",", Column(g.DataGridView_GENBA, "GENBANAMEDataGridViewTextBoxColumn"))
                           g.CheckBox_List_All.Checked = True
                           Return {shown, String.Join(",", Column(g.DataGridView_GENBA, "GENBANAMEDataGridViewTextBoxColumn"))}
                       End Function)
        Assert.Equal({"本社ビル", "青葉倉庫,本社ビル"}, lists)
        Assert.Equal({"本社ビル|東京都港区9-9|夜勤|20:00|05:00|0", "青葉倉庫|横浜市青葉区2-2||||削除"},
                     Rows("SELECT GENBA_NAME, GENBA_JYUSYO, GENBA_KADO_KUBUN, G_TIME_START, G_TIME_END, DIVISION_FLG FROM T_GENBA ORDER BY GENBA_CODE"))
        Assert.Contains("データを削除します、よろしいですか？", Messages)
    End Sub

    ' 保存 names every empty required field (yellow) and writes nothing; a start time that is no time is
    ' refused too; once both are put right the site is saved.
    <Fact>
    Public Sub SaveNamesTheMissingFieldsAndABadTime()
        Dim main = Start()
        UI(Sub()
               Dim g = main.MDIChildGenba
               g.Button_Add.PerformClick()
               g.Button_Save.PerformClick()
               TypeInto(g.TextBox_Genba_Name, "本社ビル")
               PickCustomer(g.Button_Kaisya, "山田建設")
               TypeInto(g.ComboBox_Tantou1, "田中")
               TypeInto(g.TextBox_Jyusho1, "東京都千代田区1-1")
               TypeInto(g.ComboBox_Start, "25:99")
               g.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({"情報に不備が有ります" & vbCrLf & vbCrLf & "現場名が未設定です" & vbCrLf & "会社名が未設定です" & vbCrLf &
                      "主担当者の名前が未設定です" & vbCrLf & "現場住所が未設定です" & vbCrLf & vbCrLf & "黄色の必須情報を補充して下さい、保存を中止します！",
                      "開始時間は時間では有りません" & vbCrLf}, Messages)
        Assert.Empty(Query("SELECT * FROM T_GENBA").Rows)
        UI(Sub()
               TypeInto(main.MDIChildGenba.ComboBox_Start, "08:30")
               main.MDIChildGenba.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({"本社ビル|山田建設|08:30"}, Rows("SELECT GENBA_NAME, TORIHIKI_NAME, G_TIME_START FROM T_GENBA"))
    End Sub

    ' On the 予定日 tab a day class brings its default times; 予定日作成 by weekday makes one template row per
    ' weekday of the 曜日 list (again: none more), by date one row for that day of the month; an edit in the grid and a
    ' row removed with the right-click 削除 are written by 予定登録. Without a mode chosen it says 「指定エラー！」.
    <Fact>
    Public Sub RecurringTemplateIsMadeByWeekdayAndByDate()
        Dim main = Start()
        Dim code = AddSite(main, "山田建設", "本社ビル", "ホンシャビル", "東京都千代田区1-1")
        Dim g = SelectSite(main, "本社ビル")
        Dim shown = UI(Function()
                           g.TabControl_Gen_Data.SelectedIndex = 1
                           g.Button_Yotei_Make.PerformClick()
                           g.ComboBox_Day_Kubun.SelectedItem = "日勤"
                           Dim times = g.ComboBox_YO_TimeS.Text & "-" & g.ComboBox_YO_TimeE.Text
                           g.RadioButtonYoubi_Sitei.Checked = True
                           g.Button_Yotei_Make.PerformClick()
                           g.Button_Yotei_Make.PerformClick()
                           Dim weekdays = String.Join(",", Column(g.DataGridView_G_YOTEI, "GYYOUBIDataGridViewTextBoxColumn"))
                           g.ComboBox_Day_Kubun.SelectedItem = "夜勤"
                           g.RadioButton_Day_Sitei.Checked = True
                           g.ComboBox_Day_Sitei1.SelectedItem = "15"
                           g.Button_Yotei_Make.PerformClick()
                           g.ComboBox_Day_Kubun.SelectedItem = ""
                           Return {times, weekdays, String.Join(",", Column(g.DataGridView_G_YOTEI, "GYYOUBIDataGridViewTextBoxColumn"))}
                       End Function)
        Assert.Equal({"08:00-17:00", "日,月,火,水,木,金,土", "15,日,月,火,水,木,金,土"}, shown)
        Assert.Equal({"指定エラー！"}, Messages)
        Messages.Clear()
        Assert.Equal({code & "|日|日勤|0|08:00|17:00", code & "|月|日勤|1|08:00|17:00", code & "|火|日勤|2|08:00|17:00",
                      code & "|水|日勤|3|08:00|17:00", code & "|木|日勤|4|08:00|17:00", code & "|金|日勤|5|08:00|17:00",
                      code & "|土|日勤|6|08:00|17:00", code & "|15|夜勤|0|20:00|05:00"},
                     Rows("SELECT GENBA_CODE, GY_YOUBI, GY_DAY_CLASS, VIEW_ORDER1, GY_TIME_START, GY_TIME_END FROM T_GENBA_YOTEI_S WHERE HISTORY_FLG='0' AND DIVISION_FLG='0' ORDER BY ID"))
        UI(Sub()
               g.DataGridView_G_YOTEI.Rows(1).Cells("GYDAYBIKOUDataGridViewTextBoxColumn").Value = "朝礼あり"
               g.Button_Yotei_Write.PerformClick()
               g.DataGridView_G_YOTEI.CurrentCell = g.DataGridView_G_YOTEI.Rows(0).Cells(1)
               RightClick(g.DataGridView_G_YOTEI)
               g.ToolStripMenuItem6.PerformClick()
               g.Button_Yotei_Write.PerformClick()
           End Sub)
        Assert.Equal({"日|朝礼あり", "月|", "火|", "水|", "木|", "金|", "土|"}, Rows("SELECT GY_YOUBI, GY_DAY_BIKOU FROM T_GENBA_YOTEI_S ORDER BY ID"))
    End Sub

    ' By date, 予定日作成 without a day class or without a date says so and makes nothing.
    <Fact>
    Public Sub TemplateByDateNeedsADayClassAndADate()
        Dim main = Start()
        AddSite(main, "山田建設", "本社ビル", "ホンシャビル", "東京都千代田区1-1")
        Dim g = SelectSite(main, "本社ビル")
        UI(Sub()
               g.TabControl_Gen_Data.SelectedIndex = 1
               g.RadioButton_Day_Sitei.Checked = True
               g.ComboBox_Day_Sitei1.SelectedItem = "10"
               g.Button_Yotei_Make.PerformClick()
               g.ComboBox_Day_Kubun.SelectedItem = "日勤"
               g.ComboBox_Day_Sitei1.SelectedItem = ""
               g.Button_Yotei_Make.PerformClick()
           End Sub)
        Assert.Equal({"日付区分が選択されていません！", "日付が選択されていません！"}, Messages)
        Assert.Empty(Query("SELECT * FROM T_GENBA_YOTEI_S").Rows)
    End Sub

    ' With the site's price type A, the 予定作業 tab lists the type's standard products of the chosen category; a
    ' double-click adds it to the site's work items with the category's default counts (車両: 1 car and 1 person,
    ' 社員: 1 person), each shown once; 作業登録 writes them; a row removed with the right-click 削除 goes at the next
    ' 作業登録.
    <Fact>
    Public Sub StandardWorkItemsArePickedFromTheProducts()
        Dim main = Start(products:=True)
        Dim code = AddSite(main, "山田建設", "本社ビル", "ホンシャビル", "東京都千代田区1-1")
        Dim g = SelectSite(main, "本社ビル")
        Dim shown = UI(Function()
                           g.ComboBox_Tanka_Type.SelectedItem = "A"
                           g.TabControl_Gen_Data.SelectedIndex = 2
                           Dim lists As New List(Of String)
                           For Each category In {0, 1}
                               g.TabControl_Yotei_Sel.SelectedIndex = category
                               lists.Add(String.Join(",", Column(g.DataGridView_Main, "SM_SYOHIN_NAME")))
                               Raise(g, "DataGridView_Main_CellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                           Next
                           lists.Add(String.Join(",", Column(g.DataGridView_Sagyo, "SA_SYOHIN_NAME")))
                           g.Button_Sagyo_Write.PerformClick()
                           Return lists
                       End Function)
        Assert.Equal({"2t車", "作業員", "作業員,2t車"}, shown)
        Assert.Equal({code & "|T" & Year & "0001|SO" & Year & "0001|車両|2t車|1|1|0|0|0", code & "|T" & Year & "0001|SO" & Year & "0002|社員|作業員|0|1|0|0|0"},
                     Rows("SELECT GENBA_CODE, TORIHIKI_CODE, SYOHIN_CODE, OYA, SYOHIN_NAME, SYASU, NINZU, KOSU, HISTORY_FLG, DIVISION_FLG FROM T_GENBA_SYOHIN ORDER BY ID"))
        UI(Sub()
               g.DataGridView_Sagyo.CurrentCell = g.DataGridView_Sagyo.Rows(0).Cells("SA_SYOHIN_NAME")
               RightClick(g.DataGridView_Sagyo)
               g.ToolStripMenuItem6.PerformClick()
               g.Button_Sagyo_Write.PerformClick()
           End Sub)
        Assert.Equal({"2t車"}, Rows("SELECT SYOHIN_NAME FROM T_GENBA_SYOHIN"))
        Assert.Equal({"予定作業を保存します、よろしいですか？", "予定作業を保存します、よろしいですか？"}, Messages)
    End Sub

    ' 単価Aから商品作成 copies the type-A prices to the site (「2件追加しました」; again: 「追加単価は有りません」); a price
    ' edited in the grid and a row removed with the right-click 削除 are written by 単価登録; a category tab shows only
    ' the prices of that category.
    <Fact>
    Public Sub SitePricesAreCopiedEditedAndRemoved()
        Dim main = Start(products:=True)
        Dim code = AddSite(main, "山田建設", "本社ビル", "ホンシャビル", "東京都千代田区1-1")
        Dim g = SelectSite(main, "本社ビル")
        Dim shown = UI(Function()
                           g.TabControl_Gen_Data.SelectedIndex = 3
                           g.TabControl_Tanka_Type.SelectedIndex = 1
                           g.Button_TYPE_COPY.PerformClick()
                           g.Button_TYPE_COPY.PerformClick()
                           Dim lists As New List(Of String)
                           For Each category In {1, 2, 0}
                               g.TabControl_Mny_Sel.SelectedIndex = category
                               lists.Add(String.Join(",", Column(g.DataGridView_Tanka_List, "SYOHIN_NAME")))
                           Next
                           g.DataGridView_Tanka_List.Rows(0).Cells("MONEY_URI").Value = 18000
                           g.Button_T_UP.PerformClick()
                           g.DataGridView_Tanka_List.CurrentCell = g.DataGridView_Tanka_List.Rows(1).Cells("MONEY_URI")
                           RightClick(g.DataGridView_Tanka_List)
                           g.ToolStripMenuItem6.PerformClick()
                           g.Button_T_UP.PerformClick()
                           Return lists
                       End Function)
        Assert.Equal({"2t車", "作業員", "作業員,2t車"}, shown)
        Assert.Equal({"2件追加しました", "追加単価は有りません", "商品単価を登録しました", "商品単価を登録しました"}, Messages)
        Assert.Equal({code & "|SO" & Year & "0002|A|社員|作業員|18000|9000|0|0"},
                     Rows("SELECT OYA_CODE, SYOHIN_CODE, TYPE_S, OYA, SYOHIN_NAME, MONEY_URI, MONEY_KAI, HISTORY_FLG, DIVISION_FLG FROM J_SYOHIN_USE"))
    End Sub

    ' 日程一覧 › 設定 loads the site's schedules of the period, its last day included (the fill is handed the day
    ' after it), and shows their count and the billed total; a month closing on the 20th runs from the 21st of the
    ' month before; the day-class filter keeps that class only. 月 without a month says 「年月が未設定です。」.
    <Fact>
    Public Sub SchedulesAndTotalsForAPeriod()
        Dim main = Start(products:=True)
        AddSite(main, "山田建設", "本社ビル", "ホンシャビル", "東京都千代田区1-1")
        AddSite(main, "山田建設", "青葉倉庫", "アオバソウコ", "横浜市青葉区2-2")
        AddSchedule(main, #4/30/2026#, "本社ビル", "日勤", "5000")
        AddSchedule(main, #5/1/2026#, "本社ビル", "日勤", "10000")
        AddSchedule(main, #5/31/2026#, "本社ビル", "夜勤", "20000")
        AddSchedule(main, #6/1/2026#, "本社ビル", "日勤", "40000")
        AddSchedule(main, #5/15/2026#, "青葉倉庫", "日勤", "80000")
        Dim g = SelectSite(main, "本社ビル")
        Dim shown = UI(Function()
                           Dim seen As New List(Of String)
                           Dim look = Sub() seen.Add(g.TextBox_YO_Start.Text & "-" & g.TextBox_YO_End.Text & " " & String.Join(",", Column(g.DataGridView_NITEI_VIEW, "NV_SET_DAY")) &
                                                     " " & g.TextBox_K_CNT.Text & "/" & g.TextBox_JITU_URI.Text & "/" & g.TextBox_JITU_KAI.Text & "/" & g.TextBox_JITU_KEI.Text)
                           g.TabControl_Gen_Data.SelectedIndex = 4
                           g.RadioButton_SEL_KIKAN.Checked = True
                           g.DateTimePicker_K_ST.Value = #5/1/2026#
                           g.DateTimePicker_K_ED.Value = #5/31/2026#
                           g.Button_Y_Day_Set.PerformClick()
                           look()
                           g.RadioButton_SEL_Tuki.Checked = True
                           g.ComboBox_Y_Month.Text = ""
                           g.Button_Y_Day_Set.PerformClick()
                           g.ComboBox_Y_Month.Text = "2026/05"
                           g.ComboBox_Y_Simebi.SelectedItem = "20"
                           g.Button_Y_Day_Set.PerformClick()
                           look()
                           g.ComboBox_Y_Month.Text = "2026/06"
                           g.ComboBox_Y_Simebi.Text = "31"
                           g.Button_Y_Day_Set.PerformClick()
                           look()
                           g.ComboBox_Y_Month.Text = "2026/05"
                           g.ComboBox_Y_Simebi.SelectedItem = "末日"
                           g.Button_Y_Day_Set.PerformClick()
                           g.ComboBox_Y_Day_Kubun.SelectedItem = "夜勤"
                           look()
                           Return seen
                       End Function)
        Assert.Equal({"2026/05/01-2026/05/31 2026/05/01,2026/05/31 2/30000//30000",
                      "2026/04/21-2026/05/20 2026/04/30,2026/05/01 2/15000//15000",
                      "2026/06/01-2026/06/30 2026/06/01 1/40000//40000",
                      "2026/05/01-2026/05/31 2026/05/31 1/20000//20000"}, shown)
        Assert.Equal({"年月が未設定です。"}, Messages)
    End Sub

    ' 地図表示 opens a web view on the site's 座標 (a URL), 現場住所 on the goo map search for its address; without
    ' them each says so and opens nothing.
    <Fact>
    Public Sub MapsOpenTheCoordinatesAndTheAddress()
        Dim main = Start()
        AddSite(main, "山田建設", "本社ビル", "ホンシャビル", "東京都千代田区1-1")
        Dim urls = WebViewAddresses(main)
        Dim g = SelectSite(main, "本社ビル")
        UI(Sub()
               g.Button_Map_View.PerformClick()
               TypeInto(g.TextBox_Zahyou, "http://maps.example.com/?ll=35.6812,139.7671")
               g.Button_Map_View.PerformClick()
               g.Button_Map_View2.PerformClick()
               g.Button_Add.PerformClick()
               g.Button_Map_View2.PerformClick()
               g.Button_Cancel.PerformClick()
           End Sub)
        Assert.Equal({"http://maps.example.com/?ll=35.6812,139.7671", "http://map.goo.ne.jp/search.php?MT=%E6%9D%B1%E4%BA%AC%E9%83%BD%E5%8D%83%E4%BB%A3%E7%94%B0%E5%8C%BA1-1&sw=0&from=web"}, urls)
        Assert.Equal({"座標データが登録されていません", "住所が登録されていません"}, Messages)
        Assert.True(UI(Function() main.MDIChildWeb.Visible AndAlso main.ToolStripButton_Web.Checked))
    End Sub

    ' The codes of new sites, vehicles and equipment run on past the year's 999th: the serial is the four digits after
    ' the letter and the year, so after G..1000 comes G..1001 (not a second G..0001).
    <Fact>
    Public Sub NewCodesRunOnPastTheThousandth()
        Dim main = StartMain()
        Dim yy = Now.ToString("yy")
        Dim sites As New PRIVIVEX.PRIVIVEXDataSet.T_GENBADataTable, cars As New PRIVIVEX.PRIVIVEXDataSet.J_CARDataTable, things As New PRIVIVEX.PRIVIVEXDataSet.J_BIHINDataTable
        sites.AddT_GENBARow(sites.NewT_GENBARow()) : sites(0).GENBA_CODE = "G" & yy & "1000" : sites(0).HISTORY_FLG = "0" : sites(0).DIVISION_FLG = "0"
        cars.AddJ_CARRow(cars.NewJ_CARRow()) : cars(0).CAR_CODE = "C" & yy & "1000" : cars(0).HISTORY_FLG = "0" : cars(0).DIVISION_FLG = "0"
        things.AddJ_BIHINRow(things.NewJ_BIHINRow()) : things(0).BIHIN_CODE = "B" & yy & "1000" : things(0).HISTORY_FLG = "0" : things(0).DIVISION_FLG = "0"
        Call New PRIVIVEX.PRIVIVEXDataSetTableAdapters.T_GENBATableAdapter().Update(sites)
        Call New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_CARTableAdapter().Update(cars)
        Call New PRIVIVEX.PRIVIVEXDataSetTableAdapters.J_BIHINTableAdapter().Update(things)
        UI(Sub()
               main.ToolStripButton_Genba.PerformClick()
               main.MDIChildGenba.Button_Add.PerformClick()
               Assert.Equal("G" & yy & "1001", main.MDIChildGenba.TextBox_Genba_Code.Text)
               main.ToolStripButton_Car.PerformClick()
               main.MDIChild_Car.Button_Add.PerformClick()
               Assert.Equal("C" & yy & "1001", main.MDIChild_Car.TextBox_Car_Code.Text)
               main.ToolStripButton_Bihin.PerformClick()
               main.MDIChild_Bihin.Button_Add.PerformClick()
               Assert.Equal("B" & yy & "1001", main.MDIChild_Bihin.TextBox_bihin_Code.Text)
           End Sub)
    End Sub

End Class
