' Part of the schedule sub-form that opens detail and picker windows and fills a new schedule from
' a site's earlier data. Context menu items pass the name of the control the menu was opened on to
' DeteWin_Open, which takes a code from that grid's current row or from the form's text boxes and
' calls a Form_Main opener in reference mode. Choosing a site name looks up the site code, and
' when none is found, Befor_Genba_Get copies staff, addresses, day class, times and product rows
' from the newest earlier schedule with the same company and site name. Other handlers open map
' pages for the two addresses, log binding filters when debugging, and open the company, vehicle,
' employee and equipment pickers with the current date and day class. The code relies on
' form-level fields such as ViewWrite_Flg, nSub_vFlg, tblReader and the binding sources.
Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    '-------------------------------------
    '　戻り先、詳細表示
    '-------------------------------------
    Private Sub DeteWin_Open(ByVal pName As String)
        ' Picks a branch by the source control's name, and a name that matches no branch does
        ' nothing. Each grid branch reads the key cell of the current row and does nothing when
        ' there is no current row, so an empty grid ignores the menu item.
        Dim vSybGENBA As String
        Dim vSybTANTOU As String = ""
        Dim vSybTORIHIKI_CODE As String

        If pName = "DataGridView_Car" Then                                                  '車両予定
            If DataGridView_Car.CurrentRow IsNot Nothing AndAlso DataGridView_Car.CurrentRow.Index >= 0 Then
                vSybTORIHIKI_CODE = DataGridView_Car.CurrentRow.Cells("YC_CAR_CODE").Value
                Form_Main.C_Yotei_Open("参照", vSybTORIHIKI_CODE)
            End If
        ElseIf pName = "DataGridView_Sya" Then                                              '社員予定
            If DataGridView_Sya.CurrentRow IsNot Nothing AndAlso DataGridView_Sya.CurrentRow.Index >= 0 Then
                vSybTORIHIKI_CODE = DataGridView_Sya.CurrentRow.Cells("YS_SYAIN_CODE").Value
                Form_Main.SYAIN_OPEN("参照", vSybTORIHIKI_CODE)
            End If
        ElseIf pName = "DataGridView_B_Move" Then
            If DataGridView_B_Move.CurrentRow IsNot Nothing AndAlso DataGridView_B_Move.CurrentRow.Index >= 0 Then                                    '備品
                vSybTORIHIKI_CODE = DataGridView_B_Move.CurrentRow.Cells("BI_BIHIN_CODE").Value
                Form_Main.Bihin_Open("参照", vSybTORIHIKI_CODE)
            End If
        ElseIf pName = "DataGridView_Sitauke" Then
            If DataGridView_Sitauke.CurrentRow IsNot Nothing AndAlso DataGridView_Sitauke.CurrentRow.Index >= 0 Then                                  '下請け他
                vSybTORIHIKI_CODE = DataGridView_Sitauke.CurrentRow.Cells("NU_TORIHIKI_CODE").Value
                Form_Main.Kaisya_Open("参照", vSybTORIHIKI_CODE)
            End If
        ElseIf pName = "Button_Kaisya" Then
            ' The company detail needs only the company code, so a blank code shows a message and
            ' stops before any window opens.
            If TextBox_N_Torihiki_Code.Text = "" Then
                MsgBox("会社が未設定です！")
                Exit Sub
            End If

            vSybTORIHIKI_CODE = TextBox_N_Torihiki_Code.Text
            Form_Main.Kaisya_Open("参照", vSybTORIHIKI_CODE)
        ElseIf pName = "ComboBox_Tantou1" Or pName = "ComboBox_Tantou2" Or pName = "ComboBox_Tantou3" Then
            If pName = "ComboBox_Tantou1" Then
                vSybTANTOU = ComboBox_Tantou1.Text
            ElseIf pName = "ComboBox_Tantou2" Then
                vSybTANTOU = ComboBox_Tantou2.Text
            ElseIf pName = "ComboBox_Tantou3" Then
                vSybTANTOU = ComboBox_Tantou3.Text
            End If

            ' The company is checked before the staff name, so when both are blank only the
            ' missing-company message appears.
            If TextBox_N_Torihiki_Code.Text = "" Then
                MsgBox("会社が未設定です！")
                Exit Sub
            End If
            If vSybTANTOU = "" Then
                MsgBox("担当者が未設定です！")
                Exit Sub
            End If

            vSybTORIHIKI_CODE = TextBox_N_Torihiki_Code.Text
            Form_Main.TANTOU_Open("参照", vSybTORIHIKI_CODE, vSybTANTOU)
        ElseIf pName = "Button_Genba" Then
            ' Only the site code is checked here, and the company code is passed on as it is, even
            ' when blank.
            If TextBox_N_Genba_Code.Text = "" Then
                MsgBox("現場情報は登録されていません！")
                Exit Sub
            End If

            vSybTORIHIKI_CODE = TextBox_N_Torihiki_Code.Text
            vSybGENBA = TextBox_N_Genba_Code.Text
            Form_Main.Genba_Form_Open("参照", vSybTORIHIKI_CODE, vSybGENBA)
        End If

    End Sub
    ''' <summary>
    ''' SourceControl is the control the context menu was opened over, so one menu item serves every
    ''' grid or control that shares this menu.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dim PWIN As Control
        PWIN = ContextMenuStrip_Del_San.SourceControl
        DeteWin_Open(PWIN.Name)
    End Sub

    ''' <summary>
    ''' Same routing as above, for the controls that use ContextMenuStrip3.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim PWIN As Control
        PWIN = ContextMenuStrip3.SourceControl
        DeteWin_Open(PWIN.Name)
    End Sub

    '----------------------------------
    '現場名が決定した時に取得
    '----------------------------------
    Private Sub ComboBox_Genba_Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Genba_Name.SelectedIndexChanged
        Dim vSybGENBA() As String
        Dim vSybGENCODE As String
        Dim vSybGENBA_NM As String
        Dim vSybTORIHIKI_CODE As String
        Dim vSQL As String

        ' While ViewWrite_Flg holds a value or nSub_vFlg is False, the whole handler is skipped,
        ' Yotei_Ok included.
        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then Exit Sub

        vSybTORIHIKI_CODE = TextBox_N_Torihiki_Code.Text
        vSybGENBA_NM = ComboBox_Genba_Name.Text
        If vSybTORIHIKI_CODE <> "" And vSybGENBA_NM <> "" Then
            ' Single quotes are doubled so that a company or site name containing an apostrophe
            ' stays inside the SQL literal.
            vSQL = "SELECT GENBA_CODE FROM T_GENBA WHERE HISTORY_FLG='0' And DIVISION_FLG='0' AND TORIHIKI_CODE='" + Replace(vSybTORIHIKI_CODE, "'", "''") + "' And GENBA_NAME='" + Replace(vSybGENBA_NM, "'", "''") + "'"
            vSybGENCODE = BW_SQL_TextGET(vSQL, "GENBA_CODE")
            ' The lookup text is split on line breaks and only the first piece is used, so a
            ' result of "A" & vbCrLf & "B" sets the code to "A", and an empty result clears the
            ' code.
            vSybGENBA = Split(vSybGENCODE, vbCrLf)
            If vSybGENBA.Length > 0 Then
                If vSybGENBA(0) <> "" Then
                    TextBox_N_Genba_Code.Text = vSybGENBA(0)
                Else
                    TextBox_N_Genba_Code.Text = ""
                End If
            End If
            ' Commits the edited values to the current NITEI_MST row before the fallback below
            ' reads the form.
            BindingSource_NITEI_MST.EndEdit()

            ' A blank code means the site name matched no registered site, so the fields are
            ' filled from the previous schedule instead.
            If TextBox_N_Genba_Code.Text = "" Then                      '現場が登録されていないなら前回現場から取得
                Befor_Genba_Get()
            End If
        End If

        ' Runs whenever the guard above passes, even when the company or site name is blank.
        Yotei_Ok()

    End Sub


    '--------------------------------------------------------
    '　過去現場関連から取得
    '--------------------------------------------------------
    Private Sub Befor_Genba_Get()
        ' Merges two sources. Day class and times from the site's standard schedule take priority,
        ' and the newest earlier schedule fills whatever they leave blank and supplies staff,
        ' addresses and product rows.
        Dim vSybNITEI_CODE As String
        Dim vSybYOTEI_CODE As String
        Dim vSybTORIHIKI_CODE As String
        Dim vSybGENBA_NM As String
        Dim vSybGENBA_CODE As String
        Dim vSQL As String
        Dim vSybDay_CLASS As String
        Dim vSybSTART_TIME As String
        Dim vSybEND_TIME As String
        Dim vSetDAY As String
        Dim vBefore_DAY As String
        Dim vSetYoubi As String
        Dim vYotei_DAY As String

        vSybNITEI_CODE = TextBox_N_NITEI_CODE.Text
        vSybTORIHIKI_CODE = TextBox_N_Torihiki_Code.Text
        vSybGENBA_NM = ComboBox_Genba_Name.Text
        vSybGENBA_CODE = TextBox_N_Genba_Code.Text

        ' Nothing is filled when sub-form loading is off or no site name is chosen.
        If nSub_vFlg = False Or vSybGENBA_NM = "" Then Exit Sub

        vSybDay_CLASS = ""
        vSybSTART_TIME = ""
        vSybEND_TIME = ""
        vSybYOTEI_CODE = ""
        vBefore_DAY = ""
        '-------------------------------------------------------------------
        '               現場の基本的スケジュールを取得
        '-------------------------------------------------------------------
        vSetDAY = TextBox_N_Set_Day.Text
        ' Takes the first character of the weekday name of the set date, which in a Japanese
        ' locale is the single weekday kanji stored in GY_YOUBI.
        vSetYoubi = Mid(WeekdayName(Weekday(CDate(vSetDAY))), 1, 1)
        ' Characters 9 and 10 are the day of the month when the date text is shaped yyyy/MM/dd, so
        ' a standard schedule row can match either by weekday or by day of month.
        vYotei_DAY = Mid(vSetDAY, 9, 2)

        vSQL = "SELECT * FROM T_GENBA_YOTEI_S WHERE HISTORY_FLG='0' And DIVISION_FLG='0' AND GENBA_CODE='" + Replace(vSybGENBA_CODE, "'", "''") + "'"
        vSQL = vSQL + " And (GY_YOUBI = '" + vSetYoubi + "' Or GY_YOUBI = '" + Replace(vYotei_DAY, "'", "''") + "')"
        tblReader = Access_Execute(vSQL)
        ' Only the first matching standard row is read, so when both a weekday row and a
        ' day-of-month row exist, the database row order decides.
        If tblReader.Read = True Then
            vSybDay_CLASS = ""
            vSybSTART_TIME = ""
            vSybEND_TIME = ""
            If IsDBNull(tblReader.Item("GY_DAY_CLASS")) = False Then vSybDay_CLASS = tblReader.Item("GY_DAY_CLASS")
            If IsDBNull(tblReader.Item("GY_TIME_START")) = False Then vSybSTART_TIME = tblReader.Item("GY_TIME_START")
            If IsDBNull(tblReader.Item("GY_TIME_END")) = False Then vSybEND_TIME = tblReader.Item("GY_TIME_END")
        End If

        ' tblReader is a shared field reused for every query here, so each reader is closed before
        ' the next Access_Execute.
        tblReader.Close()

        '-------------------------------------------------------------------
        '            関連日程から工事明細を取得し反映
        '-------------------------------------------------------------------
        vSQL = "SELECT * FROM NITEI_MST WHERE HISTORY_FLG='0' AND N_TORIHIKI_CODE='" + Replace(vSybTORIHIKI_CODE, "'", "''") + "' AND GENBA_NAME='" + Replace(vSybGENBA_NM, "'", "''") + "' Order By ENTRY_DAY DESC"
        ' Sorting by ENTRY_DAY descending and reading once takes the most recently entered
        ' schedule for this company and site name.
        tblReader = Access_Execute(vSQL)
        If tblReader.Read = True Then

            ' A null field blanks the control rather than keeping what the user had entered.
            If IsDBNull(tblReader.Item("NG_TANTOU_NAME1")) = True Then
                ComboBox_Tantou1.Text = ""
            Else
                ComboBox_Tantou1.Text = tblReader.Item("NG_TANTOU_NAME1")
            End If
            If IsDBNull(tblReader.Item("NG_TANTOU_NAME2")) = True Then
                ComboBox_Tantou2.Text = ""
            Else
                ComboBox_Tantou2.Text = tblReader.Item("NG_TANTOU_NAME2")
            End If
            If IsDBNull(tblReader.Item("NG_TANTOU_NAME3")) = True Then
                ComboBox_Tantou3.Text = ""
            Else
                ComboBox_Tantou3.Text = tblReader.Item("NG_TANTOU_NAME3")
            End If
            If IsDBNull(tblReader.Item("N_GENBA_JYUSYO")) = True Then
                TextBox_Jyusyo.Text = ""
            Else
                TextBox_Jyusyo.Text = tblReader.Item("N_GENBA_JYUSYO")
            End If
            If IsDBNull(tblReader.Item("N_SYUGOU_JYUSYO")) = True Then
                TextBox_Syugou.Text = ""
            Else
                TextBox_Syugou.Text = tblReader.Item("N_SYUGOU_JYUSYO")
            End If

            '商品取得用

            If IsDBNull(tblReader.Item("NITEI_CODE")) = False Then vSybYOTEI_CODE = tblReader.Item("NITEI_CODE")
            ' The previous set day is kept only for the closing message.
            If IsDBNull(tblReader.Item("N_SET_DAY")) = False Then vBefore_DAY = tblReader.Item("N_SET_DAY")

            ' Each of day class, start and end time is taken from the earlier schedule only if the
            ' standard schedule left that one blank.
            If vSybDay_CLASS = "" Then If IsDBNull(tblReader.Item("N_DAY_CLASS")) = False Then vSybDay_CLASS = tblReader.Item("N_DAY_CLASS")
            If vSybSTART_TIME = "" Then If IsDBNull(tblReader.Item("N_TIME_START")) = False Then vSybSTART_TIME = tblReader.Item("N_TIME_START")
            If vSybEND_TIME = "" Then If IsDBNull(tblReader.Item("N_TIME_END")) = False Then vSybEND_TIME = tblReader.Item("N_TIME_END")

        End If
        tblReader.Close()
        BindingSource_NITEI_MST.EndEdit()

        '-------------------------------------------------------------------
        '                   商品の取得
        '-------------------------------------------------------------------
        Dim vBASE As String

        ' Products come from the earlier schedule's code, and when no earlier schedule was found
        ' that code is "" and the query matches NITEI_CODE=''.
        vSQL = "SELECT * FROM N_SYOHIN WHERE HISTORY_FLG='0' And DIVISION_FLG='0' AND NITEI_CODE='" + Replace(vSybYOTEI_CODE, "'", "''") + "'"
        tblReader = Access_Execute(vSQL)
        While tblReader.Read
            vBASE = tblReader.Item("OYA")
            ' AddNew appends a row, and the cells below are written through CurrentRow, which
            ' relies on the grid moving to the added row.
            BindingSource_N_SYOHIN.AddNew()

            ' Copied rows get the current schedule's code, not the earlier one, and are stamped
            ' with the merged day class and times and the current time.
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_NITEI_CODE").Value = vSybNITEI_CODE '                                工程コード
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYOHIN_CODE").Value = tblReader.Item("SYOHIN_CODE") '                    商品コード
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_HISTORY_FLG").Value = "0"
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_DIVISION_FLG").Value = "0"
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_ENTRY_DAY").Value = Now()
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_OYA").Value = vBASE
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_DAY_CLASS").Value = vSybDay_CLASS
            DataGridView_S_Yotei.CurrentRow.Cells("TIME_START").Value = vSybSTART_TIME
            DataGridView_S_Yotei.CurrentRow.Cells("TIME_END").Value = vSybEND_TIME

            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYOHIN_NAME").Value = tblReader.Item("SYOHIN_NAME") '                  商品名
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SAGYO_NAME").Value = tblReader.Item("SAGYO_NAME") '                  作業名
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYASU").Value = tblReader.Item("SYASU") '                            車種
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_NINZU").Value = tblReader.Item("NINZU") '                            人数
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_KOSU").Value = tblReader.Item("KOSU") '                              個数
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_KOMENTO").Value = tblReader.Item("KOMENTO") '                        申し送り
            ' Each row is committed before the next AddNew starts another.
            BindingSource_N_SYOHIN.EndEdit()
        End While
        tblReader.Close()

        ' Header controls are updated only when a day class was found, and the times are copied
        ' with it even if they are blank.
        If vSybDay_CLASS <> "" Then
            ComboBox_Day_Class.Text = vSybDay_CLASS
            ComboBox_Start_Time.Text = vSybSTART_TIME
            ComboBox_End_Time.Text = vSybEND_TIME
            BindingSource_NITEI_MST.EndEdit()
        End If

        ' The message is shown even when nothing was copied, in which case the day part is empty.
        MsgBox("前回" + vBefore_DAY + "日の日程から補充しました！", MsgBoxStyle.OkOnly)

    End Sub

    ''' <summary>
    ''' Each click creates a new web view child and stores it in Form_Main.MDIChildWeb, replacing
    ''' the earlier reference. An empty address does nothing and shows no message.
    ''' </summary>
    Private Sub Button_Map_View2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View2.Click              '地図
        Dim vSybURL As String
        If TextBox_Jyusyo.Text <> "" Then
            ' EscapeDataString percent-encodes the address so spaces, ampersands and Japanese text
            ' reach the search page intact.
            vSybURL = "http://map.goo.ne.jp/search.php?MT=" + Uri.EscapeDataString(TextBox_Jyusyo.Text) + "&sw=0&from=web"
            Form_Main.MDIChildWeb = New Form_WEB_VIEW
            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()
            Form_Main.MDIChildWeb.WebBrowser1.Navigate(vSybURL)
        End If
    End Sub
    ''' <summary>
    ''' Same as the other map button but for the meeting-point address, and it warns when that
    ''' address is empty.
    ''' </summary>
    Private Sub Button_Map_View3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View3.Click              '地図
        Dim vSybURL As String
        If TextBox_Syugou.Text <> "" Then
            vSybURL = "http://map.goo.ne.jp/search.php?MT=" + Uri.EscapeDataString(TextBox_Syugou.Text) + "&sw=0&from=web"
            Form_Main.MDIChildWeb = New Form_WEB_VIEW
            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()
            Form_Main.MDIChildWeb.WebBrowser1.Navigate(vSybURL)
        Else
            MsgBox("住所が登録されていません")
        End If

    End Sub

    ''' <summary>
    ''' Appends a timestamp line, the label and the text, then a blank line as a separator, to the
    ''' debug text box.
    ''' </summary>
    Private Sub Dev_Write(ByVal fMsg1 As String, ByVal fMsg2 As String)
        RichTextBox_DEV.Text += "[" & Now() & "]" + vbCrLf
        RichTextBox_DEV.Text += fMsg1 + vbCrLf
        RichTextBox_DEV.Text += fMsg2 + vbCrLf + vbCrLf
    End Sub

    Private Sub DEBAG_VIEW()
        ' Writes each binding source's current Filter string only when sData_DevF is on.
        If sData_DevF = True Then
            Dev_Write("-社員-", BindingSource_S_YOTEI.Filter)
            Dev_Write("-車両-", BindingSource_C_YOTEI.Filter)
            Dev_Write("-備品-", BindingSource_B_Move.Filter)
            Dev_Write("-その他-", BindingSource_N_Other.Filter)
            Dev_Write("-出来高-", BindingSource_N_BUAI.Filter)

        End If
    End Sub

    '------------------------------------------------------------------------------------
    '契約者選択画面
    '------------------------------------------------------------------------------------
    Private Sub UkeSel_Open()

        ' Form_Main.TSel_MOTO_F is set to a label for this screen before the picker is created, so
        ' the value is already set when the picker loads.
        Form_Main.TSel_MOTO_F = "日程サブ・下請会社"

        Dim f As New Form_N_Torihiki_Sel
        f.MdiParent = Form_Main
        f.Show()
        f.Activate()


    End Sub
    Private Sub CarSel_Open()      '車両選択画面

        ' Car_SEL_Open has to run first so that MDIChild_Car_Sel refers to the open picker before
        ' Date_Set passes it the date, day class and product text.
        Form_Main.Car_SEL_Open()
        Form_Main.MDIChild_Car_Sel.Date_Set(TextBox_N_Set_Day.Text, ComboBox_Day_Class.Text, TextBox_Yotei_Syohin.Text)

    End Sub
    Private Sub SyainSel_Open()      '社員選択画面
        ' Opening comes before Date_Set for the same reason; the employee picker gets only the
        ' date and day class.
        Form_Main.Syain_SEL_Open()
        Form_Main.MDIChild_Syain_Sel.Date_Set(TextBox_N_Set_Day.Text, ComboBox_Day_Class.Text)

    End Sub
    Private Sub BihinSel_Open()      '備品選択画面
        ' The equipment picker is opened, then given the date and day class the same way.
        Form_Main.Bihin_SEL_Open()
        Form_Main.MDIChild_Bihin_Sel.Date_Set(TextBox_N_Set_Day.Text, ComboBox_Day_Class.Text)

    End Sub

    Private Sub Button_Bihin_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bihin_Add.Click
        BihinSel_Open()
    End Sub

    Private Sub DataGridView_S_Yotei_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_S_Yotei.Paint
        ' The work-time group box is switched on or off by the row count on every repaint, so it
        ' follows rows added or removed by code as well as by the user.
        If DataGridView_S_Yotei.RowCount < 1 Then
            GroupBox_Sagyo_Min.Enabled = False
        Else
            GroupBox_Sagyo_Min.Enabled = True
        End If

        ' Cnt_Set also runs on every repaint of the product grid.
        Cnt_Set()
    End Sub



    Private Sub TextBox_NB_GOUKEI_KAI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_NB_GOUKEI_KAI.TextChanged

    End Sub
End Class
