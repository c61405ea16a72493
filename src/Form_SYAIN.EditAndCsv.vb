' Drives the employee form's edit workflow and its CSV import and export. Adding a record calls
' Bottun_Look, which locks navigation and sets ope_mode to "新規". Saving or cancelling calls
' Bottun_Ok to unlock it again, and Save uses that mode to decide whether Same_Chk's duplicate
' warnings are shown before J_SYAIN and then the schedule and unit-price tables are written.
' Deleting only flags a grid row, and that flag reaches the database through the next save's
' Update. Export builds one CSV text from current rows plus company data; import inserts rows
' whose name is not yet registered, numbering codes after the last existing one.
Imports Microsoft.VisualBasic.FileIO


Partial Public Class Form_SYAIN
    Inherits System.Windows.Forms.Form

    '地図表示
    Private Sub Button_Map_View2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View2.Click

        ' An empty address stops here with a message, so no browser window is opened.
        If TextBox_Jyusho1.Text <> "" Then

            Dim Keisan_Adr As String

            ' The address is escaped with EscapeDataString so that spaces, symbols and Japanese
            ' text survive as one query parameter of the map search page.
            Keisan_Adr = "http://map.goo.ne.jp/search.php?MT=" & Uri.EscapeDataString(TextBox_Jyusho1.Text) & "&sw=0&from=web"
            ' Each click creates a new web view child and stores it in Form_Main.MDIChildWeb,
            ' replacing whatever form that field pointed to before.
            Form_Main.MDIChildWeb = New Form_WEB_VIEW

            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()

            Form_Main.MDIChildWeb.WebBrowser1.Navigate(Keisan_Adr)
        Else
            MsgBox("住所が登録されていません")
            Exit Sub
        End If


    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_T_ADD.Click


        ' The two empty strings and the current employee code are passed on, and the schedule grid
        ' is refreshed afterwards so it reflects whatever BW_Tanka_ADD changed.
        BW_Tanka_ADD("", "", TextBox_SYain_Code.Text)
        Yotei_Grid_Reflesh()

    End Sub

    Private Sub Button_T_UP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_T_UP.Click

        ' Writes only the unit-price table; the employee row itself is saved by Button_Save_Click.
        Me.TableAdapter_J_SYOHIN_USE.Update(Me.PriviVexDataSet1.J_SYOHIN_USE)
        Yotei_Grid_Reflesh()


        MsgBox("商品単価を登録しました")

    End Sub

    Private Sub DataGridView_Yotei_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Yotei.CellFormatting

        ' The checks run in order, so the first match decides the colour: a False SY_YOTEI_FLG1 is
        ' magenta even when the later flags are set, and a null NITEI_CODE is white before
        ' SYAIN_SHIME_FLG or SYAIN_END_FLG is looked at.
        If DataGridView_Yotei.Rows(e.RowIndex).Cells("SY_YOTEI_FLG1").Value = False Then
            e.CellStyle.BackColor = Color.Magenta
        ElseIf IsDBNull(DataGridView_Yotei.Rows(e.RowIndex).Cells("NITEI_CODE").Value) Then
            e.CellStyle.BackColor = Color.White
        ElseIf DataGridView_Yotei.Rows(e.RowIndex).Cells("SYAIN_SHIME_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightBlue
        ElseIf DataGridView_Yotei.Rows(e.RowIndex).Cells("SYAIN_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightCyan
        Else
            e.CellStyle.BackColor = Color.LightYellow
        End If

    End Sub

    ''' <summary>
    ''' Locks every control that could move off or leave the record being added, leaving only the
    ''' edit fields, Save, Cancel and the duplicate-check button. Save reads ope_mode "新規" to decide
    ''' whether Same_Chk runs.
    ''' </summary>
    Private Sub Bottun_Look()

        TabControl_Sel.Enabled = False
        DataGridView_J_SYAIN.Enabled = False

        Button_Add.Enabled = False
        Button_Del.Enabled = False

        Panel_Yotei.Enabled = False
        Panel_Tanka.Enabled = False
        Panel_Sel.Enabled = False

        BindingNavigator_SYA.Enabled = False

        Button_Data_Chk.Visible = True
        ope_mode = "新規"

    End Sub


    ''' <summary>
    ''' Reverses Bottun_Look exactly and clears ope_mode, so later saves are treated as edits of
    ''' existing rows.
    ''' </summary>
    Private Sub Bottun_Ok()

        TabControl_Sel.Enabled = True
        DataGridView_J_SYAIN.Enabled = True

        Button_Add.Enabled = True
        Button_Del.Enabled = True

        Panel_Yotei.Enabled = True
        Panel_Tanka.Enabled = True
        Panel_Sel.Enabled = True

        BindingNavigator_SYA.Enabled = True
        Button_Data_Chk.Visible = False

        ope_mode = ""


    End Sub


    Private Sub New_Add()
        Dim i As Integer
        Dim s_num As String

        ' AddNew makes the new row current, which is why the following lines can write its flags
        ' through CurrentRow.
        BindingSource_SYA.AddNew()
        DataGridView_J_SYAIN.CurrentRow.Cells("SY_History_FLG").Value = "0"
        DataGridView_J_SYAIN.CurrentRow.Cells("SY_DIVISION_FLG").Value = "0"


        ' The prefix is "S" plus characters 3 and 4 of the current date-time text. With a
        ' year-first format these are the last two digits of the year, so numbering is looked up
        ' per year.
        s_num = Last_Num_Get("J_SYAIN", "SYAIN_CODE", "S" & Mid(Now, 3, 2))
        ' Characters 4 to 7 of the last code are its serial number. For example, if "S240012" is
        ' returned, Mid gives "0012", i becomes 12, and Serial_Make is asked for 13.
        i = CInt(Mid(s_num, 4, 4))
        TextBox_SYain_Code.Text = Serial_Make("S", i + 1)


        DataGridView_J_SYAIN.Invalidate()

        Bottun_Look()

    End Sub

    '新規追加
    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click

        New_Add()

    End Sub


    '保存
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click

        Dim msg As String
        Dim ChkMsg As String

        msg = ""
        ChkMsg = ""

        ' The three required fields are gathered into one message, so the user sees every missing
        ' item at once instead of one per attempt.
        If ComboBox_Kadou_St.Text = "" Then
            msg = msg & "稼働状況が未設定です" & vbCrLf
        End If

        If TextBox_Name.Text = "" Then
            msg = msg & "名前が未設定です" & vbCrLf
        End If
        If TextBox_Name_Furi.Text = "" Then
            msg = msg & "フリガナが未設定です" & vbCrLf
        End If


        If msg <> "" Then

            msg = "必須情報に不備が有ります" + vbCrLf + vbCrLf + msg + vbCrLf
            msg += "黄色の必須情報を補充して下さい、保存を中止します！"

            MsgBox(msg)

        Else

            ' Each DataChk call contributes text only for an invalid value, so an empty ChkMsg
            ' after all twelve calls means every numeric and date field passed.
            ChkMsg += DataChk_Num(TextBox_tukin_time.Text, "通勤-時間")
            ChkMsg += DataChk_Num(TextBox_tukin_min.Text, "通勤-分")

            ChkMsg += DataChk_Num(TextBox_moyori_fun.Text, "最寄駅-徒歩分")

            ChkMsg += DataChk_Date(TextBox_kikan_s.Text, "稼動期間-開始日")
            ChkMsg += DataChk_Date(TextBox_kikan_e.Text, "稼動期間-終了日")

            ChkMsg += DataChk_Num(TextBox_kikan_week.Text, "週の稼動日")

            ChkMsg += DataChk_Num(TextBox_sincyo.Text, "身長")
            ChkMsg += DataChk_Num(TextBox_taijyu.Text, "体重")

            ChkMsg += DataChk_Num(TextBox_ketuatu_L.Text, "最低血圧")
            ChkMsg += DataChk_Num(TextBox_ketuatu_H.Text, "最高血圧")

            ChkMsg += DataChk_Num(TextBox_siryoku_R.Text, "視力-右")
            ChkMsg += DataChk_Num(TextBox_siryoku_L.Text, "視力-左")

            If ChkMsg <> "" Then

                ChkMsg = "データの整合性に不備が有ります" + vbCrLf + vbCrLf + ChkMsg

                MsgBox(ChkMsg)

            Else


                If MsgBox("変更データを登録します、よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                    ' The duplicate check only runs for new records. Any warnings can still be
                    ' overridden by pressing OK.
                    If ope_mode = "新規" Then
                        msg = Same_Chk()
                        If msg <> "" Then
                            msg += vbCrLf + vbCrLf + "登録しますか？"
                            If MsgBox(msg, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
                                Exit Sub
                            End If
                        End If
                    End If


                    ' The entry day is filled only when it is still null, so saving an existing
                    ' row keeps its original timestamp.
                    If IsDBNull(DataGridView_J_SYAIN.CurrentRow.Cells("SY_ENTRY_DAY").Value) Then
                        DataGridView_J_SYAIN.CurrentRow.Cells("SY_ENTRY_DAY").Value = Now
                    End If

                    Dim Key_Name As String
                    Dim Find_P As Integer

                    ' The code is captured before EndEdit and Fill, because Fill reloads the table
                    ' and the current row no longer identifies the saved record.
                    Key_Name = TextBox_SYain_Code.Text


                    BindingSource_SYA.EndEdit()
                    ' Update writes pending inserts, edits and delete flags. Fill then reloads the
                    ' table so values the database assigns become visible.
                    Me.TableAdapter_J_SYAIN.Update(Me.PriviVexDataSet1.J_SYAIN)
                    Me.TableAdapter_J_SYAIN.Fill(Me.PriviVexDataSet1.J_SYAIN)

                    ' Find returns -1 when the code is absent, leaving the position Fill chose.
                    Find_P = BindingSource_SYA.Find("SYAIN_CODE", Key_Name)

                    If Find_P >= 0 Then
                        BindingSource_SYA.Position = Find_P
                    End If

                    ' Unlocking happens only after the employee table is written, so a failing
                    ' Update leaves the form still locked in its edit state.
                    Bottun_Ok()

                    Me.TableAdapter_J_SYAIN_YOTEI.Update(Me.PriviVexDataSet1.J_SYAIN_YOTEI)
                    Me.TableAdapter_J_SYOHIN_USE.Update(Me.PriviVexDataSet1.J_SYOHIN_USE)

                    MsgBox("保存しました")
                End If
            End If

        End If


    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click

        ' CancelEdit discards the pending edit on the current item. For a row begun by AddNew,
        ' that includes the new row itself.
        BindingSource_SYA.CancelEdit()

        Bottun_Ok()

    End Sub


    Private Sub Button_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del.Click


        If MsgBox("データを削除します、よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            ' This marks the row instead of removing it. The changed flag turns the row red in the
            ' grid and is written to J_SYAIN only by the next Save's Update.
            DataGridView_J_SYAIN.CurrentRow.Cells("SY_DIVISION_FLG").Value = "削除"

            BindingSource_SYA.EndEdit()

            DataGridView_J_SYAIN.Refresh()

        End If

    End Sub

    '削除データの背景色
    Private Sub DataGridView_J_SYAIN_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_J_SYAIN.CellFormatting

        ' Rows whose SY_DIVISION_FLG is null are left uncoloured. Any value other than "0", such
        ' as "削除", turns the row red.
        If Not IsDBNull(DataGridView_J_SYAIN.Rows(e.RowIndex).Cells("SY_DIVISION_FLG").Value) Then
            If DataGridView_J_SYAIN.Rows(e.RowIndex).Cells("SY_DIVISION_FLG").Value <> "0" Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click

        Dim Sorce_Ctrols As Control

        ' SourceControl is the grid that opened the shared context menu, so one menu item deletes
        ' from whichever of the two grids was right-clicked. Any other source does nothing.
        Sorce_Ctrols = ContextMenuStrip1.SourceControl

        If Sorce_Ctrols.Name = "DataGridView_Yotei" Then

            ' Unlike employee deletion, this removes the row and writes the table immediately,
            ' without any confirmation.
            BindingSource_S_YOTEI.RemoveCurrent()
            Me.TableAdapter_J_SYAIN_YOTEI.Update(Me.PriviVexDataSet1.J_SYAIN_YOTEI)

        ElseIf Sorce_Ctrols.Name = "DataGridView_Tanka_List" Then

            BindingSource_Tanka.RemoveCurrent()
            Me.TableAdapter_J_SYOHIN_USE.Update(Me.PriviVexDataSet1.J_SYOHIN_USE)

        End If

    End Sub


    '構文取得テスト
    Private Sub Button_DEB_GO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DEB_GO.Click

        Dim Msg As String

        Msg = ""
        ' Shows the current filter strings of the schedule, result and unit-price binding sources
        ' so they can be inspected in RichTextBox2.
        Msg += "<予定>" + vbCrLf
        Msg += BindingSource_S_YOTEI.Filter + vbCrLf + vbCrLf

        Msg += "<結果>" + vbCrLf
        Msg += BindingSource_S_Yotei_List.Filter + vbCrLf + vbCrLf

        Msg += "<単価>" + vbCrLf
        Msg += BindingSource_Tanka.Filter + vbCrLf + vbCrLf

        RichTextBox2.Text = Msg

    End Sub

    Private Sub DataGridView_Kadou_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Kadou.CellFormatting

        ' Closed rows are light blue and ended rows light cyan. The KA_END_STATE check below runs
        ' afterwards and overrides either colour with red.
        If DataGridView_Kadou.Rows(e.RowIndex).Cells("KA_SYAIN_SHIME_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightBlue

        ElseIf DataGridView_Kadou.Rows(e.RowIndex).Cells("KA_SYAIN_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightCyan

        End If

        If Not IsDBNull(DataGridView_Kadou.Rows(e.RowIndex).Cells("KA_END_STATE").Value) Then
            ' Only an empty state or "終了" counts as normal; any other text marks the row red.
            If Not (DataGridView_Kadou.Rows(e.RowIndex).Cells("KA_END_STATE").Value = "" Or DataGridView_Kadou.Rows(e.RowIndex).Cells("KA_END_STATE").Value = "終了") Then
                e.CellStyle.BackColor = Color.Red

            End If

        End If

    End Sub


    Private Function Same_Chk()

        Dim msg As Object
        Dim KENSU As Integer

        msg = ""
        ' Each count only looks at rows with HISTORY_FLG '0'. Apostrophes in the typed value are
        ' doubled so the text stays a single SQL string literal.
        KENSU = BW_SQL_TextGET2("SELECT COUNT(*) FROM J_SYAIN WHERE HISTORY_FLG='0' And SYAIN_NAME='" + Replace(TextBox_Name.Text, "'", "''") + "'")
        If KENSU > 0 Then
            msg += "既に同じ名前が登録されています！" + vbCrLf
        End If

        KENSU = BW_SQL_TextGET2("SELECT COUNT(*) FROM J_SYAIN WHERE HISTORY_FLG='0' And SYAIN_FURI='" + Replace(TextBox_Name_Furi.Text, "'", "''") + "'")
        If KENSU > 0 Then
            msg += "既に同じフリガナが登録されています！" + vbCrLf
        End If

        KENSU = BW_SQL_TextGET2("SELECT COUNT(*) FROM J_SYAIN WHERE HISTORY_FLG='0' And SYAIN_KEITAI='" + Replace(TextBox_Keitai.Text, "'", "''") + "'")
        If KENSU > 0 Then
            msg += "既に同じ携帯電話番号が登録されています！" + vbCrLf
        End If

        KENSU = BW_SQL_TextGET2("SELECT COUNT(*) FROM J_SYAIN WHERE HISTORY_FLG='0' And SYAIN_TEL='" + Replace(TextBox_Tel.Text, "'", "''") + "'")
        If KENSU > 0 Then
            msg += "既に同じTELが登録されています！" + vbCrLf
        End If

        ' The result is the concatenated warnings, one line per matched field, or an empty string
        ' when none of the four values is already registered.
        Same_Chk = msg

    End Function


    Private Sub Button_Data_Chk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Chk.Click

        Dim msg As String

        msg = Same_Chk()

        If msg <> "" Then
            MsgBox(msg)
        End If


    End Sub

    '出力
    Private Sub Button_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Print.Click

        ' The employee code and the start and end text are placed in the shared S_Mei fields
        ' before the print form is created and shown.
        S_Mei_Code = TextBox_SYain_Code.Text
        S_Mei_Day_S = TextBox_YO_Start.Text
        S_Mei_Day_E = TextBox_YO_End.Text

        Dim Form_Sya_Meisai_T1 = New Form_Sya_Meisai_Print1
        Form_Sya_Meisai_T1.Show()
        Form_Sya_Meisai_T1.Activate()

    End Sub

    Private Sub DataGridView_Meisai_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_Meisai.Paint

        ' The row count is rewritten on every repaint, so it follows filtering and reloading of
        ' the grid without a separate handler.
        TextBox_Kuyo_Cnt.Text = DataGridView_Meisai.RowCount

    End Sub

    '社員情報をcsvにする
    Private Sub Button_CSV_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CSV_Write.Click

        Dim SaveFileName As String
        Dim Msg As String


        If MsgBox("社員情報をCSVファイルに出力します" + vbCrLf + "よろしいですか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        Dim SQL_Str As String

        ' Only rows with both History_Flg and Division_Flg equal to '0' are exported, ordered by
        ' code, so rows flagged as deleted are left out.
        SQL_Str = "SELECT * From J_SYAIN WHERE History_Flg='0' And Division_Flg='0'"
        SQL_Str += " Order By SYAIN_CODE ASC"
        tblReader = Access_Execute(SQL_Str)

        ' The header names the nine columns in the same order that Button_CSV_Read_Click reads
        ' fields 0 to 8.
        Msg = "コード,名前,フリガナ,敬称,郵便番号,住所1,住所2,携帯番号,TEL" + vbCrLf
        While tblReader.Read()
            Msg += Csv_Field(tblReader("SYAIN_CODE")) & ","
            Msg += Csv_Field(tblReader("SYAIN_NAME")) & ","
            Msg += Csv_Field(tblReader("SYAIN_FURI")) & ","
            Msg += Csv_Field(tblReader("KEISYOU")) & ","
            Msg += Csv_Field(tblReader("SYAIN_YUBIN")) & ","
            Msg += Csv_Field(tblReader("SYAIN_JYUSYO1")) & ","
            Msg += Csv_Field(tblReader("SYAIN_JYUSYO2")) & ","
            Msg += Csv_Field(tblReader("SYAIN_KEITAI")) & ","
            Msg += Csv_Field(tblReader("SYAIN_TEL")) & vbCrLf

        End While
        tblReader.Close()

        ' Three blank lines separate the employee rows from the company block that Jisya_Data_Str
        ' appends.
        Msg += vbCrLf + vbCrLf + vbCrLf

        '自社情報
        Msg += Jisya_Data_Str()


        '操作ログ
        Access_Log(Msg)

        Dim SaveFileDialog1 As New SaveFileDialog()
        Dim Tuki_Hi As String
        Dim Save_FNAME As String

        Tuki_Hi = Now

        ' Year, month, day, hour and minute are cut from fixed offsets of a "yyyy/MM/dd HH:mm"
        ' layout of the current time, giving a name of SYAIN_ followed by twelve digits.
        Save_FNAME = "SYAIN_" & Mid(Tuki_Hi, 1, 4) & Mid(Tuki_Hi, 6, 2) & Mid(Tuki_Hi, 9, 2) & Mid(Tuki_Hi, 12, 2) & Mid(Tuki_Hi, 15, 2) & ".csv"

        ' ファイル形式
        SaveFileDialog1.Filter = "csv files (*.csv)|*.csv"
        ' デフォルトのディレクトリ
        SaveFileDialog1.InitialDirectory = CsvPath & "\"
        ' デフォルトの選択ファイル形式
        SaveFileDialog1.FilterIndex = 1
        ' RestoreDirectory puts the process working directory back after the dialog closes.
        SaveFileDialog1.RestoreDirectory = True

        SaveFileDialog1.FileName = Save_FNAME

        '[保存]ボタンの場合 
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            SaveFileName = SaveFileDialog1.FileName
            If SaveFileName <> "" Then

                ' The third argument is False, so picking an existing file replaces it.
                My.Computer.FileSystem.WriteAllText(SaveFileName, Msg, False)

                MsgBox(SaveFileName & "で保存しました。")

            End If
        End If


    End Sub


    Private Sub Button_CSV_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CSV_Read.Click

        Dim OpenFileName As String = ""
        Dim Msg As String

        Dim cnt As Integer = 0 '読み込んだ行
        Dim cnt2 As Integer = 0 '追加した件数

        Dim tfp As TextFieldParser '追加
        Dim fields() As String '追加

        Dim Q_Num As String
        Dim SY_Name As String
        Dim SY_Name_Furi As String
        Dim SY_Keisyou As String
        Dim SY_Tel As String
        Dim SY_Keitai As String
        Dim SY_Yubin As String
        Dim SY_Jyusyo1 As String
        Dim SY_Jyusyo2 As String


        Dim SQL_Str As String

        Dim Last_CodeS As String
        Dim Last_Code As Integer

        Msg = "CSVファイルから社員情報を追加します" + vbCrLf + vbCrLf
        Msg += "名前が存在しないデータを追加します" + vbCrLf
        Msg += "よろしいですか？"


        If MsgBox(Msg, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        Dim SaveFileDialog1 As New OpenFileDialog()

        SaveFileDialog1.InitialDirectory = CsvPath & "\"
        ' ファイル形式
        SaveFileDialog1.Filter = "csv files (*.csv)|*.csv"

        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            If SaveFileDialog1.FileName <> "" Then
                OpenFileName = SaveFileDialog1.FileName

            End If
        End If

        ' Cancelling the dialog leaves OpenFileName empty, so this test also ends the method on
        ' cancel.
        If InStr(OpenFileName, ".csv") < 1 Then
            Exit Sub
        End If


        tfp = New TextFieldParser(OpenFileName) '追加
        Try
        tfp.TextFieldType = FieldType.Delimited
        tfp.SetDelimiters(",") '追加

        ' The next free serial is read once before the loop and then increased locally for each
        ' insert, using the same prefix and offsets as New_Add.
        Last_CodeS = Last_Num_Get("J_SYAIN", "SYAIN_CODE", "S" & Mid(Now, 3, 2))
        Last_Code = Mid(Last_CodeS, 4, 4)
        Do While (Not tfp.EndOfData)
            cnt = cnt + 1 '追加
            Try

                fields = tfp.ReadFields() '追加

                ' A row with fewer than nine fields ends the whole loop, not just that row, so
                ' nothing after it is read.
                If fields.Length < 9 Then
                    Exit Do
                End If

                Q_Num = fields(0) '追加
                SY_Name = fields(1)
                SY_Name_Furi = fields(2) '追加
                SY_Keisyou = fields(3)
                SY_Yubin = fields(4)
                SY_Jyusyo1 = fields(5)
                SY_Jyusyo2 = fields(6)
                SY_Keitai = fields(7)
                SY_Tel = fields(8)

                Dim Ken As Integer

                SQL_Str = "SELECT COUNT(*) From J_SYAIN WHERE History_Flg='0' And Division_Flg='0'"
                SQL_Str += " And SYAIN_NAME='" & Replace(SY_Name, "'", "''") & "'"

                tblReader = Access_Execute(SQL_Str)
                tblReader.Read()
                Ken = tblReader(0)
                tblReader.Close()

                ' cnt above 1 skips the first line, which is the header written by the export.
                ' Because the name check ignores names repeated within the same file, two rows
                ' with the same new name are both inserted.
                If Ken = 0 And cnt > 1 Then

                    Last_Code += 1
                    Last_CodeS = Serial_Make("S", Last_Code)
                    SQL_Str = "INSERT INTO J_SYAIN ("
                    SQL_Str += "SYAIN_CODE,"
                    SQL_Str += "HISTORY_FLG,"
                    SQL_Str += "DIVISION_FLG,"
                    SQL_Str += "ENTRY_DAY,"
                    SQL_Str += "SYAIN_NAME,"
                    SQL_Str += "SYAIN_FURI,"
                    SQL_Str += "KEISYOU,"
                    SQL_Str += "SYAIN_YUBIN,"
                    SQL_Str += "SYAIN_JYUSYO1,"
                    SQL_Str += "SYAIN_JYUSYO2,"
                    SQL_Str += "SYAIN_KEITAI,"
                    SQL_Str += "SYAIN_TEL"

                    SQL_Str += ") VALUES ("
                    SQL_Str += "'" & Last_CodeS & "',"
                    SQL_Str += "'0',"
                    SQL_Str += "'0',"
                    ' The timestamp is wrapped in # characters, the date-literal form used by the
                    ' Access SQL that Access_Execute runs.
                    SQL_Str += "#" & Now & "#,"
                    SQL_Str += "'" & Replace(SY_Name, "'", "''") & "',"
                    SQL_Str += "'" & Replace(SY_Name_Furi, "'", "''") & "',"
                    SQL_Str += "'" & Replace(SY_Keisyou, "'", "''") & "',"
                    SQL_Str += "'" & Replace(SY_Yubin, "'", "''") & "',"
                    SQL_Str += "'" & Replace(SY_Jyusyo1, "'", "''") & "',"
                    SQL_Str += "'" & Replace(SY_Jyusyo2, "'", "''") & "',"
                    SQL_Str += "'" & Replace(SY_Keitai, "'", "''") & "',"
                    SQL_Str += "'" & Replace(SY_Tel, "'", "''") & "'"
                    SQL_Str += ")"

                    Module_PRIVIVEX.Access_Execute(SQL_Str)
                    ' Each insert is committed on its own, so rows added before a later failure
                    ' stay in the table.
                    Module_PRIVIVEX.Access_Commit()
                    cnt2 = cnt2 + 1


                End If

            Catch ex As MalformedLineException '追加
                ' A malformed line is reported and skipped, and the loop carries on with the next
                ' line; cnt has already counted it.
                MsgBox("Line " & ex.Message & "is not valid and will be skipped.") '追加
            End Try '追加
        Loop
        Finally
            ' Finally closes the parser even when an exception other than MalformedLineException
            ' leaves the loop.
            tfp.Close()
        End Try


        ' The inserts went straight to the database, so the bound table is reloaded to show them
        ' in the grid.
        Me.TableAdapter_J_SYAIN.Fill(Me.PriviVexDataSet1.J_SYAIN)

        If cnt2 = 0 Then
            MsgBox("追加情報は有りません")
        Else
            MsgBox(cnt2 & "件追加しました")
        End If


    End Sub

End Class
