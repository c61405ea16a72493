Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports PRIVIVEX

' Jobs of the staff screen 社員 (Form_SYAIN, 台帳›社員), its pay statement (Form_Sya_Meisai_Print1) and map windows.
Public Class SyainTests

    ''' <summary>
    ''' The menu click runs in its own UI call before MDIChildSyain is read, so the returned form is
    ''' the one that click opened; every other helper and test then drives that form through it.
    ''' </summary>
    Private Shared Function OpenStaff(ByVal main As Form_Main) As Form_SYAIN
        UI(Sub() main.社員ToolStripMenuItem.PerformClick())
        Return UI(Function() main.MDIChildSyain)
    End Function

    ' 新規追加, then the user types the required fields (a later message) and saves.
    Private Shared Function AddStaff(ByVal f As Form_SYAIN, ByVal name As String, ByVal furi As String, Optional ByVal tel As String = "") As String
        ' 新規追加 runs in a call of its own and the fields are filled in a second one, so the form
        ' has set up its blank record before the text is typed into it.
        UI(Sub() f.Button_Add.PerformClick())
        ' The code box is read after 保存, so it holds the code given on saving: in
        ' RegisterEditAndDeleteStaff the second staff member added gets S, the two-digit year and
        ' 0002. tel defaults to empty, which CsvSaveAndRead sees as an empty TEL column.
        Return UI(Function()
                      f.ComboBox_Kadou_St.Text = "稼動中"
                      f.TextBox_Name.Text = name
                      f.TextBox_Name_Furi.Text = furi
                      f.TextBox_Tel.Text = tel
                      f.Button_Save.PerformClick()
                      Return f.TextBox_SYain_Code.Text
                  End Function)
    End Function

    ' A day class (日付区分) made on the screen 管理ステータス, as the program's lists read them from J_STATUS_MST.
    Private Shared Sub AddDayClass(ByVal main As Form_Main, ByVal name As String)
        ' Opens 管理ステータス and starts a new row; the text is typed and saved in a second call, as
        ' AddStaff does.
        UI(Sub()
               main.ToolStripMenuItem_Status.PerformClick()
               main.MDIChild_St.Button_Add.PerformClick()
           End Sub)
        ' Both the small and the big class get the same name. In MakeAvailabilityDays, adding 日勤
        ' then 夜勤 before the staff screen opens gives the day-class list {"", "日勤", "夜勤"}: a blank
        ' entry, then the classes in the order they were added.
        UI(Sub()
               main.MDIChild_St.TextBox_Class_S.Text = name
               main.MDIChild_St.TextBox_Class_B.Text = name
               main.MDIChild_St.Button_Save.PerformClick()
           End Sub)
    End Sub

    ' The user clicks a kana tab of the staff list (the form reacts to Click).
    Private Shared Sub ClickKana(ByVal f As Form_SYAIN, ByVal text As String)
        ' First throws if no tab has the given text. Setting SelectedTab alone does not raise
        ' Click, so the protected Control.OnClick is called by reflection with EventArgs.Empty to
        ' run the form's Click handlers on the tab control.
        UI(Sub()
               f.TabControl_Sel.SelectedTab = f.TabControl_Sel.TabPages.Cast(Of TabPage).First(Function(t) t.Text = text)
               GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TabControl_Sel, {EventArgs.Empty})
           End Sub)
    End Sub

    ''' <summary>
    ''' Returns the SYAIN_NAME of each bound row in grid order, joined by commas, and "" for an
    ''' empty grid. The new-row placeholder has no DataRowView and is skipped. The tests expect the
    ''' order to follow furigana: サトウ, スズキ, ヤマダ.
    ''' </summary>
    Private Shared Function Listed(ByVal f As Form_SYAIN) As String
        Return UI(Function() String.Join(",", f.DataGridView_J_SYAIN.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(CType(r.DataBoundItem, DataRowView)("SYAIN_NAME")))))
    End Function

    ' 予定 tab: period by dates (期間) and 設定.
    Private Shared Sub SetPeriod(ByVal f As Form_SYAIN, ByVal dayFrom As Date, ByVal dayTo As Date)
        ' The 予定 tab is selected first and 期間 is checked before the dates are set, so 設定 takes the
        ' two pickers' dates and not the month fields. PeriodFromMonthAndClosingDay then reads
        ' them back as "2025/01/30-2025/02/02".
        UI(Sub()
               f.TabControl_F_SYAIN_DATA.SelectedTab = f.予定
               f.RadioButton_SEL_KIKAN.Checked = True
               f.DateTimePicker_K_ST.Value = dayFrom
               f.DateTimePicker_K_ED.Value = dayTo
               f.Button_Y_Day_Set.PerformClick()
           End Sub)
    End Sub

    ' The user right-clicks a grid and chooses 削除 (Mono sets the menu's source control only on a real right-click).
    Private Shared Sub RightClickDelete(ByVal f As Form_SYAIN, ByVal grid As DataGridView, ByVal row As Integer)
        ' The cell chosen is the row's first visible one, because DataGridView refuses a hidden
        ' cell as CurrentCell.
        UI(Sub()
               grid.CurrentCell = grid.Rows(row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
               GetType(ContextMenuStrip).GetMethod("SetSourceControl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ContextMenuStrip1, {grid})
               ' The same ToolStripMenuItem6 deletes from DataGridView_Yotei and from
               ' DataGridView_Tanka_List in these tests, so the source control set just above
               ' decides which grid's current row goes.
               f.ToolStripMenuItem6.PerformClick()
           End Sub)
    End Sub

    ' Writes rows straight into the test's PRIVIVEX.mdb: those that the schedule screens (日程詳細, other jobs) make.
    Private Shared Sub Exec(ByVal sql As String)
        ' Opens a fresh connection on each call to PRIVIVEX.mdb in the test folder; the file is
        ' read as SQLite despite its name.
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "PRIVIVEX.mdb"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                ' busy_timeout (in milliseconds) makes the write wait up to ten seconds while the
                ' program holds a lock, instead of failing at once. SeedJobs relies on all of its
                ' semicolon-separated INSERTs running in this one command.
                cmd.CommandText = "PRAGMA busy_timeout = 10000; " & sql
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Two jobs for staff c1 (one closed) and one outside the period, one for c2; their pay lines (N_MEISAI).
    Private Shared Sub SeedJobs(ByVal c1 As String, ByVal c2 As String)
        ' For the period 2025/06/01–06/05, c1 has two jobs: 06/03 (sales 20000, cost 12000,
        ' closed) and 06/04 (30000, 20000, open). Together they give 2 jobs, 50000, 32000 and a
        ' balance of 18000; only the open one gives 1, 30000, 20000 and 10000. The 05/28 rows and
        ' c2's rows fall outside that staff member and period. c1's pay lines in the period are
        ' 12000 and 20000, a total of 32000.
        Exec("INSERT INTO NITEI_MST (NITEI_CODE, N_SET_DAY, TORIHIKI_NAME, GENBA_NAME, HISTORY_FLG, DIVISION_FLG) VALUES ('N250001','2025/06/03','山田建設','本社ビル','0','0'), ('N250002','2025/06/04','佐藤工業','倉庫','0','0');" &
             "INSERT INTO J_SYAIN_YOTEI (SYAIN_CODE, HISTORY_FLG, DIVISION_FLG, SET_DAY, SY_DAY_CLASS, SY_YOTEI_FLG1, NITEI_CODE, SA_JITU_URI, SA_JITU_KAI, SYAIN_END_FLG) VALUES " &
             "('" & c1 & "','0','0','2025/06/03','日勤',1,'N250001',20000,12000,1), ('" & c1 & "','0','0','2025/06/04','日勤',1,'N250002',30000,20000,0), " &
             "('" & c1 & "','0','0','2025/05/28','日勤',1,'N250002',5000,1000,0), ('" & c2 & "','0','0','2025/06/03','日勤',1,'N250001',7000,3000,0);" &
             "INSERT INTO N_MEISAI (MOTO_CODE, SET_DAY, SYAIN_NAME, TORIHIKI_NAME, GENBA_NAME, HIN_NAME, GOUKEI) VALUES " &
             "('" & c1 & "','2025/06/03','山田太郎','山田建設','本社ビル','作業員',12000), ('" & c1 & "','2025/06/04','山田太郎','佐藤工業','倉庫','作業員',20000), " &
             "('" & c1 & "','2025/05/28','山田太郎','佐藤工業','倉庫','作業員',1000), ('" & c2 & "','2025/06/03','佐藤花子','山田建設','本社ビル','作業員',3000)")
    End Sub

    ' The kana tabs narrow the list by furigana; a tab without staff empties the form and locks its panels.
    <Fact>
    Public Sub BrowseStaffByKanaTab()
        ' Three staff members are added, so the サ tab has two matches (サトウ, スズキ) and ワ has none.
        Dim main = StartMain()
        Dim f = OpenStaff(main)
        AddStaff(f, "山田太郎", "ヤマダタロウ")
        AddStaff(f, "佐藤花子", "サトウハナコ")
        AddStaff(f, "鈴木一郎", "スズキイチロウ")
        ClickKana(f, "サ")
        Assert.Equal("佐藤花子,鈴木一郎", Listed(f))
        ' Which of the two listed staff becomes current is not fixed, so either name is accepted;
        ' a picture is shown even though no photo was registered.
        Assert.Contains(UI(Function() f.TextBox_Name.Text), {"佐藤花子", "鈴木一郎"})
        Assert.NotNull(UI(Function() f.PictureBox_Sya.Image))
        ' With no staff under ワ, the code box is emptied and both the head panel and the data tabs
        ' are disabled.
        ClickKana(f, "ワ")
        Assert.Equal("", Listed(f))
        Assert.Equal("", UI(Function() f.TextBox_SYain_Code.Text))
        Assert.False(UI(Function() f.Panel_Head.Enabled OrElse f.TabControl_F_SYAIN_DATA.Enabled))
        ' 全て brings back all three, sorted by furigana.
        ClickKana(f, "全て")
        Assert.Equal("佐藤花子,鈴木一郎,山田太郎", Listed(f))
    End Sub

    ' 新規追加 gives the next S code; 保存 refuses a missing name, then saves; an edit and a (soft) delete are saved.
    <Fact>
    Public Sub RegisterEditAndDeleteStaff()
        Dim main = StartMain()
        Dim f = OpenStaff(main)
        ' Codes are S, the current two-digit year and a four-digit number counted from 0001.
        Dim yy = Now.ToString("yy")
        UI(Sub() f.Button_Add.PerformClick())
        ' With no name, 保存 shows exactly one message and writes nothing to J_SYAIN.
        UI(Sub()
               f.ComboBox_Kadou_St.Text = "稼動中"
               f.TextBox_Name_Furi.Text = "ヤマダタロウ"
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Contains("名前が未設定です", Messages.Single())
        Assert.Equal(0, Query("SELECT * FROM J_SYAIN").Rows.Count)
        UI(Sub()
               f.TextBox_Name.Text = "山田太郎"
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal("S" & yy & "0001", UI(Function() f.TextBox_SYain_Code.Text))
        Assert.Equal("S" & yy & "0002", AddStaff(f, "佐藤花子", "サトウハナコ", "03-1111-2222"))

        ' Find returns the index of the row whose SYAIN_NAME matches; setting Position makes that
        ' row current for the edit that follows.
        UI(Sub() f.BindingSource_SYA.Position = f.BindingSource_SYA.Find("SYAIN_NAME", "山田太郎"))
        UI(Sub()
               f.TextBox_Tel.Text = "06-3333-4444"
               f.Button_Save.PerformClick()
           End Sub)
        ' 削除 followed by 保存 keeps the row and marks DIVISION_FLG as 削除, as the assertion on column
        ' 5 checks.
        UI(Sub() f.BindingSource_SYA.Position = f.BindingSource_SYA.Find("SYAIN_NAME", "佐藤花子"))
        UI(Sub() f.Button_Del.PerformClick())
        UI(Sub() f.Button_Save.PerformClick())
        ' A new record abandoned with 取消 is not saved, and 新規追加 is enabled again.
        UI(Sub() f.Button_Add.PerformClick())
        UI(Sub() f.TextBox_Name.Text = "取消太郎")
        UI(Sub() f.Button_Cancel.PerformClick())
        Assert.True(UI(Function() f.Button_Add.Enabled))

        Dim rows = Query("SELECT SYAIN_CODE, SYAIN_NAME, SYAIN_FURI, SYAIN_STATUS, SYAIN_TEL, DIVISION_FLG FROM J_SYAIN WHERE HISTORY_FLG='0' ORDER BY SYAIN_CODE").Rows
        Assert.Equal({"S" & yy & "0001", "山田太郎", "ヤマダタロウ", "稼動中", "06-3333-4444", "0"}, rows(0).ItemArray.Select(Function(v) CStr(v)))
        Assert.Equal({"S" & yy & "0002", "佐藤花子", "削除"}, {CStr(rows(1)(0)), CStr(rows(1)(1)), CStr(rows(1)(5))})
        ' The list hides the row marked 削除 until CheckBox_List_All is checked.
        Assert.Equal("山田太郎", Listed(f))
        UI(Sub() f.CheckBox_List_All.Checked = True)
        Assert.Equal("佐藤花子,山田太郎", Listed(f))
    End Sub

    ' 保存 refuses text that is no number or date; a new staff member with a name already registered is
    ' saved only when the user confirms the duplicate warning.
    <Fact>
    Public Sub SaveChecksNumbersDatesAndDuplicates()
        Dim main = StartMain()
        Dim f = OpenStaff(main)
        AddStaff(f, "山田太郎", "ヤマダタロウ")
        UI(Sub() f.TabControl_F_SYAIN_DATA.SelectedTab = f.個人情報)
        ' The first 保存 fails on the height only, and its message lands second to last. The second
        ' fixes the height but fails on the start date, and its message comes last. So SINCYOU
        ' stays null: no save went through.
        UI(Sub()
               f.TextBox_sincyo.Text = "高い"
               f.Button_Save.PerformClick()
           End Sub)
        UI(Sub() f.TabControl_F_SYAIN_DATA.SelectedTab = f.住所)
        UI(Sub()
               f.TextBox_sincyo.Text = "172"
               f.TextBox_kikan_s.Text = "来月"
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal("データの整合性に不備が有ります" & vbCrLf & vbCrLf & "身長は数値では有りません" & vbCrLf, Messages(Messages.Count - 2))
        Assert.Contains("稼動期間-開始日は日付では有りません", Messages.Last())
        Assert.Equal(DBNull.Value, Query("SELECT SINCYOU FROM J_SYAIN").Rows(0)(0))

        Messages.Clear()
        ' Both answers are queued before 保存. The duplicate warning is the second message, and with
        ' this order it is answered with Cancel, which leaves J_SYAIN at one row.
        UI(Sub() f.Button_Add.PerformClick())
        Answers.Enqueue(DialogResult.OK)
        Answers.Enqueue(DialogResult.Cancel)
        UI(Sub()
               f.ComboBox_Kadou_St.Text = "稼動中"
               f.TextBox_Name.Text = "山田太郎"
               f.TextBox_Name_Furi.Text = "ヤマダタロウ"
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Contains("既に同じ名前が登録されています！", Messages(1))
        Assert.Contains("既に同じフリガナが登録されています！", Messages(1))
        ' The warning lists only the fields that match; 携帯電話番号 is not among them here.
        Assert.DoesNotContain("携帯電話番号", Messages(1))
        Assert.Equal(1, Query("SELECT * FROM J_SYAIN").Rows.Count)
        ' Asking again with the same record saves the duplicate, giving two rows named 山田太郎.
        UI(Sub() f.Button_Save.PerformClick())
        Assert.Equal(2, Query("SELECT * FROM J_SYAIN WHERE SYAIN_NAME='山田太郎'").Rows.Count)
    End Sub

    ' 写真登録 copies the chosen file into the data folder as <code>_<file> and keeps the name in the record.
    <Fact>
    Public Sub RegisterPhoto()
        Dim main = StartMain()
        Dim f = OpenStaff(main)
        AddStaff(f, "山田太郎", "ヤマダタロウ")
        ' The second staff member added stays current, so the photo goes to 佐藤花子.
        Dim code = AddStaff(f, "佐藤花子", "サトウハナコ")
        Dim photo = IO.Path.Combine(Folder, "face.png")
        ' A 5×7 PNG is made from NOTHING.JPG; its width of 5 tells it apart from the default
        ' picture.
        Using blank = Drawing.Image.FromFile(IO.Path.Combine(Folder, "NOTHING.JPG")), face = blank.GetThumbnailImage(5, 7, Nothing, IntPtr.Zero)
            face.Save(photo, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' The queued path is the one taken by the file dialog that 写真登録 (Button2) opens.
        FileAnswers.Enqueue(photo)
        UI(Sub() f.Button2.PerformClick())
        UI(Sub() f.Button_Save.PerformClick())
        Assert.Equal(code & "_face.png", UI(Function() f.TextBox_File_Name.Text))
        ' Under Mono on Unix "C:/Program Files/ZALREVAN/DATA" is not a rooted path, so
        ' Path.Combine nests that folder inside the test folder.
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "C:/Program Files/ZALREVAN/DATA", code & "_face.png")))
        Assert.Equal(code & "_face.png", CStr(Query("SELECT SYAIN_PHOTO FROM J_SYAIN WHERE SYAIN_CODE='" & code & "'").Rows(0)(0)))
        Assert.Equal(DBNull.Value, Query("SELECT SYAIN_PHOTO FROM J_SYAIN WHERE SYAIN_CODE<>'" & code & "'").Rows(0)(0))
        Assert.Equal(5, UI(Function() f.PictureBox_Sya.Image.Width))
        ' Moving to the staff member without a photo shows the default NOTHING.JPG again, checked
        ' by comparing widths.
        UI(Sub() f.BindingSource_SYA.Position = f.BindingSource_SYA.Find("SYAIN_NAME", "山田太郎"))
        Assert.Equal(UI(Function() Drawing.Image.FromFile(IO.Path.Combine(Folder, "NOTHING.JPG")).Width), UI(Function() f.PictureBox_Sya.Image.Width))
    End Sub

    ' 予定日作成 adds one availability row per day of the period for the chosen day class, once; 予定登録 saves
    ' edits of the rows and 削除 (right-click) removes one at once.
    <Fact>
    Public Sub MakeAvailabilityDays()
        Dim main = StartMain()
        ' Day classes are made before the staff screen opens, so its day-class list already holds
        ' them.
        AddDayClass(main, "日勤")
        AddDayClass(main, "夜勤")
        Dim f = OpenStaff(main)
        Dim c1 = AddStaff(f, "山田太郎", "ヤマダタロウ")
        Dim c2 = AddStaff(f, "佐藤花子", "サトウハナコ")
        Assert.Equal({"", "日勤", "夜勤"}, UI(Function() f.ComboBox_Y_Day_Kubun.Items.Cast(Of String).ToArray()))
        SetPeriod(f, #6/1/2025#, #6/5/2025#)
        Messages.Clear()
        ' The first click has no day class and refuses. The second adds one row per day of
        ' 06/01–06/05, five in all. The third finds every day already present and adds none.
        UI(Sub() f.Button_Yotei_Add.PerformClick())
        UI(Sub() f.ComboBox_Y_Day_Kubun.Text = "日勤")
        UI(Sub() f.Button_Yotei_Add.PerformClick())
        UI(Sub() f.Button_Yotei_Add.PerformClick())
        Assert.Equal({"日付区分が選択されていません！", "5件の予定日を追加しました！", "予定日の追加は有りません！"}, Messages)
        Dim rows = Query("SELECT SYAIN_CODE, SET_DAY, SY_DAY_CLASS, SYAIN_NAME, SYAIN_FURI, HISTORY_FLG, DIVISION_FLG, SY_YOTEI_FLG1 FROM J_SYAIN_YOTEI ORDER BY SET_DAY").Rows
        Assert.Equal({"2025/06/01", "2025/06/02", "2025/06/03", "2025/06/04", "2025/06/05"}, rows.Cast(Of DataRow).Select(Function(r) CStr(r("SET_DAY"))))
        ' The rows belong to c2, the current staff member. Every column except SET_DAY (index 1)
        ' is compared, and the flag column reads back as "True".
        Assert.All(rows.Cast(Of DataRow), Sub(r) Assert.Equal({c2, "日勤", "佐藤花子", "サトウハナコ", "0", "0", "True"}, r.ItemArray.Where(Function(v, i) i <> 1).Select(Function(v) CStr(v))))
        Assert.Equal(5, UI(Function() f.DataGridView_Yotei.RowCount))

        ' Moving the current cell to row 1 ends the edit of row 0's checkbox, so the bound row
        ' holds False before 予定登録 saves it.
        UI(Sub()
               f.DataGridView_Yotei.CurrentCell = f.DataGridView_Yotei.Rows(0).Cells("SY_YOTEI_FLG1")
               f.DataGridView_Yotei.CurrentCell.Value = False
               f.DataGridView_Yotei.CurrentCell = f.DataGridView_Yotei.Rows(1).Cells("SY_YOTEI_FLG1")
               f.Button_Yotei_Write.PerformClick()
           End Sub)
        Assert.Equal("予定日を保存しました。", Messages.Last())
        Assert.Equal("2025/06/01", CStr(Query("SELECT SET_DAY FROM J_SYAIN_YOTEI WHERE SY_YOTEI_FLG1=0").Rows(0)(0)))
        ' Row 4 is 2025/06/05. It goes from the table at once, without 予定登録, and c1 is left with
        ' no rows at all.
        RightClickDelete(f, f.DataGridView_Yotei, 4)
        Assert.Equal(4, Query("SELECT * FROM J_SYAIN_YOTEI WHERE SYAIN_CODE='" & c2 & "'").Rows.Count)
        Assert.Equal(0, Query("SELECT * FROM J_SYAIN_YOTEI WHERE SET_DAY='2025/06/05'").Rows.Count)
        Assert.Equal(0, Query("SELECT * FROM J_SYAIN_YOTEI WHERE SYAIN_CODE='" & c1 & "'").Rows.Count)
    End Sub

    ' 設定 takes the period from the month and a closing day (the day after the previous month's closing day
    ' to this month's), from the month alone, or from dates; without a month it refuses.
    <Fact>
    Public Sub PeriodFromMonthAndClosingDay()
        Dim main = StartMain()
        Dim f = OpenStaff(main)
        AddStaff(f, "山田太郎", "ヤマダタロウ")
        UI(Sub() f.TabControl_F_SYAIN_DATA.SelectedTab = f.予定)
        ' Reads the start and end boxes that 設定 fills, joined as "start-end".
        Dim period = Function() UI(Function() f.TextBox_YO_Start.Text & "-" & f.TextBox_YO_End.Text)
        UI(Sub()
               ' Month 2025/03 with closing day 20 runs from the day after February's 20th to
               ' March 20th: 2025/02/21 to 2025/03/20.
               f.RadioButton_SEL_Tuki.Checked = True
               f.ComboBox_Y_Month.Text = "2025/03"
               f.ComboBox_Y_Simebi.Text = "20"
               f.Button_Y_Day_Set.PerformClick()
           End Sub)
        Assert.Equal("2025/02/21-2025/03/20", period())
        UI(Sub()
               f.ComboBox_Y_Simebi.Text = "末日"
               f.Button_Y_Day_Set.PerformClick()
           End Sub)
        Assert.Equal("2025/03/01-2025/03/31", period())
        UI(Sub()
               ' Without a month, 設定 refuses and leaves the previous period in the boxes.
               f.ComboBox_Y_Month.Text = ""
               f.Button_Y_Day_Set.PerformClick()
           End Sub)
        Assert.Equal("年月が未設定です。", Messages.Last())
        Assert.Equal("2025/03/01-2025/03/31", period())
        SetPeriod(f, #1/30/2025#, #2/2/2025#)
        Assert.Equal("2025/01/30-2025/02/02", period())
        ' A closing day past the month's end closes on its last day.
        UI(Sub()
               f.RadioButton_SEL_Tuki.Checked = True
               f.ComboBox_Y_Month.Text = "2025/02"
               f.ComboBox_Y_Simebi.Text = "30"
               f.Button_Y_Day_Set.PerformClick()
           End Sub)
        ' Here January's closing day 30 gives the start 01/31, and February 2025 has 28 days, so
        ' the end is 02/28.
        Assert.Equal("2025/01/31-2025/02/28", period())
    End Sub

    ' For the chosen staff member and period, 日程表 lists the jobs with their sales, cost and balance totals
    ' (filter 現場未終了 keeps the open ones) and 給与 lists the pay lines with their total.
    <Fact>
    Public Sub WorkResultsAndPayLinesForPeriod()
        Dim main = StartMain()
        Dim f = OpenStaff(main)
        Dim c1 = AddStaff(f, "山田太郎", "ヤマダタロウ")
        Dim c2 = AddStaff(f, "佐藤花子", "サトウハナコ")
        SeedJobs(c1, c2)
        ' Finding by code makes c1 current before the period is set, so the totals below are c1's.
        UI(Sub() f.BindingSource_SYA.Position = f.BindingSource_SYA.Find("SYAIN_CODE", c1))
        SetPeriod(f, #6/1/2025#, #6/5/2025#)
        UI(Sub() f.TabControl1.SelectedTab = f.TabPage23)
        Assert.Equal({"2", "50000", "32000", "18000"}, UI(Function() {f.TextBox_K_CNT.Text, f.TextBox_JITU_URI.Text, f.TextBox_JITU_KAI.Text, f.TextBox_JITU_KEI.Text}))
        Assert.Equal({"本社ビル", "倉庫"}, UI(Function() f.DataGridView_Kadou.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(CType(r.DataBoundItem, DataRowView)("GENBA_NAME"))).ToArray()))
        ' 現場未終了 drops the closed 06/03 job, leaving 06/04 alone.
        UI(Sub() f.CheckBox_Y_Genba.Checked = True)
        Assert.Equal({"1", "30000", "20000", "10000"}, UI(Function() {f.TextBox_K_CNT.Text, f.TextBox_JITU_URI.Text, f.TextBox_JITU_KAI.Text, f.TextBox_JITU_KEI.Text}))
        ' The pay tab lists c1's two lines in the period: 12000 and 20000, a total of 32000.
        UI(Sub() f.TabControl1.SelectedTab = f.TabPage3)
        Assert.Equal(2, UI(Function() f.DataGridView_Meisai.RowCount))
        Assert.Equal("32000", UI(Function() f.TextBox_Mei_Kei.Text))
    End Sub

    ' 印刷画面 hands the report the chosen staff member's pay lines of the period, its total and the company
    ' (set in 環境設定); an unset period gives 「印刷のステータス設定エラー」.
    <Fact>
    Public Sub PrintPayStatement()
        Dim main = StartMain()
        ' 環境設定 is found through Application.OpenForms; Button4 saves the company data that the
        ' statement later prints.
        UI(Sub() main.環境設定ToolStripMenuItem.PerformClick())
        UI(Sub()
               Dim js = Application.OpenForms.OfType(Of Form_J_SET)().First()
               js.TextBox_Kaisya_Name.Text = "番割サービス"
               js.TextBox_Jyusho1.Text = "東京都港区1-1"
               js.TextBox_Jyusho2.Text = "番割ビル3F"
               js.TextBox_Tel.Text = "03-1111-2222"
               js.TextBox_FAX.Text = "03-1111-3333"
               js.Button4.PerformClick()
           End Sub)
        Dim f = OpenStaff(main)
        Dim c1 = AddStaff(f, "山田太郎", "ヤマダタロウ")
        Dim c2 = AddStaff(f, "佐藤花子", "サトウハナコ")
        SeedJobs(c1, c2)
        UI(Sub() f.BindingSource_SYA.Position = f.BindingSource_SYA.Find("SYAIN_CODE", c1))
        SetPeriod(f, #6/1/2025#, #6/5/2025#)
        UI(Sub() f.TabControl1.SelectedTab = f.TabPage3)
        UI(Sub() f.Button_Print.PerformClick())
        ' Reads back the parameters and the data table that 印刷画面 handed to the report shown in the
        ' print form's viewer.
        Dim report = UI(Function() CType(Application.OpenForms.OfType(Of Form_Sya_Meisai_Print1)().Single().CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportClass))
        Assert.Equal({"番割サービス", "東京都港区1-1", "番割ビル3F", "03-1111-2222", "03-1111-3333", "32000"}, report.ParameterValues.Values.Cast(Of Object).Select(Function(v) CStr(v)))
        Assert.Equal({"Para_Kaisya", "Para_Kaisya_Adl1", "Para_Kaisya_Adl2", "Para_Tel", "Para_Fax", "Para_Kei"}, report.ParameterValues.Keys.Cast(Of String))
        ' Only c1's lines of 06/03 and 06/04 reach the report. The 05/28 line and c2's line are
        ' left out.
        Assert.Equal({c1 & " 2025/06/03 12000", c1 & " 2025/06/04 20000"}, report.DataSourceTable.Rows.Cast(Of DataRow).Select(Function(r) r("MOTO_CODE") & " " & r("SET_DAY") & " " & r("GOUKEI")))

        Messages.Clear()
        ' Clearing the end of the period makes 印刷画面 refuse with its single error message.
        UI(Sub() f.TextBox_YO_End.Text = "")
        UI(Sub() f.Button_Print.PerformClick())
        Assert.Equal({"印刷のステータス設定エラー"}, Messages)
    End Sub

    ' 単価Aから商品作成 copies every type-A product (商品管理) into the staff member's prices; 単価登録 saves an
    ' edited price; 削除 (right-click) removes one price at once.
    <Fact>
    Public Sub StaffPricesFromProducts()
        Dim main = StartMain()
        ' One product on the 社員 tab and one on 車両, each with a buying and a selling price; both
        ' are later copied.
        For Each p In {({"社員", "作業員", "10000", "15000"}), ({"車両", "運転手", "12000", "18000"})}
            UI(Sub()
                   main.ToolStripMenuItem_Syohin.PerformClick()
                   ' The product tab is chosen by its text and 追加 is clicked; the fields are
                   ' filled and saved in the next call.
                   main.MDIChild_Syohin.TabControl_Sel.SelectedTab = main.MDIChild_Syohin.TabControl_Sel.TabPages.Cast(Of TabPage).First(Function(t) t.Text = p(0))
                   main.MDIChild_Syohin.Button_Add.PerformClick()
               End Sub)
            UI(Sub()
                   main.MDIChild_Syohin.ComboBox_SYOHIN_NAME.Text = p(1)
                   main.MDIChild_Syohin.TextBox_MONEY_KAI.Text = p(2)
                   main.MDIChild_Syohin.TextBox_MONEY_URI.Text = p(3)
                   main.MDIChild_Syohin.Button_Save.PerformClick()
               End Sub)
        Next
        Dim f = OpenStaff(main)
        AddStaff(f, "山田太郎", "ヤマダタロウ")
        Dim code = AddStaff(f, "佐藤花子", "サトウハナコ")
        UI(Sub()
               f.TabControl_F_SYAIN_DATA.SelectedTab = f.社員単価
               f.TabControl2.SelectedTab = f.TabPage24
           End Sub)
        ' The copy goes to 佐藤花子, the current staff member, and gives one price row per product.
        UI(Sub() f.Button_T_ADD.PerformClick())
        ' Uses SQLite's || to join code, name and both prices into one string per row, ordered by
        ' SYOHIN_CODE.
        Dim prices = Function() Query("SELECT OYA_CODE || ' ' || SYOHIN_NAME || ' ' || MONEY_KAI || ' ' || MONEY_URI FROM J_SYOHIN_USE ORDER BY SYOHIN_CODE").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        Assert.Equal({code & " 作業員 10000 15000", code & " 運転手 12000 18000"}, prices())
        Assert.Equal(2, UI(Function() f.DataGridView_Tanka_List.RowCount))

        ' As with the schedule grid, moving to row 1 commits the edited price of row 0 before 単価登録
        ' saves it.
        UI(Sub()
               f.DataGridView_Tanka_List.CurrentCell = f.DataGridView_Tanka_List.Rows(0).Cells("MONEY_KAI")
               f.DataGridView_Tanka_List.CurrentCell.Value = 11000
               f.DataGridView_Tanka_List.CurrentCell = f.DataGridView_Tanka_List.Rows(1).Cells("MONEY_KAI")
               f.Button_T_UP.PerformClick()
           End Sub)
        Assert.Equal("商品単価を登録しました", Messages.Last())
        Assert.Equal({code & " 作業員 11000 15000", code & " 運転手 12000 18000"}, prices())
        ' Row 1 is 運転手; it is removed from J_SYOHIN_USE at once.
        RightClickDelete(f, f.DataGridView_Tanka_List, 1)
        Assert.Equal({code & " 作業員 11000 15000"}, prices())
    End Sub

    ' CSV保存 writes the current staff and the company block; CSV読込 adds the rows whose name is not registered,
    ' with new S codes, and skips the header.
    <Fact>
    Public Sub CsvSaveAndRead()
        Dim main = StartMain()
        Dim f = OpenStaff(main)
        Dim c1 = AddStaff(f, "山田太郎", "ヤマダタロウ", "06-1111-2222")
        Dim c2 = AddStaff(f, "佐藤花子", "サトウハナコ")
        Dim csv = IO.Path.Combine(Folder, "staff.csv")
        ' The queued path answers the save dialog that CSV保存 opens.
        FileAnswers.Enqueue(csv)
        UI(Sub() f.Button_CSV_Write.PerformClick())
        Assert.Equal(csv & "で保存しました。", Messages.Last())
        Dim lines = IO.File.ReadAllLines(csv)
        ' The header has nine columns; fields left blank come out as empty columns, so 佐藤花子's row
        ' ends in six commas.
        Assert.Equal({"コード,名前,フリガナ,敬称,郵便番号,住所1,住所2,携帯番号,TEL", c1 & ",山田太郎,ヤマダタロウ,,,,,,06-1111-2222", c2 & ",佐藤花子,サトウハナコ,,,,,,"}, lines.Take(3))
        Assert.Contains("会社名：", lines)
        ' Saving again under the same name (the default one within the same minute) replaces the file.
        FileAnswers.Enqueue(csv)
        UI(Sub() f.Button_CSV_Write.PerformClick())
        Assert.Equal(lines, IO.File.ReadAllLines(csv))

        ' X1 repeats the registered name 佐藤花子 and is skipped. X2 and X3 are added, so the message
        ' reads 2件. Their X codes are not kept: they get S codes 0003 and 0004 after the existing
        ' two.
        IO.File.WriteAllText(csv, lines(0) & vbCrLf & "X1,佐藤花子,サトウハナコ,様,100-0001,東京都,千代田,090,03" & vbCrLf &
                                  "X2,田中三郎,タナカサブロウ,様,530-0001,大阪府,北区,080-1,06-2" & vbCrLf & "X3,高橋四郎,タカハシシロウ,殿,,,,," & vbCrLf)
        FileAnswers.Enqueue(csv)
        UI(Sub() f.Button_CSV_Read.PerformClick())
        Assert.Equal("2件追加しました", Messages.Last())
        ' The string comparison picks the new rows, since every code has the same S-and-year
        ' prefix and the same length.
        Dim added = Query("SELECT SYAIN_CODE, SYAIN_NAME, SYAIN_FURI, KEISYOU, SYAIN_YUBIN, SYAIN_JYUSYO1, SYAIN_JYUSYO2, SYAIN_KEITAI, SYAIN_TEL FROM J_SYAIN WHERE SYAIN_CODE > '" & c2 & "' ORDER BY SYAIN_CODE").Rows
        Dim yy = Now.ToString("yy")
        Assert.Equal({"S" & yy & "0003", "田中三郎", "タナカサブロウ", "様", "530-0001", "大阪府", "北区", "080-1", "06-2"}, added(0).ItemArray.Select(Function(v) CStr(v)))
        Assert.Equal({"S" & yy & "0004", "高橋四郎"}, {CStr(added(1)(0)), CStr(added(1)(1))})
        Assert.Equal("佐藤花子,高橋四郎,田中三郎,山田太郎", Listed(f))
    End Sub

    ' Notes the addresses that a web window's WebBrowser hands on to its host (Mono's has no engine and navigates
    ' nowhere), put between them as the window becomes the active MDI child: the staff screen makes a new window and
    ' navigates it in one click.
    Private Class Navigations
        Inherits RealProxy

        ''' <summary>
        ''' target is the real object that each call is forwarded to; seen is the one list shared by
        ''' the proxy and every proxy it makes, which Watch returns.
        ''' </summary>
        Private ReadOnly target As Object
        Private ReadOnly seen As List(Of String)

        ''' <summary>
        ''' RealProxy needs the type to proxy, here the field's or method's declared type; the
        ''' constructor is private, so proxies come only from Watch and Invoke.
        ''' </summary>
        Private Sub New(ByVal type As Type, ByVal target As Object, ByVal seen As List(Of String))
            MyBase.New(type)
            Me.target = target
            Me.seen = seen
        End Sub

        ''' <summary>
        ''' Every call is forwarded by reflection. The object returned by get_Navigation is wrapped
        ''' too, so a Go made on it is also seen, and Go notes its first argument. The reply carries
        ''' only the return value and no out arguments.
        ''' </summary>
        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            Dim c = CType(msg, IMethodCallMessage)
            Dim method = CType(c.MethodBase, Reflection.MethodInfo)
            Dim result = method.Invoke(target, c.Args)
            If method.Name = "get_Navigation" Then result = New Navigations(method.ReturnType, result, seen).GetTransparentProxy()
            If method.Name = "Go" Then seen.Add(CStr(c.Args(0)))
            Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function

        ''' <summary>
        ''' Finds Mono's private webHost field of WebBrowserBase; each time a Form_WEB_VIEW becomes
        ''' the active MDI child, the field is replaced by a proxy over its current host.
        ''' </summary>
        Public Shared Function Watch(ByVal main As Form_Main) As List(Of String)
            Dim seen As New List(Of String)
            Dim host = GetType(WebBrowserBase).GetField("webHost", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            AddHandler main.MdiChildActivate, Sub()
                                                  Dim web = TryCast(main.ActiveMdiChild, Form_WEB_VIEW)
                                                  ' A host that is already a proxy is left as it is,
                                                  ' so activating the same window again does not wrap
                                                  ' it twice and note each address twice.
                                                  If web Is Nothing OrElse Runtime.Remoting.RemotingServices.IsTransparentProxy(host.GetValue(web.WebBrowser1)) Then Exit Sub
                                                  host.SetValue(web.WebBrowser1, New Navigations(host.FieldType, host.GetValue(web.WebBrowser1), seen).GetTransparentProxy())
                                              End Sub
            Return seen
        End Function
    End Class

    ' 地図表示 opens a new web window on the 座標 address, and one on the goo map of 住所1; without them it says so.
    <Fact>
    Public Sub ShowMaps()
        Dim main = StartMain()
        Dim f = OpenStaff(main)
        AddStaff(f, "山田太郎", "ヤマダタロウ")
        Messages.Clear()
        ' With no 座標 and no 住所1, each button shows its message and opens no window.
        UI(Sub() f.Button_Map_View.PerformClick())
        UI(Sub() f.TabControl_F_SYAIN_DATA.SelectedTab = f.住所)
        UI(Sub() f.Button_Map_View2.PerformClick())
        Assert.Equal({"座標データが登録されていません", "住所が登録されていません"}, Messages)
        ' The watcher is set before the clicks that open web windows, so their first navigation is
        ' noted.
        Dim seen = UI(Function() Navigations.Watch(main))
        UI(Sub() f.TextBox_Zahyou.Text = "http://maps.example/?ll=35.68,139.76")
        UI(Sub() f.Button_Map_View.PerformClick())
        Dim web1 = UI(Function() main.MDIChildWeb)
        UI(Sub() f.TextBox_Jyusho1.Text = "東京都千代田区")
        UI(Sub() f.Button_Map_View2.PerformClick())
        ' The second map opens a new window instead of reusing the first one; the first stays
        ' visible in the same MDI parent. The goo address carries 住所1 URL-encoded as MT.
        Assert.NotSame(web1, UI(Function() main.MDIChildWeb))
        Assert.Equal("http://map.goo.ne.jp/search.php?MT=%E6%9D%B1%E4%BA%AC%E9%83%BD%E5%8D%83%E4%BB%A3%E7%94%B0%E5%8C%BA&sw=0&from=web", seen.Last())
        Assert.Contains("http://maps.example/?ll=35.68,139.76", seen)
        Assert.True(UI(Function() web1.Visible AndAlso main.MDIChildWeb.MdiParent Is main))
    End Sub

End Class
