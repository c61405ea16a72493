Imports System.Reflection

Public Class TorihikiTests

    ' Raises a control's Click as a user's click on it does (a click on a tab of a TabControl).
    Private Shared Sub Click(ByVal c As Object)
        c.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' The back colour that the grid's CellFormatting gives the row's first cell when it is painted.
    Private Shared Function PaintedColour(ByVal grid As DataGridView, ByVal row As Integer) As String
        Dim e As New DataGridViewCellFormattingEventArgs(0, row, grid.Rows(row).Cells(0).Value, GetType(String), New DataGridViewCellStyle With {.BackColor = Drawing.Color.White})
        grid.GetType().GetMethod("OnCellFormatting", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {e})
        Return e.CellStyle.BackColor.Name
    End Function

    ' Whether each row's first cell shows text when the grid draws itself: pixels inside the cell other than its
    ' background. (System.Drawing's Bitmap is made by name: the program's Bitmap stand-in takes the name here.)
    Private Shared Function TextDrawn(ByVal grid As DataGridView) As Boolean()
        Dim picture As Object = Activator.CreateInstance(GetType(Drawing.Image).Assembly.GetType("System.Drawing.Bitmap"), grid.Width, grid.Height)
        grid.DrawToBitmap(picture, New Drawing.Rectangle(0, 0, grid.Width, grid.Height))
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r)
                                                              Dim cell = grid.GetCellDisplayRectangle(0, r.Index, False)
                                                              Dim back As Integer = picture.GetPixel(cell.X + 2, cell.Y + 2).ToArgb()
                                                              Return Enumerable.Range(cell.X + 2, cell.Width - 4).Any(Function(x) Enumerable.Range(cell.Y + 2, cell.Height - 4).Any(Function(y) picture.GetPixel(x, y).ToArgb() <> back))
                                                          End Function).ToArray()
    End Function

    ' The addresses that the code hands to the WebBrowser of each web view (Form_WEB_VIEW) opened from now on, in
    ' order, leaving out the home page that the view opens itself. Mono's WebBrowser has no engine here and drops them,
    ' so its host is wrapped, as the view joins the main window, in a proxy that notes each address handed on.
    Private Shared Function RecordWebViews(ByVal main As PRIVIVEX.Form_Main) As List(Of String)
        Dim urls As New List(Of String)
        UI(Sub()
               AddHandler main.Controls.OfType(Of MdiClient)().Single().ControlAdded,
                   Sub(sender, e)
                       Dim view = TryCast(e.Control, PRIVIVEX.Form_WEB_VIEW)
                       If view Is Nothing Then Exit Sub
                       Dim field = GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)
                       Dim host = field.GetValue(view.WebBrowser1)
                       Dim recorder As New Recorder(field.FieldType, host, urls)
                       field.SetValue(view.WebBrowser1, recorder.GetTransparentProxy())
                       AddHandler view.Load, Sub() recorder.Active = True
                   End Sub
           End Sub)
        Return urls
    End Function

    ' Hands every call on to the browser host; notes the address of each Go on its Navigation.
    Private Class Recorder
        Inherits Runtime.Remoting.Proxies.RealProxy
        Private ReadOnly target As Object
        Private ReadOnly urls As List(Of String)
        Public Active As Boolean

        Public Sub New(ByVal type As Type, ByVal target As Object, ByVal urls As List(Of String))
            MyBase.New(type)
            Me.target = target
            Me.urls = urls
        End Sub

        Public Overrides Function Invoke(ByVal msg As Runtime.Remoting.Messaging.IMessage) As Runtime.Remoting.Messaging.IMessage
            Dim c = CType(msg, Runtime.Remoting.Messaging.IMethodCallMessage)
            Dim m = CType(c.MethodBase, MethodInfo)
            If m.Name = "Go" AndAlso Active AndAlso TypeOf c.Args(0) Is String Then urls.Add(CStr(c.Args(0)))
            Dim result = m.Invoke(target, c.Args)
            If m.Name = "get_Navigation" AndAlso result IsNot Nothing Then result = New Recorder(m.ReturnType, result, urls) With {.Active = Active}.GetTransparentProxy()
            Return New Runtime.Remoting.Messaging.ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class

    ' The context menu request of a right click (WM_CONTEXTMENU): the control opens its ContextMenuStrip for itself.
    Private Shared Sub RightClick(ByVal c As Control)
        Dim m = Message.Create(c.Handle, &H7B, c.Handle, New IntPtr(-1))
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {m})
    End Sub

    Private Shared Function OpenCustomers(ByVal main As PRIVIVEX.Form_Main) As PRIVIVEX.Form_TorihikiSaki
        UI(Sub() main.取引先ToolStripMenuItem.PerformClick())
        Return UI(Function() main.MDIChildToriSaki)
    End Function

    ' 新規追加, the three required fields, 保存 (confirmed; a duplicate warning is answered OK too).
    Private Shared Function AddCustomer(ByVal f As PRIVIVEX.Form_TorihikiSaki, ByVal name As String, ByVal furi As String, ByVal tel As String) As String
        Return UI(Function()
                      f.Button_Add.PerformClick()
                      f.TextBox_Kaisya_F.Text = name
                      f.TextBox_Kaisya_Furi.Text = furi
                      f.TextBox_K_Tel1.Text = tel
                      Dim code = f.TextBox_Torihiki_Code.Text
                      f.Button_Save.PerformClick()
                      Return code
                  End Function)
    End Function

    Private Shared Function GridNames(ByVal f As PRIVIVEX.Form_TorihikiSaki) As String()
        Return UI(Function() f.DataGridView_Torihiki.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("TORIHIKINAMEDataGridViewTextBoxColumn").Value)).ToArray())
    End Function

    ' The list shows the customers of the chosen kana tab (by furigana), and the deleted ones only on request.
    <Fact>
    Public Sub BrowseCustomersByKanaTabAndDeletedOnRequest()
        Dim main = StartMain()
        Dim f = OpenCustomers(main)
        AddCustomer(f, "青木工業", "アオキコウギョウ", "03-1111-0001")
        AddCustomer(f, "加藤商事", "カトウショウジ", "03-1111-0002")
        AddCustomer(f, "木村建設", "キムラケンセツ", "03-1111-0003")
        AddCustomer(f, "ABC物流", "ABCブツリュウ", "03-1111-0004")
        Dim tab = Function(t As String) As String()
                      UI(Sub()
                             f.TabControl_Sel.SelectedTab = f.TabControl_Sel.TabPages(t)
                             Click(f.TabControl_Sel)
                         End Sub)
                      Return GridNames(f)
                  End Function
        Assert.Equal({"加藤商事", "木村建設"}, tab("カ"))
        Assert.Equal({"青木工業"}, tab("ア"))
        Assert.Equal({"ABC物流"}, tab("AB"))
        Assert.Equal(4, tab("全て").Length)
        ' 削除 the customer 加藤商事 and save: it leaves the カ tab until 削除データ表示 is ticked, and is shown red.
        tab("カ")
        UI(Sub()
               f.BindingSource_TORI.Position = 0
               f.Button_Del.PerformClick()
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal({"木村建設"}, GridNames(f))
        UI(Sub() f.CheckBox_List_All.Checked = True)
        Assert.Equal({"加藤商事", "木村建設"}, GridNames(f))
        Assert.Equal({"Red", "White"}, UI(Function() {PaintedColour(f.DataGridView_Torihiki, 0), PaintedColour(f.DataGridView_Torihiki, 1)}))
        ' The names can be read in the list as it is drawn.
        Assert.Equal({True, True}, UI(Function() TextDrawn(f.DataGridView_Torihiki)))
    End Sub

    ' A new customer gets the next T code of the year and is saved only with its name, furigana and TEL1; a second
    ' one with the same TEL1 is warned about and saved on OK; an edit is saved; 削除 marks the row, saved with 保存.
    <Fact>
    Public Sub RegisterEditAndDeleteCustomers()
        Dim main = StartMain()
        Dim f = OpenCustomers(main)
        Dim yy = Now.ToString("yy")
        UI(Sub()
               f.Button_Add.PerformClick()
               f.TextBox_Kaisya_F.Text = "青木工業"
               f.TextBox_K_Tel1.Text = "03-1111-2222"
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal("必須情報に不備が有ります" & vbCrLf & vbCrLf & "会社名フリガナが未設定です" & vbCrLf & vbCrLf & "黄色の必須情報を補充して下さい、保存を中止します！", Messages.Single())
        Assert.Equal(0, Query("SELECT * FROM T_KAISYA").Rows.Count)
        UI(Sub()
               f.TextBox_Kaisya_Furi.Text = "アオキコウギョウ"
               f.Button_Save.PerformClick()
           End Sub)
        Dim second = AddCustomer(f, "赤井商事", "アカイショウジ", "03-1111-2222")
        Assert.Equal("T" & yy & "0002", second)
        Assert.Contains("既に同じTELが登録されています！" & vbCrLf & vbCrLf & vbCrLf & "登録しますか？", Messages)
        Dim rows = Query("SELECT TORIHIKI_CODE, TORIHIKI_NAME, HONTEN_FURI, KAISYA_TEL1, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY FROM T_KAISYA ORDER BY TORIHIKI_CODE").Rows
        Assert.Equal({"T" & yy & "0001", "青木工業", "アオキコウギョウ", "03-1111-2222", "0", "0"}, rows(0).ItemArray.Take(6).Select(Function(v) CStr(v)).ToArray())
        Assert.Equal({"T" & yy & "0002", "赤井商事", "アカイショウジ"}, rows(1).ItemArray.Take(3).Select(Function(v) CStr(v)).ToArray())
        Assert.False(IsDBNull(rows(1)("ENTRY_DAY")))

        ' Edit the first (the list shows the ア tab sorted by furigana: アオキ, アカイ).
        Assert.Equal({"青木工業", "赤井商事"}, GridNames(f))
        UI(Sub()
               f.BindingSource_TORI.Position = 0
               f.TextBox_K_Tel1.Text = "03-3333-4444"
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal("03-3333-4444", CStr(Query("SELECT KAISYA_TEL1 FROM T_KAISYA WHERE TORIHIKI_NAME='青木工業'").Rows(0)(0)))

        ' Delete the second: it leaves the list at once and is marked in the database by the next save.
        UI(Sub()
               f.BindingSource_TORI.Position = 1
               f.Button_Del.PerformClick()
           End Sub)
        Assert.Equal({"青木工業"}, GridNames(f))
        UI(Sub() f.Button_Save.PerformClick())
        Assert.Equal("削除", CStr(Query("SELECT DIVISION_FLG FROM T_KAISYA WHERE TORIHIKI_NAME='赤井商事'").Rows(0)(0)))
    End Sub

    ' The selection dialog that the code opened last (Form_N_Torihiki_Sel is made anew by each 社名 button).
    Private Shared Function Selector() As PRIVIVEX.Form_N_Torihiki_Sel
        Return UI(Function() Application.OpenForms.OfType(Of PRIVIVEX.Form_N_Torihiki_Sel)().Last())
    End Function

    ' A double click on the row of the dialog's grid that shows the named customer.
    Private Shared Sub Pick(ByVal sel As PRIVIVEX.Form_N_Torihiki_Sel, ByVal name As String)
        UI(Sub()
               Dim grid = sel.DataGridView_Torihiki
               Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = name).Index
               Dim e As New DataGridViewCellMouseEventArgs(1, row, 5, 5, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
               grid.GetType().GetMethod("OnCellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {e})
           End Sub)
    End Sub

    ' A contact is registered for the customer picked in the selection dialog, with its name and furigana required;
    ' edited; and 削除 marks it, saved with 保存.
    <Fact>
    Public Sub RegisterEditAndDeleteContacts()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        Dim aoki = AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        Dim kato = AddCustomer(c, "加藤商事", "カトウショウジ", "03-1111-0002")
        Messages.Clear()
        UI(Sub() main.ToolStripMenuItem2.PerformClick())
        Dim f = UI(Function() main.MDIChildTantou)
        Dim yy = Now.ToString("yy")
        UI(Sub()
               f.Button_Add.PerformClick()
               f.Button_Kaisya.PerformClick()
           End Sub)
        Pick(Selector(), "加藤商事")
        UI(Sub()
               f.TextBox_Tantou_Name.Text = "佐藤一郎"
               f.TextBox_Tantou_TEL.Text = "090-0000-0001"
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal("必須情報に不備が有ります" & vbCrLf & vbCrLf & "名前フリガナが未設定です" & vbCrLf & vbCrLf & "黄色の必須情報を補充して下さい、保存を中止します！", Messages.Single())
        UI(Sub()
               f.TextBox_Tantou_Furi.Text = "サトウイチロウ"
               f.Button_Save.PerformClick()
               f.Button_Add.PerformClick()
               f.Button_Kaisya.PerformClick()
           End Sub)
        Pick(Selector(), "青木工業")
        UI(Sub()
               f.TextBox_Tantou_Name.Text = "田中花子"
               f.TextBox_Tantou_Furi.Text = "タナカハナコ"
               f.Button_Save.PerformClick()
           End Sub)
        Dim rows = Query("SELECT TANTOU_CODE, TORIHIKI_CODE, TANTOU_NAME, TANTOU_FURI, TANTOU_TEL, HISTORY_FLG, DIVISION_FLG FROM T_TANTOU ORDER BY TANTOU_CODE").Rows
        Assert.Equal({"TT" & yy & "0001", kato, "佐藤一郎", "サトウイチロウ", "090-0000-0001", "0", "0"}, rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
        Assert.Equal({"TT" & yy & "0002", aoki, "田中花子"}, rows(1).ItemArray.Take(3).Select(Function(v) CStr(v)).ToArray())

        ' The サ tab lists 佐藤 with his company; his TEL is edited; then, in the full list, he is deleted.
        UI(Sub()
               f.TabControl_Sel.SelectedTab = f.TabPage5
               Click(f.TabControl_Sel)
           End Sub)
        Assert.Equal({"佐藤一郎", "加藤商事"}, UI(Function() {f.TextBox_Tantou_Name.Text, f.TextBox_Kaisya_Name.Text.Trim()}))
        UI(Sub()
               f.TextBox_Tantou_TEL.Text = "090-0000-0009"
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal("090-0000-0009", CStr(Query("SELECT TANTOU_TEL FROM T_TANTOU WHERE TANTOU_NAME='佐藤一郎'").Rows(0)(0)))
        UI(Sub()
               f.TabControl_Sel.SelectedTab = f.TabPage3
               Click(f.TabControl_Sel)
               f.BindingSource_TAN.Position = f.BindingSource_TAN.Find("TANTOU_NAME", "佐藤一郎")
               f.Button_Del.PerformClick()
               f.Button_Save.PerformClick()
           End Sub)
        Assert.Equal("削除", CStr(Query("SELECT DIVISION_FLG FROM T_TANTOU WHERE TANTOU_NAME='佐藤一郎'").Rows(0)(0)))
        Assert.Equal(1, UI(Function() f.DataGridView_Tan.RowCount))
    End Sub

    ' 担当者追加 opens 担当者 with a new contact of the customer; once saved it is in the customer's contact list.
    ' 現場追加 opens 現場 with a new site of the customer; once saved it is in the customer's site list, and a double
    ' click on it opens it in 現場.
    <Fact>
    Public Sub AddContactsAndSitesFromTheCustomer()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        Dim aoki = AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        AddCustomer(c, "赤井商事", "アカイショウジ", "03-1111-0002")
        UI(Sub()
               c.BindingSource_TORI.Position = 0
               c.TabControl_TORI_DATA.SelectedTab = c.TabPage18
               c.Button3.PerformClick()
           End Sub)
        Dim t = UI(Function() main.MDIChildTantou)
        Assert.Equal({aoki, "青木工業"}, UI(Function() {t.TextBox_Torihiki_Code.Text, t.TextBox_Kaisya_Name.Text}))
        For Each n In {"佐藤一郎|サトウイチロウ", "田中花子|タナカハナコ"}
            UI(Sub()
                   If t.Button_Add.Enabled Then c.Button3.PerformClick()
                   t.TextBox_Tantou_Name.Text = n.Split("|"c)(0)
                   t.TextBox_Tantou_Furi.Text = n.Split("|"c)(1)
                   t.Button_Save.PerformClick()
               End Sub)
        Next
        Assert.Equal({"佐藤一郎", "田中花子"}, Query("SELECT TANTOU_NAME FROM T_TANTOU WHERE TORIHIKI_CODE='" & aoki & "' ORDER BY TANTOU_CODE").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        Assert.Equal(2, UI(Function() c.BindingSource_TAN.Count))

        UI(Sub()
               c.TabControl_TORI_DATA.SelectedTab = c.TabPage16
               c.Button2.PerformClick()
           End Sub)
        Dim g = UI(Function() main.MDIChildGenba)
        Assert.Equal({aoki, "青木工業"}, UI(Function() {g.TextBox_Torihiki_Code.Text, g.TextBox_Kaisya_Name.Text}))
        UI(Sub()
               g.TextBox_Genba_Name.Text = "青木ビル"
               g.ComboBox_Tantou1.Text = "佐藤一郎"
               g.TextBox_Jyusho1.Text = "東京都港区1-1"
               g.Button_Save.PerformClick()
           End Sub)
        Dim site = Query("SELECT GENBA_CODE, TORIHIKI_CODE FROM T_GENBA WHERE GENBA_NAME='青木ビル'").Rows(0)
        Assert.Equal(aoki, CStr(site("TORIHIKI_CODE")))
        Assert.Equal(1, UI(Function() c.BindingSource_Genba.Count))
        UI(Sub()
               Dim grid = c.DataGridView_T_Genba
               grid.CurrentCell = grid.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(x) x.Visible)
               grid.GetType().GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {New DataGridViewCellEventArgs(grid.CurrentCell.ColumnIndex, 0)})
           End Sub)
        Assert.Equal({CStr(site("GENBA_CODE")), "History_Flg='0' And TORIHIKI_CODE='" & aoki & "'"}, UI(Function() {g.TextBox_Genba_Code.Text, g.BindingSource_Genba.Filter}))
    End Sub

    ' 地図表示 hands the 座標 field to the web view as its address (empty: 「座標データが登録されていません」); 住所1
    ' hands goo's map search for the address (after showing the address's bytes); 検索 hands goo's postcode search.
    <Fact>
    Public Sub MapsAndPostcodeOfTheCustomerGoToTheWebView()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        AddCustomer(c, "赤井商事", "アカイショウジ", "03-1111-0002")
        Dim urls = RecordWebViews(main)
        UI(Sub() c.Button_Map_View.PerformClick())
        Assert.Equal("座標データが登録されていません", Messages.Last())
        UI(Sub()
               c.TabControl_TORI_DATA.SelectedTab = c.TabPage14
               c.TextBox_Zahyou.Text = "http://maps.example.jp/?ll=35.6,139.7"
               c.TextBox_Jyusho1.Text = "東京都港区"
               c.TextBox_Zip.Text = "105-0011"
               c.Button_Map_View.PerformClick()
               c.Button_Map_View2.PerformClick()
               c.Button_ADL_Serch.PerformClick()
           End Sub)
        Assert.Equal({"http://maps.example.jp/?ll=35.6,139.7", "http://map.goo.ne.jp/search.php?MT=%E6%9D%B1%E4%BA%AC%E9%83%BD%E6%B8%AF%E5%8C%BA&sw=0&from=web", "http://postcode.goo.ne.jp/search.php?MT=105-0011&kind=2&kana="}, urls.ToArray())
        Assert.Equal(String.Concat(Text.Encoding.Unicode.GetBytes("東京都港区").Select(Function(b) ChrW(b))), Messages.Last())
        Assert.True(UI(Function() main.MDIChildWeb.Visible AndAlso main.MDIChildWeb.MdiParent Is main))
    End Sub

    ' CSV保存 writes the current customers (not the deleted ones) in code order under a header, then the own
    ' company, into the file chosen in the save dialog (offered in the CSV folder as TORIHIKI_yyyyMMddHHmm.csv).
    <Fact>
    Public Sub CustomersAreSavedAsCsv()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        Dim aoki = AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        Dim akai = AddCustomer(c, "赤井商事", "アカイショウジ", "03-1111-0002")
        Dim kato = AddCustomer(c, "加藤商事", "カトウショウジ", "03-1111-0003")
        UI(Sub()
               c.BindingSource_TORI.Position = 1
               c.TabControl_TORI_DATA.SelectedTab = c.TabPage14
               c.TextBox_Zip.Text = "105-0011"
               c.TextBox_Jyusho1.Text = "東京都港区"
               c.ComboBox_Keisyou.Text = "御中"
               c.Button_Save.PerformClick()
               c.BindingSource_TORI.Position = 0
               c.Button_Del.PerformClick()
               c.Button_Save.PerformClick()
           End Sub)
        Dim file = IO.Path.Combine(Folder, "C:/Program Files/ZALREVAN/DATA/CSV", "torihiki.csv")
        FileAnswers.Enqueue(file)
        UI(Sub() c.Button_CSV_Write.PerformClick())
        Assert.Equal(file & "で保存しました。", Messages.Last())
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal({"コード,会社名,会社名フリガナ,郵便番号,住所1,住所2,TEL1,TEL2,FAX,敬称",
                      akai & ",赤井商事,アカイショウジ,105-0011,東京都港区,,03-1111-0002,,,御中",
                      kato & ",加藤商事,カトウショウジ,,,,03-1111-0003,,,", "", "", ""}, lines.Take(6).ToArray())
        Assert.StartsWith("会社名：", lines(7))
    End Sub

    ' CSV保存 into a file that is there already replaces it; a name holding a comma is written in quotes.
    <Fact>
    Public Sub CsvSaveReplacesTheChosenFileAndQuotesAComma()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        Dim aoki = AddCustomer(c, "青木工業,本社", "アオキコウギョウ", "03-1111-0001")
        Dim file = IO.Path.Combine(Folder, "C:/Program Files/ZALREVAN/DATA/CSV", "torihiki.csv")
        For i = 1 To 2
            FileAnswers.Enqueue(file)
            UI(Sub() c.Button_CSV_Write.PerformClick())
        Next
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal({"コード,会社名,会社名フリガナ,郵便番号,住所1,住所2,TEL1,TEL2,FAX,敬称", aoki & ",""青木工業,本社"",アオキコウギョウ,,,,03-1111-0001,,,"}, lines.Take(2).ToArray())
        Assert.Equal(1, lines.Count(Function(l) l.StartsWith("コード,")))
    End Sub

    ' CSV読込 of a file that CSV保存 wrote adds, under new T codes, the customers whose name is not among the current
    ' ones (here the one deleted since), skipping the header and stopping at the own-company block.
    <Fact>
    Public Sub CustomersAreReadFromCsv()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        AddCustomer(c, "赤井商事", "アカイショウジ", "03-1111-0002")
        Dim file = IO.Path.Combine(Folder, "C:/Program Files/ZALREVAN/DATA/CSV", "torihiki.csv")
        FileAnswers.Enqueue(file)
        UI(Sub() c.Button_CSV_Write.PerformClick())
        UI(Sub()
               c.BindingSource_TORI.Position = 0
               c.Button_Del.PerformClick()
               c.Button_Save.PerformClick()
           End Sub)
        FileAnswers.Enqueue(file)
        UI(Sub() c.Button_CSV_Read.PerformClick())
        Assert.Equal("1件追加しました", Messages.Last())
        Dim rows = Query("SELECT TORIHIKI_CODE, TORIHIKI_NAME, HONTEN_FURI, KAISYA_TEL1, HISTORY_FLG, DIVISION_FLG FROM T_KAISYA ORDER BY ID").Rows
        Assert.Equal(3, rows.Count)
        Assert.Equal({"T" & Now.ToString("yy") & "0003", "青木工業", "アオキコウギョウ", "03-1111-0001", "0", "0"}, rows(2).ItemArray.Select(Function(v) CStr(v)).ToArray())
        Assert.Equal({"青木工業", "赤井商事"}, GridNames(c))
        ' Read again: nothing is missing now.
        FileAnswers.Enqueue(file)
        UI(Sub() c.Button_CSV_Read.PerformClick())
        Assert.Equal("追加情報は有りません", Messages.Last())
    End Sub

    ' In the selection dialog opened from 担当者's 社名, 新規追加 and Save register a customer with only its name and
    ' TEL1 (next T code, flags "0", entry day); a double click then hands it to the contact.
    <Fact>
    Public Sub QuickAddCustomerInTheSelectionDialog()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        UI(Sub() main.ToolStripMenuItem2.PerformClick())
        Dim t = UI(Function() main.MDIChildTantou)
        UI(Sub()
               t.Button_Add.PerformClick()
               t.Button_Kaisya.PerformClick()
           End Sub)
        Dim sel = Selector()
        UI(Sub()
               sel.BindingNavigatorAddNewItem.PerformClick()
               sel.TextBox_KAISYA_NAME_F.Text = "山本運輸"
               sel.TextBox_TEL1.Text = "06-2222-3333"
               sel.NaviSaveButton.PerformClick()
           End Sub)
        Dim rows = Query("SELECT TORIHIKI_CODE, TORIHIKI_NAME, KAISYA_TEL1, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY FROM T_KAISYA ORDER BY ID").Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal({"T" & Now.ToString("yy") & "0002", "山本運輸", "06-2222-3333", "0", "0"}, rows(1).ItemArray.Take(5).Select(Function(v) CStr(v)).ToArray())
        Assert.False(IsDBNull(rows(1)("ENTRY_DAY")))
        ' Listed by furigana, which the quick add leaves empty.
        Assert.Equal({"山本運輸", "青木工業"}, UI(Function() sel.DataGridView_Torihiki.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()))
        Pick(sel, "山本運輸")
        Assert.Equal({CStr(rows(1)(0)), "山本運輸"}, UI(Function() {t.TextBox_Torihiki_Code.Text, t.TextBox_Kaisya_Name.Text}))
    End Sub

    ' The selection dialog opened from 担当者's 社名 lists no deleted customer, also on a kana tab; a tab with no customer
    ' leaves the tabs and the list usable.
    <Fact>
    Public Sub SelectionDialogTabsKeepDeletedCustomersOut()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        AddCustomer(c, "赤井商事", "アカイショウジ", "03-1111-0002")
        UI(Sub()
               c.BindingSource_TORI.Position = 0
               c.Button_Del.PerformClick()
               c.Button_Save.PerformClick()
               main.ToolStripMenuItem2.PerformClick()
               main.MDIChildTantou.Button_Add.PerformClick()
               main.MDIChildTantou.Button_Kaisya.PerformClick()
           End Sub)
        Dim sel = Selector()
        Dim tab = Function(t As String) As String()
                      UI(Sub()
                             sel.TabControl_T_KAISYA_NAME.SelectedTab = sel.TabControl_T_KAISYA_NAME.TabPages.Cast(Of TabPage)().First(Function(p) p.Text = t)
                             Click(sel.TabControl_T_KAISYA_NAME)
                             sel.BindingNavigator_Tori.Refresh()
                         End Sub)
                      Return UI(Function() sel.DataGridView_Torihiki.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
                  End Function
        Assert.Equal({"赤井商事"}, tab("ア"))
        Assert.Empty(tab("ワ"))
        Assert.True(UI(Function() sel.TabControl_T_KAISYA_NAME.Enabled AndAlso sel.DataGridView_Torihiki.Enabled))
        Assert.Equal({"赤井商事"}, tab("全て"))
    End Sub

    ' 単価Aから商品作成 gives the customer its own price row for each type-A product (entered in 商品管理) it lacks;
    ' a price edited in the grid is written by 単価登録; right-click 削除 removes a price row at once.
    <Fact>
    Public Sub MaintainPricesOfTheCustomer()
        Dim main = StartMain()
        UI(Sub() main.ToolStripMenuItem_Syohin.PerformClick())
        Dim p = UI(Function() main.MDIChild_Syohin)
        For Each n In {"作業員|15000", "運転手|12000"}
            UI(Sub()
                   p.Button_Add.PerformClick()
                   p.ComboBox_SYOHIN_NAME.Text = n.Split("|"c)(0)
                   p.TextBox_MONEY_URI.Text = n.Split("|"c)(1)
                   p.Button_Save.PerformClick()
               End Sub)
        Next
        Dim c = OpenCustomers(main)
        Dim aoki = AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        AddCustomer(c, "赤井商事", "アカイショウジ", "03-1111-0002")
        UI(Sub()
               c.BindingSource_TORI.Position = c.BindingSource_TORI.Find("TORIHIKI_CODE", aoki)
               c.TabControl_TORI_DATA.SelectedTab = c.TabPage15
               c.TabControl_Tanka_Type.SelectedTab = c.TabPage2
               c.Button_TYPE_COPY.PerformClick()
           End Sub)
        Assert.Equal("2件追加しました", Messages.Last())
        Dim prices = Function() Query("SELECT OYA_CODE, SYOHIN_NAME, MONEY_URI, TYPE_S FROM J_SYOHIN_USE ORDER BY SYOHIN_CODE").Rows.Cast(Of DataRow)().Select(Function(r) String.Join(",", r.ItemArray)).ToArray()
        Assert.Equal({aoki & ",作業員,15000,A", aoki & ",運転手,12000,A"}, prices())
        Assert.Equal(2, UI(Function() c.DataGridView_Tanka_List.RowCount))
        UI(Sub() c.Button_TYPE_COPY.PerformClick())
        Assert.Equal("追加単価は有りません", Messages.Last())

        UI(Sub()
               Dim grid = c.DataGridView_Tanka_List
               Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("SYOHIN_NAME").Value) = "作業員")
               row.Cells("MONEY_URI").Value = 18000
               c.Button_T_UP.PerformClick()
           End Sub)
        Assert.Equal("商品単価を登録しました", Messages.Last())
        Assert.Equal({aoki & ",作業員,18000,A", aoki & ",運転手,12000,A"}, prices())

        UI(Sub()
               Dim grid = c.DataGridView_Tanka_List
               grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("SYOHIN_NAME").Value) = "運転手").Cells("SYOHIN_NAME")
               RightClick(grid)
               c.ToolStripMenuItem6.PerformClick()
           End Sub)
        Assert.Equal({aoki & ",作業員,18000,A"}, prices())
    End Sub

    ' 日程一覧 lists the customer's current schedules of the period set by 設定 — two dates (both days included), or a
    ' month up to its closing day (the customer's 業務〆 of 先方1, or 末日) — with their count and billing, payment and
    ' difference totals; 現場未終了 keeps the open ones. A month left empty gets 「年月が未設定です。」.
    ' The schedules and their closed amounts come from 日程詳細 (jobs of the schedule screens); here they are put into
    ' PRIVIVEX.mdb as it saves them.
    <Fact>
    Public Sub SchedulesAndTotalsOfTheCustomerForAPeriod()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        Dim aoki = AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        Dim akai = AddCustomer(c, "赤井商事", "アカイショウジ", "03-1111-0002")
        Dim n = 0
        For Each s In {aoki & "|2025/11/20|1000|600|0", aoki & "|2025/11/21|2000|500|1", aoki & "|2025/12/05|3000|1000|0",
                       aoki & "|2025/12/20|4000|1500|0", aoki & "|2025/12/21|5000|2000|0", akai & "|2025/12/10|9000|100|0"}
            Dim f = s.Split("|"c)
            n += 1
            Execute("INSERT INTO NITEI_MST (NITEI_CODE, N_SET_DAY, N_DAY_CLASS, N_TORIHIKI_CODE, HISTORY_FLG, DIVISION_FLG, GENBA_END_FLG, TORIHIKI_END_FLG, SEIKYU_KINGAKU, SIHARAI_KINGAKU, END_STATE)" &
                    " VALUES ('N25" & n.ToString("0000") & "', '" & f(1) & "', '日勤', '" & f(0) & "', '0', '0', " & f(4) & ", 0, " & f(2) & ", " & f(3) & ", '終了')")
        Next
        Dim shown = Function() UI(Function() String.Join(" ", {c.TextBox_YO_Start.Text, c.TextBox_YO_End.Text, c.TextBox_K_CNT.Text, c.TextBox_JITU_URI.Text, c.TextBox_JITU_KAI.Text, c.TextBox_JITU_KEI.Text}))
        UI(Sub()
               c.BindingSource_TORI.Position = c.BindingSource_TORI.Find("TORIHIKI_CODE", aoki)
               c.TabControl_TORI_DATA.SelectedTab = c.TabPage20
               c.ComboBox_Sime_G1.Text = "20"
               c.Button_Save.PerformClick()
               c.RadioButton_SEL_KIKAN.Checked = True
               c.DateTimePicker_K_ST.Value = #12/1/2025#
               c.DateTimePicker_K_ED.Value = #12/20/2025#
               c.Button_Y_Day_Set.PerformClick()
           End Sub)
        Assert.Equal("2025/12/01 2025/12/20 2 7000 2500 4500", shown())
        UI(Sub()
               c.RadioButton_SEL_SYA1.Checked = True
               c.ComboBox_Y_Month.Text = "2025/12"
               c.Button_Y_Day_Set.PerformClick()
           End Sub)
        Assert.Equal("2025/11/21 2025/12/20 3 9000 3000 6000", shown())
        UI(Sub() c.CheckBox_Y_Genba.Checked = True)
        Assert.Equal("2025/11/21 2025/12/20 2 7000 2500 4500", shown())
        UI(Sub()
               c.CheckBox_Y_Genba.Checked = False
               c.RadioButton_SEL_Tuki.Checked = True
               c.ComboBox_Y_Simebi.Text = "末日"
               c.Button_Y_Day_Set.PerformClick()
           End Sub)
        Assert.Equal("2025/12/01 2025/12/31 3 12000 4500 7500", shown())
        Assert.Equal({"N250003", "N250004", "N250005"}, UI(Function() c.DataGridView_NITEI_VIEW.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(CType(r.DataBoundItem, DataRowView)("NITEI_CODE"))).ToArray()))
        UI(Sub()
               c.ComboBox_Y_Month.Text = "2025/11"
               c.ComboBox_Y_Simebi.Text = "31"
               c.Button_Y_Day_Set.PerformClick()
           End Sub)
        Assert.Equal("2025/11/01 2025/11/30 2 3000 1100 1900", shown())
        UI(Sub()
               c.ComboBox_Y_Month.Text = ""
               c.Button_Y_Day_Set.PerformClick()
           End Sub)
        Assert.Equal("年月が未設定です。", Messages.Last())
    End Sub

    ' Writes into the test's PRIVIVEX.mdb outside the program.
    Private Shared Sub Execute(ByVal sql As String)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "PRIVIVEX.mdb"))
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' New T codes run on past the 999th customer of the year: the 1001st after one entered and 999 read from a CSV
    ' file (CSV読込 sits on the panel that an empty customer list leaves disabled).
    <Fact>
    Public Sub CustomerCodesRunPastTheThousandthOfTheYear()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        Dim yy = Now.ToString("yy")
        Assert.Equal("T" & yy & "0001", AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001"))
        Dim file = IO.Path.Combine(Folder, "C:/Program Files/ZALREVAN/DATA/CSV", "many.csv")
        IO.File.WriteAllLines(file, {"コード,会社名,会社名フリガナ,郵便番号,住所1,住所2,TEL1,TEL2,FAX,敬称"}.Concat(
                              Enumerable.Range(1, 999).Select(Function(i) ",会社" & i & ",カイシャ,,,,03-0000-" & i.ToString("0000") & ",,,様")))
        FileAnswers.Enqueue(file)
        UI(Sub() c.Button_CSV_Read.PerformClick())
        Assert.Equal("999件追加しました", Messages.Last())
        Assert.Equal("T" & yy & "1000", CStr(Query("SELECT MAX(TORIHIKI_CODE) FROM T_KAISYA").Rows(0)(0)))
        Assert.Equal("T" & yy & "1001", AddCustomer(c, "井上商事", "イノウエショウジ", "03-1111-0002"))
        Assert.Equal(1001, Query("SELECT DISTINCT TORIHIKI_CODE FROM T_KAISYA").Rows.Count)
    End Sub

    ' Other screens open a customer by its code (参照: found whatever tab or deleted mark it has; unknown: 「会社情報が
    '有りません！」), or a new one (追加: refused while another new one is unsaved).
    <Fact>
    Public Sub OtherScreensOpenACustomerByCodeOrANewOne()
        Dim main = StartMain()
        Dim c = OpenCustomers(main)
        AddCustomer(c, "青木工業", "アオキコウギョウ", "03-1111-0001")
        Dim kato = AddCustomer(c, "加藤商事", "カトウショウジ", "03-1111-0002")
        UI(Sub() main.Kaisya_Open("参照", kato))
        Assert.Equal({kato, "加藤商事"}, UI(Function() {c.TextBox_Torihiki_Code.Text, c.TextBox_Kaisya_F.Text}))
        UI(Sub() main.Kaisya_Open("参照", "T990999"))
        Assert.Equal("会社情報が有りません！" & vbCrLf & "コード[T990999]", Messages.Last())
        UI(Sub() main.Kaisya_Open("追加", ""))
        Assert.Equal({"T" & Now.ToString("yy") & "0003", ""}, UI(Function() {c.TextBox_Torihiki_Code.Text, c.TextBox_Kaisya_F.Text}))
        UI(Sub() main.Kaisya_Open("追加", ""))
        Assert.Equal("別データ追加中です！保存後追加して下さい", Messages.Last())
    End Sub

End Class
