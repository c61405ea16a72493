' Jobs of 商品管理 (Form_Syohin, 初期 › 商品管理 or the toolbar's 商品管理): browse, add/edit/delete/reorder,
' copy the type-A products into another type, CSV保存 / CSV読込; and the prices that billing reads from them.
Public Class SyohinTests

    ' A day class through 管理ステータス, as SettingsTests does.
    Private Sub AddDayClass(ByVal main As PRIVIVEX.Form_Main, ByVal name As String, ByVal start As String, ByVal finish As String)
        UI(Sub()
               main.ToolStripMenuItem_Status.PerformClick()
               main.MDIChild_St.Button_Add.PerformClick()
               TypeInto(main.MDIChild_St.TextBox_Class_S, name)
               TypeInto(main.MDIChild_St.ComboBox_Start_Time, start)
               TypeInto(main.MDIChild_St.ComboBox_End_Time, finish)
               main.MDIChild_St.Button_Save.PerformClick()
           End Sub)
    End Sub

    ' 新規追加, the fields, 保存 (on the UI thread).
    Private Sub AddProduct(ByVal f As PRIVIVEX.Form_Syohin, ByVal name As String, ByVal work As String, ByVal uri As String, Optional ByVal kai As String = "", Optional ByVal day As String = "")
        f.Button_Add.PerformClick()
        TypeInto(f.ComboBox_SYOHIN_NAME, name)
        TypeInto(f.ComboBox_SAGYO_NAME, work)
        TypeInto(f.TextBox_MONEY_URI, uri)
        If kai <> "" Then TypeInto(f.TextBox_MONEY_KAI, kai)
        If day <> "" Then f.ComboBox_Day_Class.SelectedItem = day
        f.Button_Save.PerformClick()
    End Sub

    Private Function Shown(ByVal f As PRIVIVEX.Form_Syohin, ByVal column As String) As String()
        Return f.DataGridView_Main.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(column).Value)).ToArray()
    End Function

    Private Function Row(ByVal sql As String) As String()
        Return Query(sql).Rows(0).ItemArray.Select(Function(v) If(IsDBNull(v), "", CStr(v))).ToArray()
    End Function

    ' The list shows the current products of the chosen kind tab and price type; the name, work and 予定表示
    ' filters narrow it, and the count follows.
    <Fact>
    Public Sub ProductsAreBrowsedByKindTypeAndFilters()
        Dim main = StartMain()
        UI(Sub()
               main.ToolStripButton_Syohin.PerformClick()
               Dim f = main.MDIChild_Syohin
               AddProduct(f, "4tトラック", "運搬", "20000")
               f.Button_Add.PerformClick()
               TypeInto(f.ComboBox_SYOHIN_NAME, "4tトラック")
               TypeInto(f.ComboBox_SAGYO_NAME, "待機")
               f.CheckBox_Yotei_Flg.Checked = True
               f.Button_Save.PerformClick()
               AddProduct(f, "2tトラック", "運搬", "15000")
               f.TabControl_Sel.SelectedTab = f.社員
               AddProduct(f, "作業員", "", "12000")
               Assert.Equal({"作業員"}, Shown(f, "SYOHIN_NAME"))
               ' Back on 車両 its lists are made anew, with the names saved since.
               f.TabControl_Sel.SelectedTab = f.車両
               Assert.Equal({"2tトラック", "4tトラック", "4tトラック"}, Shown(f, "SYOHIN_NAME"))
               Assert.Equal("3", f.TextBox_Cnt.Text)
               f.TabControl_TYPE.SelectedTab = f.B
               Assert.Empty(Shown(f, "SYOHIN_NAME"))
               Assert.True(f.Button_TYPE_COPY.Visible)
               Assert.False(f.Button_Add.Visible)
               f.TabControl_TYPE.SelectedTab = f.A
               f.ComboBox_SYOHIN_SEL.SelectedItem = "4tトラック"
               Assert.Equal({"運搬", "待機"}, Shown(f, "SAGYO_NAME"))
               f.ComboBox_SAGYO1_SEL.SelectedItem = "待機"
               Assert.Equal({"待機"}, Shown(f, "SAGYO_NAME"))
               f.ComboBox_SYOHIN_SEL.SelectedItem = ""
               f.ComboBox_SAGYO1_SEL.SelectedItem = ""
               f.CheckBox_yotei_Sel.Checked = True
               Assert.Equal({"待機"}, Shown(f, "SAGYO_NAME"))
               Assert.Equal("1", f.TextBox_Cnt.Text)
           End Sub)
    End Sub

    ' Products added on tab A get an SO code, type A, the current flags, the kind and the chosen day class with
    ' its times; a price is changed, a product moved up within its name and another deleted on confirmation.
    <Fact>
    Public Sub ProductsAreAddedEditedReorderedAndDeleted()
        Dim main = StartMain()
        AddDayClass(main, "平日", "08:00", "17:00")
        Dim yy = Mid(Now, 3, 2)
        UI(Sub()
               main.ToolStripMenuItem_Syohin.PerformClick()
               Dim f = main.MDIChild_Syohin
               AddProduct(f, "4tトラック", "運搬", "20000", "15000", "平日")
               AddProduct(f, "4tトラック", "待機", "5000", "4000", "平日")
               AddProduct(f, "2tトラック", "運搬", "15000")
               Assert.Equal({"2tトラック", "4tトラック", "4tトラック"}, Shown(f, "SYOHIN_NAME"))
               f.DataGridView_Main.CurrentCell = f.DataGridView_Main.Rows(0).Cells("SYOHIN_NAME")
               TypeInto(f.TextBox_MONEY_URI, "16000")
               ' Leaving the fields as they were filled ("15,000", an empty 現着中止) lets the user on.
               Assert.True(f.ValidateChildren())
               f.Button_Save.PerformClick()
               ' The order buttons show when the list is narrowed to one name; its list is made anew on a tab change.
               f.TabControl_Sel.SelectedTab = f.社員
               f.TabControl_Sel.SelectedTab = f.車両
               f.ComboBox_SYOHIN_SEL.SelectedItem = "4tトラック"
               Assert.Equal({"運搬", "待機"}, Shown(f, "SAGYO_NAME"))
               f.DataGridView_Main.CurrentCell = f.DataGridView_Main.Rows(1).Cells("SYOHIN_NAME")
               f.Button_Up.PerformClick()
               f.Button_Save.PerformClick()
               Assert.Equal({"待機", "運搬"}, Shown(f, "SAGYO_NAME"))
               f.DataGridView_Main.CurrentCell = f.DataGridView_Main.Rows(1).Cells("SYOHIN_NAME")
               f.Button_Del.PerformClick()
               Assert.Equal({"待機"}, Shown(f, "SAGYO_NAME"))
           End Sub)
        Assert.Equal({"SO" & yy & "0002", "A", "0", "0", "車両", "平日", "08:00", "17:00", "4000", "5000", "1"},
                     Row("SELECT SYOHIN_CODE, TYPE_S, HISTORY_FLG, DIVISION_FLG, OYA, DAY_CLASS, DEF_S_TIME, DEF_E_TIME, MONEY_KAI, MONEY_URI, VIEW_ORDER FROM J_SYOHIN_MST WHERE SAGYO_NAME='待機'"))
        Assert.Equal({"SO" & yy & "0003", "", "16000", "1"}, Row("SELECT SYOHIN_CODE, DAY_CLASS, MONEY_URI, VIEW_ORDER FROM J_SYOHIN_MST WHERE SYOHIN_NAME='2tトラック'"))
        Assert.Equal(2, Query("SELECT * FROM J_SYOHIN_MST").Rows.Count)
        Assert.Equal("4tトラック(運搬)を商品から削除します。", Messages.Last())
    End Sub

    ' The mistake the code checks for: 保存 without a product name is refused and saves nothing; キャンセル drops
    ' the new row, and gives an edited row back its price.
    <Fact>
    Public Sub SavingWithoutANameIsRefusedAndCancelUndoes()
        Dim main = StartMain()
        UI(Sub()
               main.ToolStripMenuItem_Syohin.PerformClick()
               Dim f = main.MDIChild_Syohin
               AddProduct(f, "4tトラック", "運搬", "20000")
               AddProduct(f, "2tトラック", "運搬", "15000")
               f.Button_Add.PerformClick()
               TypeInto(f.ComboBox_SAGYO_NAME, "待機")
               f.Button_Save.PerformClick()
               Assert.Equal("商品名は必須です、登録を終了します。", Messages.Last())
               f.Button_Cancel.PerformClick()
               Assert.Equal({"2tトラック", "4tトラック"}, Shown(f, "SYOHIN_NAME"))
               Assert.True(f.Button_Add.Enabled)
               f.DataGridView_Main.CurrentCell = f.DataGridView_Main.Rows(0).Cells("SYOHIN_NAME")
               TypeInto(f.TextBox_MONEY_URI, "99000")
               f.Button_Cancel.PerformClick()
               Assert.Equal("15,000", f.TextBox_MONEY_URI.Text)
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({"15000", "20000"}, Query("SELECT MONEY_URI FROM J_SYOHIN_MST ORDER BY MONEY_URI").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    ' On tab B 単価Aから商品コピー adds every type-A product not yet in B, with its prices; a second copy adds none
    ' and leaves a price changed in B.
    <Fact>
    Public Sub TypeAProductsAreCopiedIntoAnotherType()
        Dim main = StartMain()
        UI(Sub()
               main.ToolStripMenuItem_Syohin.PerformClick()
               Dim f = main.MDIChild_Syohin
               AddProduct(f, "4tトラック", "運搬", "20000", "15000")
               AddProduct(f, "2tトラック", "運搬", "15000", "11000")
               f.TabControl_TYPE.SelectedTab = f.B
               f.Button_TYPE_COPY.PerformClick()
               Assert.Equal("2件追加しました", Messages.Last())
               Assert.Equal({"2tトラック", "4tトラック"}, Shown(f, "SYOHIN_NAME"))
               f.DataGridView_Main.CurrentCell = f.DataGridView_Main.Rows(1).Cells("SYOHIN_NAME")
               TypeInto(f.TextBox_MONEY_URI, "22000")
               f.Button_Save.PerformClick()
               f.Button_TYPE_COPY.PerformClick()
               Assert.Equal("追加単価は有りません", Messages.Last())
           End Sub)
        Dim b = Query("SELECT A.SYOHIN_CODE, B.MONEY_URI, B.MONEY_KAI, B.HISTORY_FLG, B.DIVISION_FLG, B.OYA FROM J_SYOHIN_MST A JOIN J_SYOHIN_MST B ON A.SYOHIN_CODE = B.SYOHIN_CODE WHERE A.TYPE_S='A' AND B.TYPE_S='B' ORDER BY B.MONEY_URI")
        Assert.Equal(2, b.Rows.Count)
        Assert.Equal({"15000", "11000", "0", "0", "車両"}, b.Rows(0).ItemArray.Skip(1).Select(Function(v) CStr(v)).ToArray())
        Assert.Equal({"22000", "15000"}, b.Rows(1).ItemArray.Skip(1).Take(2).Select(Function(v) CStr(v)).ToArray())
    End Sub

    ' CSV保存 writes the current products with their prices into the CSV folder; CSV読込 of that file adds back
    ' the one deleted since (and only that one); CSV保存 without prices leaves the amounts empty.
    <Fact>
    Public Sub ProductsAreSavedToCsvAndReadBack()
        Dim main = StartMain()
        Dim withPrices = PRIVIVEX.Module_PRIVIVEX.CsvPath & "\SYOHIN_1.csv"
        Dim without = PRIVIVEX.Module_PRIVIVEX.CsvPath & "\SYOHIN_2.csv"
        UI(Sub()
               main.ToolStripMenuItem_Syohin.PerformClick()
               Dim f = main.MDIChild_Syohin
               AddProduct(f, "4tトラック", "運搬", "20000", "15000")
               AddProduct(f, "2tトラック", "運搬", "15000", "11000")
               FileAnswers.Enqueue(withPrices)
               f.Button_CSV_Write.PerformClick()
               ' Saving again under the same name replaces the file.
               FileAnswers.Enqueue(withPrices)
               f.Button_CSV_Write.PerformClick()
               f.DataGridView_Main.CurrentCell = f.DataGridView_Main.Rows(0).Cells("SYOHIN_NAME")
               f.Button_Del.PerformClick()
               FileAnswers.Enqueue(withPrices)
               f.Button_CSV_Read.PerformClick()
               Assert.Equal("1件追加しました", Messages.Last())
               Assert.Equal({"2tトラック", "4tトラック"}, Shown(f, "SYOHIN_NAME"))
               Answers.Enqueue(DialogResult.OK) : Answers.Enqueue(DialogResult.No)
               FileAnswers.Enqueue(without)
               f.Button_CSV_Write.PerformClick()
           End Sub)
        Dim lines = IO.File.ReadAllLines(withPrices)
        Assert.Single(lines, Function(l) l = lines(0))
        Assert.StartsWith("商品単価のタイプ,親データ,日付区分,表示順,商品名,作業名1,作業名2,買金額,売金額", lines(0))
        Assert.Equal("A,車両,,1,2tトラック,運搬,,11000,15000,,,,,,,,,False,False,,", lines(1))
        Assert.Equal("A,車両,,1,4tトラック,運搬,,15000,20000,,,,,,,,,False,False,,", lines(2))
        Assert.Equal("A,車両,,1,2tトラック,運搬,,,,,,,,,,,,False,False,,", IO.File.ReadAllLines(without)(1))
        Assert.Equal({"A", "0", "0", "車両", "11000", "15000"}, Row("SELECT TYPE_S, HISTORY_FLG, DIVISION_FLG, OYA, MONEY_KAI, MONEY_URI FROM J_SYOHIN_MST WHERE SYOHIN_NAME='2tトラック'"))
        Assert.Equal(2, Query("SELECT * FROM J_SYOHIN_MST").Rows.Count)
    End Sub

    ' What 商品管理 saves is what billing reads: the type-A price of the schedule's day class, else of any day class.
    <Fact>
    Public Sub BillingReadsTheTypeAPricesOfTheDayClass()
        Dim main = StartMain()
        AddDayClass(main, "平日", "08:00", "17:00")
        AddDayClass(main, "休日", "09:00", "15:00")
        UI(Sub()
               main.ToolStripMenuItem_Syohin.PerformClick()
               AddProduct(main.MDIChild_Syohin, "4tトラック", "運搬", "20000", "15000", "平日")
               AddProduct(main.MDIChild_Syohin, "4tトラック", "運搬", "25000", "18000", "休日")
               AddProduct(main.MDIChild_Syohin, "2tトラック", "", "12000", "9000", "平日")
               Assert.Equal("25000", PRIVIVEX.Module_PRIVIVEX.BW_Uri_TankaGET("MONEY_URI", "", "", "休日", "4tトラック", "運搬", ""))
               Assert.Equal("15000", PRIVIVEX.Module_PRIVIVEX.BW_Kai_TankaGET("MONEY_KAI", "", "平日", "4tトラック", "運搬", ""))
               Assert.Equal("9000", PRIVIVEX.Module_PRIVIVEX.BW_Kai_TankaGET("MONEY_KAI", "", "休日", "2tトラック", "", ""))
           End Sub)
    End Sub

End Class
