' Jobs of 初期: the day classes of 管理ステータス, products, starter data and the notices.
Public Class SettingsTests

    ' Two day classes with their default start and end times, added through 管理ステータス, are saved to
    ' J_STATUS_MST in order and offered by the list the schedule forms read.
    <Fact>
    Public Sub DayClassesAreAddedWithTheirTimes()
        Dim main = StartMain()
        UI(Sub()
               main.ToolStripMenuItem_Status.PerformClick()
               Dim status = main.MDIChild_St
               For Each day In {New String() {"平日", "08:00", "17:00"}, New String() {"休日", "09:00", "15:00"}}
                   status.Button_Add.PerformClick()
                   TypeInto(status.TextBox_Class_S, day(0))
                   TypeInto(status.ComboBox_Start_Time, day(1))
                   TypeInto(status.ComboBox_End_Time, day(2))
                   status.Button_Save.PerformClick()
               Next
           End Sub)
        Dim rows = Query("SELECT CLASS_B, CLASS_S, VIEW_S, TIME_START, TIME_END, VIEW_ORDER, DIVISION_FLG FROM J_STATUS_MST ORDER BY VIEW_ORDER")
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal({"Day_Class", "日付区分", "平日", "08:00", "17:00", "1", "0"}, rows.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
        Assert.Equal("休日", CStr(rows.Rows(1)("VIEW_S")))
        Assert.Equal("2", CStr(rows.Rows(1)("VIEW_ORDER")))
        Assert.Equal({"保存しました", "保存しました"}, Messages.ToArray())
    End Sub

    ' With more day classes than the grid shows, a new one is ordered after the last, and ↓ swaps a class with the next
    ' one also when that one is not shown.
    <Fact>
    Public Sub DayClassOrdersGoOnBeyondTheShownRows()
        Dim main = StartMain()
        Dim shown = UI(Function()
                           main.ToolStripMenuItem_Status.PerformClick()
                           Dim status = main.MDIChild_St
                           status.Height -= status.DataGridView_Main.Height - 70
                           For Each day In {"平日", "休日", "祝日", "特別"}
                               status.Button_Add.PerformClick()
                               TypeInto(status.TextBox_Class_S, day)
                               status.Button_Save.PerformClick()
                           Next
                           status.DataGridView_Main.CurrentCell = status.DataGridView_Main.Rows(1).Cells("VIEW_S")
                           status.Button_Down.PerformClick()
                           status.Button_Save.PerformClick()
                           Return status.DataGridView_Main.DisplayedRowCount(False)
                       End Function)
        Assert.InRange(shown, 1, 3)
        Dim rows = Query("SELECT VIEW_S, VIEW_ORDER FROM J_STATUS_MST ORDER BY ID")
        Assert.Equal({"平日 1", "休日 3", "祝日 2", "特別 4"}, rows.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1)).ToArray())
    End Sub

    ' 初期商品設定 opens the starter-data screen on ZALREVAN_MAKE.mdb's SYOKUSYU, with its notice; the items
    ' still being made only tell so.
    <Fact>
    Public Sub StarterDataScreenAndNoticesShowTheirMessages()
        Dim main = StartMain()
        UI(Sub()
               main.ToolStripMenuItem7.PerformClick()
               Dim init = PRIVIVEX.My.MyProject.Forms.Form_Data_Init
               Assert.True(init.Visible)
               Assert.Same(main, init.MdiParent)
               Assert.Equal(0, init.ZalreVan_MAKEDataSet1.SYOKUSYU.Rows.Count)
               main.スキル設定ToolStripMenuItem.PerformClick()
               main.備品設定ToolStripMenuItem.PerformClick()
               main.ダイレクトメニュー表示ToolStripMenuItem.PerformClick()
           End Sub)
        Assert.Equal(4, Messages.Count)
        Assert.StartsWith("この画面は作成中です", Messages(0))
        Assert.Contains("スキル", Messages(1))
        Assert.Contains("備品", Messages(2))
        Assert.StartsWith("開発中です。", Messages(3))
    End Sub

End Class
