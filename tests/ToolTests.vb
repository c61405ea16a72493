Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

Public Class ToolTests

    Private Function Child(Of T As Form)() As T
        ' Application.OpenForms lists forms in the order they were opened, so Last() gives the
        ' newest open form of type T, the one the click just before created.
        Return UI(Function() Application.OpenForms.OfType(Of T)().Last())
    End Function

    ' Calls a key handler of the calculator as a key press in it would.
    Private Sub Key(ByVal calc As PRIVIVEX.Form_Num_Inp, ByVal ParamArray keys() As Keys)
        ' The KeyDown handler is private, so it is found by name through reflection and called
        ' directly, with TextBox1 as the sender.
        Dim handler = GetType(PRIVIVEX.Form_Num_Inp).GetMethod("Form_Num_Inp_KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each k In keys
            handler.Invoke(calc, New Object() {calc.TextBox1, New KeyEventArgs(k)})
        Next
    End Sub

    ' The calculator of the toolbar: digits, operators and ＝ (on a shown 0 too), the percentage, C and CE, keys,
    ' 税込/税抜 at the tax rate of ZALREVAN_SYSTEM (10 in the shipped row) and コピー to the clipboard.
    <Fact>
    Public Sub CalculatorComputesAndCopies()
        Dim main = StartMain()
        UI(Sub() main.ToolStripButton_Num_Inp.PerformClick())
        Dim c = Child(Of PRIVIVEX.Form_Num_Inp)()
        Dim shown = UI(Function()
                           Dim seen As New List(Of String)
                           ' Pressing × settles the pending sum, so the display reads 12 + 3 = 15
                           ' before the 4 is entered; 15 × 4 then gives 60.
                           c.Button_1.PerformClick() : c.Button_2.PerformClick() : c.Button_Plus.PerformClick()
                           c.Button_3.PerformClick() : c.Button_Kakeru.PerformClick()
                           seen.Add(c.MaskedTextBox1.Text)
                           c.Button_4.PerformClick() : c.Button_Ret.PerformClick()
                           seen.Add(c.MaskedTextBox1.Text)
                           c.Button_C.PerformClick()
                           c.Button_2.PerformClick() : c.Button_0.PerformClick() : c.Button_0.PerformClick()
                           ' The percentage applies to the stored 200, so 200 % 15 gives 200 × 15
                           ' / 100 = 30.
                           c.Button_Pa.PerformClick() : c.Button_1.PerformClick() : c.Button_5.PerformClick() : c.Button_Ret.PerformClick()
                           seen.Add(c.MaskedTextBox1.Text)
                           ' CE clears only the 7 being typed, so the display goes back to the
                           ' earlier 30.
                           c.Button_Hiku.PerformClick() : c.Button_7.PerformClick() : c.Button_CE.PerformClick()
                           seen.Add(c.MaskedTextBox1.Text)
                           c.Button_C.PerformClick()
                           ' = on a fresh 0 still computes, so 0 − 5 gives -5.
                           c.Button_Hiku.PerformClick() : c.Button_5.PerformClick() : c.Button_Ret.PerformClick()
                           seen.Add(c.MaskedTextBox1.Text)
                           c.Button_C.PerformClick()
                           ' 1000 ÷ 8 is corrected to ÷ 4 by Back, so Enter gives 250; 税込 then
                           ' gives 250 × 1.1 = 275, and 税抜 gives 275 − 27.5 = 247.5.
                           Key(c, Keys.D1, Keys.NumPad0, Keys.D0, Keys.D0, Keys.Divide, Keys.D8, Keys.Back, Keys.D4, Keys.Enter)
                           seen.Add(c.MaskedTextBox1.Text)
                           c.Button_Zei_P.PerformClick()
                           seen.Add(c.MaskedTextBox1.Text)
                           c.Button_Zei_M.PerformClick()
                           seen.Add(c.MaskedTextBox1.Text)
                           c.Button_Copy.PerformClick()
                           Return seen
                       End Function)
        Assert.Equal({"15", "60", "30", "30", "-5", "250", "275", "247.5"}, shown)
        Assert.Equal("247.5", UI(Function() Clipboard.GetText()))
        ' The toolbar button stays checked while the calculator it opened is still open.
        Assert.True(UI(Function() main.ToolStripButton_Num_Inp.Checked))
    End Sub

    ' 税込/税抜 work on the number as shown, fractions included, and do not round it to a whole number first.
    <Fact>
    Public Sub TaxKeysKeepTheFraction()
        Dim main = StartMain()
        UI(Sub() main.電卓ToolStripMenuItem.PerformClick())
        Dim c = Child(Of PRIVIVEX.Form_Num_Inp)()
        Dim shown = UI(Function()
                           ' 12.5 with 税込 gives 13.75, and 2.5 with 税抜 gives 2.25; rounding first
                           ' would give other values.
                           Key(c, Keys.D1, Keys.D2, Keys.Decimal, Keys.D5)
                           c.Button_Zei_P.PerformClick()
                           Dim gross = c.MaskedTextBox1.Text
                           c.Button_C.PerformClick()
                           Key(c, Keys.D2, Keys.Decimal, Keys.D5)
                           c.Button_Zei_M.PerformClick()
                           Return {gross, c.MaskedTextBox1.Text}
                       End Function)
        Assert.Equal({"13.75", "2.25"}, shown)
    End Sub

    ' Stands between Mono's WebBrowser and its host (Mono's NullBrowser: no engine, it navigates nowhere) and notes each
    ' navigation that the browser hands on to the host, then hands it on.
    Private Class NavigationRecorder
        Inherits RealProxy

        ''' <summary>
        ''' The real object that every intercepted call is forwarded to.
        ''' </summary>
        Private ReadOnly target As Object
        ''' <summary>
        ''' The same list is shared by the host recorder and the Navigation recorder it creates, so
        ''' all calls end up in one ordered list.
        ''' </summary>
        Private ReadOnly calls As List(Of String)

        Public Sub New(ByVal type As Type, ByVal target As Object, ByVal calls As List(Of String))
            MyBase.New(type)
            Me.target = target
            Me.calls = calls
        End Sub

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            Dim c = CType(msg, IMethodCallMessage)
            Dim method = CType(c.MethodBase, Reflection.MethodInfo)
            ' The real call runs first, so the recorded behaviour and return values are the
            ' browser's own.
            Dim result = method.Invoke(target, c.Args)
            If method.Name = "get_Navigation" Then
                ' Calls made on the returned navigation object would bypass this proxy, so the
                ' object is wrapped in a second recorder of the getter's return type.
                result = New NavigationRecorder(method.ReturnType, result, calls).GetTransparentProxy()
            ElseIf method.DeclaringType.Name = "INavigation" Then
                calls.Add(method.Name & If(c.ArgCount > 0, " " & CStr(c.Args(0)), ""))
            End If
            ' Returns the real result with no out arguments; the call's own context is passed
            ' back.
            Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function

        Public Shared Function Install(ByVal browser As WebBrowser) As List(Of String)
            Dim field = GetType(WebBrowserBase).GetField("webHost", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim calls As New List(Of String)
            ' The private webHost field of WebBrowserBase is swapped for a transparent proxy of
            ' the field's declared type that wraps the existing host.
            field.SetValue(browser, New NavigationRecorder(field.FieldType, field.GetValue(browser), calls).GetTransparentProxy())
            Return calls
        End Function
    End Class

    ' The web view opens on the start URL of 環境設定 and hands the browser the typed address, back, forward and
    ' the home, map and train URLs, the address bar showing each URL that it opens.
    <Fact>
    Public Sub WebViewNavigatesToTheSetUrls()
        Dim main = StartMain()
        UI(Sub() main.環境設定ToolStripMenuItem.PerformClick())
        Dim j = Child(Of PRIVIVEX.Form_J_SET)()
        UI(Sub()
               j.F_SET_TabControl.SelectedTab = j.システム
               j.TextBox_First_URL.Text = "http://example.com/home"
               j.TextBox_MAP_URL.Text = "http://example.com/map"
               j.TextBox_TRAIN_URL.Text = "http://example.com/train"
               ' ValidateChildren commits the typed URLs to their bindings before Button4 is
               ' clicked.
               j.ValidateChildren()
               j.Button4.PerformClick()
           End Sub)
        ' The recorder goes into the shared MDIChildWeb browser before the view is shown, so the
        ' first Go, to the start URL, is recorded as well.
        Dim calls = UI(Function() NavigationRecorder.Install(main.MDIChildWeb.WebBrowser1))
        UI(Sub() main.ToolStripButton_Web.PerformClick())
        Dim w = Child(Of PRIVIVEX.Form_WEB_VIEW)()
        Dim bar = UI(Function()
                         ' The first address-bar value is the start URL that the view opened on.
                         Dim seen As New List(Of String) From {w.TextBox1.Text}
                         w.TextBox1.Text = "http://example.com/typed"
                         w.Button1.PerformClick()
                         w.Button2.PerformClick()
                         w.Button3.PerformClick()
                         w.Button_Map.PerformClick()
                         seen.Add(w.TextBox1.Text)
                         w.Button_Train.PerformClick()
                         seen.Add(w.TextBox1.Text)
                         w.Button_Home.PerformClick()
                         seen.Add(w.TextBox1.Text)
                         w.TextBox1.Text = ""
                         w.Button1.PerformClick()
                         Return seen
                     End Function)
        ' Seven calls in all: the start page, the typed address, Back (Button2), Forward
        ' (Button3), then map, train and home.
        Assert.Equal({"Go http://example.com/home", "Go http://example.com/typed", "Back", "Forward", "Go http://example.com/map",
                      "Go http://example.com/train", "Go http://example.com/home"}, calls)
        Assert.Equal({"http://example.com/home", "http://example.com/map", "http://example.com/train", "http://example.com/home"}, bar)
        Assert.True(UI(Function() main.ToolStripButton_Web.Checked))
    End Sub

    Private Sub AddCustomer(ByVal main As PRIVIVEX.Form_Main, ByVal name As String, ByVal reading As String, ByVal tel As String)
        ' The customer screen is opened from the menu on each call, and the newest instance is
        ' taken.
        UI(Sub() main.取引先ToolStripMenuItem.PerformClick())
        Dim t = Child(Of PRIVIVEX.Form_TorihikiSaki)()
        UI(Sub()
               t.Button_Add.PerformClick()
               t.TextBox_Kaisya_F.Text = name
               t.TextBox_Kaisya_Furi.Text = reading
               t.TextBox_K_Tel1.Text = tel
               ' Commits the typed fields to the binding before 保存, so the save sees them.
               t.ValidateChildren()
               t.Button_Save.PerformClick()
           End Sub)
    End Sub

    ' 宛名印刷 lists the customers, sites, contacts and staff by the kana tab of their reading, deleted ones only
    ' when 削除データ表示 is ticked.
    <Fact>
    Public Sub AddressListFiltersByKanaAndDeletion()
        Dim main = StartMain()
        AddCustomer(main, "青葉商事", "アオバショウジ", "03-1000-0001")
        AddCustomer(main, "川井建設", "カワイケンセツ", "03-1000-0002")
        AddCustomer(main, "赤木工業", "アカギコウギョウ", "03-1000-0003")
        Dim t = Child(Of PRIVIVEX.Form_TorihikiSaki)()
        UI(Sub()
               ' Find gives the row index of 赤木工業 in the binding source, and setting Position
               ' makes it the row that 削除 acts on.
               t.BindingSource_TORI.Position = t.BindingSource_TORI.Find("TORIHIKI_NAME", "赤木工業")
               t.Button_Del.PerformClick()
               t.Button_Save.PerformClick()
           End Sub)
        UI(Sub() main.ToolStripMenuItem_DM.PerformClick())
        Dim d = Child(Of PRIVIVEX.Form_DM)()
        ' A deferred reader: each call reads the binding source's current filtered view again.
        Dim names = Function() UI(Function() String.Join(",", d.BindingSource_TORI.Cast(Of DataRowView).Select(Function(r) CStr(r("TORIHIKI_NAME")))))
        ' アオバ and アカギ both fall under the ア tab shown at first, but 赤木工業 is deleted and so is
        ' hidden.
        Assert.Equal("青葉商事", names())
        UI(Sub() d.CheckBox_List_All.Checked = True)
        ' With 削除データ表示 ticked, the deleted 赤木工業 joins the ア list.
        Assert.Equal("青葉商事,赤木工業", names())
        UI(Sub() d.TabControl_Sel.SelectedTab = d.カ)
        ' カワイ is the only reading under the カ tab.
        Assert.Equal("川井建設", names())
        UI(Sub() d.TabControl_Sel.SelectedTab = d.全て)
        ' 全て with deleted rows shown lists all three customers.
        Assert.Equal(3, UI(Function() d.DataGridView_Torihiki.Rows.Count))
    End Sub

End Class
