Imports System.IO

Public Class MainTests

    ' The next start of the program on the same data folder: the main window is closed and opened again with
    ' the module values that a new process would hold.
    Private Function Restart(Optional ByVal meanwhile As Action = Nothing) As PRIVIVEX.Form_Main
        UI(Sub()
               PRIVIVEX.My.MyProject.Forms.Form_Main.Close()
               PRIVIVEX.My.MyProject.Forms.Form_Main = Nothing
           End Sub)
        If meanwhile IsNot Nothing Then meanwhile()
        PRIVIVEX.Module_PRIVIVEX.BAN_ID = Nothing : PRIVIVEX.Module_PRIVIVEX.BAN_Pass = Nothing
        PRIVIVEX.Module_PRIVIVEX.BAN_INS_DAY = Nothing : PRIVIVEX.Module_PRIVIVEX.LOGIN_Pass = Nothing
        PRIVIVEX.Module_PRIVIVEX.BAN_Share_FLG = Nothing : PRIVIVEX.Module_PRIVIVEX.BAN_Use_FLG = Nothing
        PRIVIVEX.Module_PRIVIVEX.FilePath = Nothing
        Return UI(Function()
                      Dim main = PRIVIVEX.My.MyProject.Forms.Form_Main
                      main.Show()
                      Return main
                  End Function)
    End Function

    Private ReadOnly Property BackupFolder As String
        Get
            Return Path.Combine(Folder, "C:/Program Files/ZALREVAN/DATA/BACKUP")
        End Get
    End Property

    ' Reads a copy of the database (a backup) outside the program.
    Private Function QueryFile(ByVal file As String, ByVal sql As String) As DataTable
        Dim table As New DataTable
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            Using da As New Mono.Data.Sqlite.SqliteDataAdapter(sql, cn)
                da.Fill(table)
            End Using
        End Using
        Return table
    End Function

    Private Function Child(Of T As Form)() As T
        Return UI(Function() Application.OpenForms.OfType(Of T)().Last())
    End Function

    ' 環境設定 as a user fills it in: the company name, and on the システム page the login password (typed twice) and
    ' 終了時に保存する; then 設定.
    Private Sub Settings(ByVal main As PRIVIVEX.Form_Main, ByVal company As String, Optional ByVal password As String = "", Optional ByVal backupOnExit As Boolean = False)
        UI(Sub() main.環境設定ToolStripMenuItem.PerformClick())
        Dim f = Child(Of PRIVIVEX.Form_J_SET)()
        UI(Sub()
               f.TextBox_Kaisya_Name.Text = company
               f.F_SET_TabControl.SelectedTab = f.システム
               f.TextBox_Login_Pass.Text = password
               f.TextBox_Login_Sub.Text = password
               f.CheckBox_DB_BAK_FLG.Checked = backupOnExit
               f.ValidateChildren()
               f.Button4.PerformClick()
           End Sub)
    End Sub

    ' 環境設定 saves the company data and the system settings to J_KAISYA and ZALREVAN_SYSTEM, once the login
    ' password and its confirmation agree; the next start reads them back. (A user's click on 設定 validates the field
    ' left, which writes it into its row: ValidateChildren here.)
    <Fact>
    Public Sub SettingsAreSavedAndReadByTheNextStart()
        Dim main = StartMain()
        UI(Sub() main.環境設定ToolStripMenuItem.PerformClick())
        Dim f = Child(Of PRIVIVEX.Form_J_SET)()
        UI(Sub()
               f.TextBox_Kaisya_Name.Text = "ザルレバン工業"
               f.TextBox_Jyusho1.Text = "東京都千代田区1-1"
               f.TextBox_Tel.Text = "03-1111-2222"
               f.TextBox_Furi1.Text = "みずほ銀行 本店 普通 1234567"
               f.F_SET_TabControl.SelectedTab = f.システム
               f.TextBox_Syouhi_Zei.Text = "8"
               f.TextBox_First_URL.Text = "http://example.com/home"
               f.TextBox_MAP_URL.Text = "http://example.com/map"
               f.TextBox_TRAIN_URL.Text = "http://example.com/train"
               f.CheckBox_DB_BAK_FLG.Checked = True
               f.CheckBox_USE_Bihin.Checked = True
               f.TextBox_Login_Pass.Text = "pass1"
               f.TextBox_Login_Sub.Text = "pass2"
               f.ValidateChildren()
               f.Button4.PerformClick()
           End Sub)
        Assert.StartsWith("ログインパスワードと確認パスワードが違います！", Messages.Single())
        Assert.True(Query("SELECT * FROM ZALREVAN_SYSTEM WHERE LOGIN_Pass IS NOT NULL AND LOGIN_Pass<>''").Rows.Count = 0)
        UI(Sub()
               f.TextBox_Login_Sub.Text = "pass1"
               f.ValidateChildren()
               f.Button4.PerformClick()
           End Sub)
        Assert.True(UI(Function() f.IsDisposed))
        Dim k = Query("SELECT * FROM J_KAISYA WHERE History_Flg='0'").Rows.Cast(Of DataRow).Single()
        Assert.Equal("ザルレバン工業", k("JISYA_NAME"))
        Assert.Equal("東京都千代田区1-1", k("JISYA_JYUSYO1"))
        Dim s = Query("SELECT * FROM ZALREVAN_SYSTEM WHERE History_Flg='0'").Rows.Cast(Of DataRow).Single()
        Assert.Equal("pass1", s("LOGIN_Pass"))
        Assert.Equal(8L, s("Syohi_Zei"))
        Assert.Equal(True, s("DB_BAK_FLG"))

        main = Restart()
        Assert.Equal("ザルレバン工業", PRIVIVEX.Module_PRIVIVEX.jData_kaisya)
        Assert.Equal("03-1111-2222", PRIVIVEX.Module_PRIVIVEX.jData_Tel)
        Assert.Equal("みずほ銀行 本店 普通 1234567", PRIVIVEX.Module_PRIVIVEX.jData_FURIKOMI1)
        Assert.Equal("8", PRIVIVEX.Module_PRIVIVEX.sData_Syohi_Zei)
        Assert.Equal("http://example.com/home", PRIVIVEX.Module_PRIVIVEX.sData_First_Url)
        Assert.Equal("http://example.com/map", PRIVIVEX.Module_PRIVIVEX.MAP_Url)
        Assert.Equal("http://example.com/train", PRIVIVEX.Module_PRIVIVEX.Train_Url)
        Assert.True(PRIVIVEX.Module_PRIVIVEX.DB_BAK_FLG)
        Assert.True(PRIVIVEX.Module_PRIVIVEX.sData_UseF_BIHIN)
        Assert.False(UI(Function() main.MenuStrip1.Visible))
    End Sub

    ' Closing the main window saves its position, deletes the availability rows that nothing uses (no schedule,
    ' no remark), commits, and with 終了時に保存する copies PRIVIVEX.mdb to BACKUP\PRIVIVEX-BAK.mdb.
    <Fact>
    Public Sub ExitSavesPositionDropsUnusedAvailabilityAndBacksUp()
        Dim main = StartMain()
        Settings(main, "青葉商事", backupOnExit:=True)
        UI(Sub() main.ToolStripMenuItem_Status.PerformClick())
        Dim st = Child(Of PRIVIVEX.Form_Status)()
        UI(Sub()
               st.Button_Add.PerformClick()
               st.TextBox_Class_S.Text = "終日"
               st.TextBox_Class_B.Text = "終日"
               st.ComboBox_Start_Time.Text = "08:00"
               st.ComboBox_End_Time.Text = "17:00"
               st.ValidateChildren()
               st.Button_Save.PerformClick()
           End Sub)
        UI(Sub() main.社員ToolStripMenuItem.PerformClick())
        Dim s = Child(Of PRIVIVEX.Form_SYAIN)()
        UI(Sub()
               s.Button_Add.PerformClick()
               s.TextBox_Name.Text = "山田太郎"
               s.TextBox_Name_Furi.Text = "ヤマダタロウ"
               s.ComboBox_Kadou_St.SelectedIndex = 0
               s.ValidateChildren()
               s.Button_Save.PerformClick()
               s.TabControl_F_SYAIN_DATA.SelectedTab = s.予定
               s.TextBox_YO_Start.Text = Now.ToString("yyyy/MM/dd")
               s.TextBox_YO_End.Text = Now.AddDays(2).ToString("yyyy/MM/dd")
               s.ComboBox_Y_Day_Kubun.SelectedIndex = 1
               s.Button_Yotei_Add.PerformClick()
           End Sub)
        Assert.Equal(3, Query("SELECT * FROM J_SYAIN_YOTEI").Rows.Count)
        UI(Sub()
               s.BindingSource_S_YOTEI.Position = 1
               CType(s.BindingSource_S_YOTEI.Current, DataRowView)("SY_DAY_BIKOU") = "有給"
               s.BindingSource_S_YOTEI.EndEdit()
               s.Button_Yotei_Write.PerformClick()
               main.Location = New Drawing.Point(40, 30)
               main.Close()
           End Sub)
        Assert.Equal("有給", Query("SELECT SY_DAY_BIKOU FROM J_SYAIN_YOTEI").Rows.Cast(Of DataRow).Single()(0))
        Dim w = Query("SELECT * FROM WIN_SET WHERE WIN_NAME='Form_Main'").Rows.Cast(Of DataRow).Single()
        Assert.Equal("40,30", w("loc_x") & "," & w("loc_y"))
        Dim copy = QueryFile(Path.Combine(BackupFolder, "PRIVIVEX-BAK.mdb"), "SELECT SY_DAY_BIKOU FROM J_SYAIN_YOTEI")
        Assert.Equal("有給", copy.Rows.Cast(Of DataRow).Single()(0))
    End Sub

    ' With a login password set in 環境設定, the next start shows only the login box; a wrong password is refused
    ' with its message, the right one opens the menus and the toolbar.
    <Fact>
    Public Sub LoginOpensTheMenusOnlyForThePassword()
        Dim main = StartMain()
        Settings(main, "青葉商事", password:="hiraku")
        main = Restart()
        Assert.Equal({False, False, True}, UI(Function() {main.MenuStrip1.Visible, main.ToolStrip1.Visible, main.GroupBox_Login.Visible}))
        UI(Sub()
               main.TextBox_Login.Text = "hiraku2"
               main.Button_Login.PerformClick()
           End Sub)
        Assert.Equal("パスワードが違います！", Messages.Single())
        Assert.False(UI(Function() main.MenuStrip1.Visible))
        UI(Sub()
               main.TextBox_Login.Text = "hiraku"
               main.Button_Login.PerformClick()
           End Sub)
        Assert.Equal({True, True, False}, UI(Function() {main.MenuStrip1.Visible, main.ToolStrip1.Visible, main.GroupBox_Login.Visible}))
    End Sub

    ' バックアップ copies PRIVIVEX.mdb, held open by the program, to BACKUP\PRIVIVEX-yyyyMMddHHmm.mdb with every
    ' committed row (those of the TableAdapters and of the module's connection), also before 10:00 (the clock is set
    ' to 5 o'clock through the local time zone); a second one in the same minute replaces it.
    <Fact>
    Public Sub BackupCopiesTheOpenDatabase()
        Dim main = StartMain()
        Settings(main, "青葉商事")
        Dim zone = Environment.GetEnvironmentVariable("TZ"), offset = (29 - Date.UtcNow.Hour) Mod 24
        Environment.SetEnvironmentVariable("TZ", "Etc/GMT" & If(offset > 14, "+" & (24 - offset), "-" & offset))
        TimeZoneInfo.ClearCachedData()
        Dim hour As String
        Try
            UI(Sub() main.バックアップToolStripMenuItem.PerformClick())
            hour = Now.ToString("yyyyMMddHH")
        Finally
            Environment.SetEnvironmentVariable("TZ", zone)
            TimeZoneInfo.ClearCachedData()
        End Try
        Dim name = Text.RegularExpressions.Regex.Match(Messages.Last(), "^旧データは(PRIVIVEX-\d{12}\.mdb)で保存しました。$").Groups(1).Value
        Assert.Equal("PRIVIVEX-" & hour, name.Substring(0, 19))
        Assert.EndsWith("05", hour)
        Dim copy = Path.Combine(BackupFolder, name)
        Assert.Equal("青葉商事", QueryFile(copy, "SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
        Assert.Equal(1, QueryFile(copy, "SELECT * FROM WIN_SET WHERE WIN_NAME='Form_J_SET'").Rows.Count)
        Settings(main, "川井建設")
        UI(Sub() main.バックアップToolStripMenuItem.PerformClick())
        name = Messages.Last().Substring(5, 25)
        Assert.Equal("川井建設", QueryFile(Path.Combine(BackupFolder, name), "SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
    End Sub

    ' 復元 puts a chosen backup (here the copy made at the last exit) in place of PRIVIVEX.mdb after backing up the
    ' current one, and the program goes on with its rows; a file whose name lacks PRIVIVEX does nothing.
    <Fact>
    Public Sub RestorePutsTheChosenBackupInPlace()
        Dim main = StartMain()
        Settings(main, "青葉商事", backupOnExit:=True)
        main = Restart()
        Settings(main, "川井建設")
        FileAnswers.Enqueue(Path.Combine(Folder, "ZALREVAN_MAKE.mdb"))
        UI(Sub() main.復元ToolStripMenuItem.PerformClick())
        Assert.Empty(Messages)
        Assert.Equal("川井建設", Query("SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
        FileAnswers.Enqueue(Path.Combine(BackupFolder, "PRIVIVEX-BAK.mdb"))
        UI(Sub() main.復元ToolStripMenuItem.PerformClick())
        Assert.Equal("PRIVIVEX-BAK.mdbを使用データに変更しました。", Messages.Last())
        Assert.Equal("青葉商事", Query("SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
        Dim current = Path.Combine(BackupFolder, Messages.First().Substring(5, 25))
        Assert.Equal("川井建設", QueryFile(current, "SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
        UI(Sub() main.環境設定ToolStripMenuItem.PerformClick())
        Dim f = Child(Of PRIVIVEX.Form_J_SET)()
        Assert.Equal("青葉商事", UI(Function() f.TextBox_Kaisya_Name.Text))
        UI(Sub() f.Button5.PerformClick())
        Assert.Equal("青葉商事", PRIVIVEX.Module_PRIVIVEX.jData_kaisya)
    End Sub

    ' 新規作成, once confirmed, backs up the data and puts the empty database made at the first start in place of
    ' PRIVIVEX.mdb; answered No it changes nothing.
    <Fact>
    Public Sub NewDatabaseReplacesTheDataAfterConfirmation()
        Dim main = StartMain()
        Settings(main, "青葉商事")
        Answers.Enqueue(DialogResult.No)
        UI(Sub() main.ToolStripMenuItem1.PerformClick())
        Assert.Single(Messages)
        Assert.Equal("青葉商事", Query("SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
        UI(Sub() main.ToolStripMenuItem1.PerformClick())
        Assert.Equal(4, Messages.Count)
        Assert.Equal("新規データベース作成終了！", Messages.Last())
        Assert.Equal(DBNull.Value, Query("SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
        Dim old = Path.Combine(BackupFolder, Messages(2).Substring(5, 25))
        Assert.Equal("青葉商事", QueryFile(old, "SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
        Settings(main, "川井建設")
        Assert.Equal("川井建設", Query("SELECT JISYA_NAME FROM J_KAISYA").Rows(0)(0))
    End Sub

    ' DBデバッグ shows the SQL log; SQLテスト runs a statement on the database and shows what a SELECT returns (an
    ' empty statement changes nothing); バージョン情報 shows the program's version.
    <Fact>
    Public Sub DebugLogSqlTestAndVersion()
        Dim main = StartMain()
        UI(Sub() main.SQLテストToolStripMenuItem.PerformClick())
        Dim t = Child(Of PRIVIVEX.Form_SqlTest)()
        UI(Sub()
               t.TextBox_SQL.Text = "INSERT INTO WIN_SET (WIN_NAME, size_x, size_y, loc_x, loc_y) VALUES ('試験1', 300, 200, 10, 20)"
               t.Button_Run.PerformClick()
               t.TextBox_SQL.Text = "INSERT INTO WIN_SET (WIN_NAME, size_x, size_y, loc_x, loc_y) VALUES ('試験2', 400, 300, 30, 40)"
               t.Button_Run.PerformClick()
               t.TextBox_SQL.Text = "SELECT WIN_NAME, loc_y FROM WIN_SET WHERE WIN_NAME LIKE '試験%' ORDER BY WIN_NAME"
               t.Button_Run.PerformClick()
           End Sub)
        Assert.Equal(2, Query("SELECT * FROM WIN_SET WHERE WIN_NAME LIKE '試験%'").Rows.Count)
        Dim grid = Function() UI(Function() String.Join(",", t.DataGridView_Result.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "/" & r.Cells(1).Value)))
        Assert.Equal("試験1/20,試験2/40", grid())
        UI(Sub()
               t.TextBox_SQL.Text = "  "
               t.Button_Run.PerformClick()
           End Sub)
        Assert.Equal("試験1/20,試験2/40", grid())
        Assert.Empty(Messages)
        UI(Sub() main.DBデバッグToolStripMenuItem.PerformClick())
        Dim log = UI(Function() Child(Of PRIVIVEX.Form_Debag)().RichTextBox1.Text)
        Assert.Contains("Access_Open:", log)
        Assert.Contains("VALUES ('試験2', 400, 300, 30, 40)", log)
        UI(Sub() main.バージョン情報ToolStripMenuItem.PerformClick())
        Dim version = UI(Function() Child(Of PRIVIVEX.AboutBox)().LabelVersion.Text)
        ' My.Application.Info describes the entry assembly: the program's exe when it runs, the test runner here.
        Assert.Equal("バージョン " & Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString(), version)
    End Sub

    ' The 100-day trial: within 100 days of the first start 日程表 offers 「新規追加」; once the install day recorded at
    ' the first start lies more than 100 days back (and no share key is set) it hides it.
    <Fact>
    Public Sub TrialEndsAfterHundredDays()
        Dim main = StartMain()
        UI(Sub() main.日程表ToolStripMenuItem.PerformClick())
        Assert.True(UI(Function() main.MDIChildNitei.Button_Data_Add.Visible))
        main = Restart(Sub()
                           Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Folder, "PRIVIVEX.mdb"))
                               cn.Open()
                               Using cmd = cn.CreateCommand()
                                   cmd.CommandText = "UPDATE ZALREVAN_SYSTEM SET BAN_INS_DAY='" & Now.AddDays(-101).ToString("yyyy/MM/dd") & "'"
                                   cmd.ExecuteNonQuery()
                               End Using
                           End Using
                       End Sub)
        UI(Sub() main.日程表ToolStripMenuItem.PerformClick())
        Assert.Equal({False, False}, UI(Function() {main.MDIChildNitei.Button_Data_Add.Visible, main.MDIChildNitei.Button_Yotei_Copy.Visible}))
    End Sub

End Class
