' Drives the grids, web lookups and CSV exchange for Form_TorihikiSaki, keyed by the code in
' TextBox_Torihiki_Code. Each change to that code goes through Filter_Cng, which reloads the four
' child grids and enables the edit panels only when a code is present. Buttons open Form_Main's
' shared web view on a coordinate URL, an address or a postal code, and open child forms for new
' or selected rows. Export writes active T_KAISYA rows as ten comma-separated fields followed by
' Jisya_Data_Str output. Import reads the same ten-field layout back, inserting only names not yet
' present and numbering them on from Last_Num_Get.
Partial Public Class Form_TorihikiSaki
    Inherits System.Windows.Forms.Form


    Private Sub ComboBox_Tanka_Type_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Tanka_Type.SelectedIndexChanged

        ' Only the Tanka grid depends on the selected type, so the other three grids are left as
        ' they are.
        Call Tanka_Grid_Reflesh()
    End Sub

    '// グリッドの再表示
    Public Sub Genba_Grid_Reflesh()

        ' The fill loads rows for this code, and the filter then also hides any row whose
        ' HISTORY_FLG is not '0'; doubling quotes keeps a code such as O'K valid inside the filter
        ' expression as 'O''K'.
        Dim Torihiki_Code As String

        Torihiki_Code = TextBox_Torihiki_Code.Text

        '' 「T_GENBA」テーブル内の該当する取引先情報のみ抽出
        Me.TableAdapter_T_GENBA.FillBy_tCode(Me.PriviVexDataSet1.T_GENBA, Torihiki_Code)

        ''// 削除（無効）以外を抽出
        Me.BindingSource_Genba.Filter() = "HISTORY_FLG='0'" & " AND " & "TORIHIKI_CODE=" & "'" & Replace(Torihiki_Code, "'", "''") & "'"


    End Sub
    '// グリッドの再表示
    Public Sub Tantou_Grid_Reflesh()

        ' Same pattern as Genba_Grid_Reflesh: the adapter loads this code's rows and the binding
        ' filter keeps only HISTORY_FLG='0'.
        Dim Torihiki_Code As String

        Torihiki_Code = TextBox_Torihiki_Code.Text

        '' 「T_TANTOU」テーブル内の該当する取引先情報のみ抽出
        Me.TableAdapter_T_TANTOU.FillByCode(Me.PriviVexDataSet1.T_TANTOU, Torihiki_Code)

        ''// 削除（無効）以外を抽出
        Me.BindingSource_TAN.Filter() = "HISTORY_FLG='0'" & " AND " & "TORIHIKI_CODE=" & "'" & Replace(Torihiki_Code, "'", "''") & "'"


    End Sub

    Public Sub Filter_Cng()

        ' Reloads every child grid and then gates editing on whether a code is present. This runs
        ' on every TextChanged, so each keystroke requeries all four tables.
        Dim Tori_Code As String

        Tori_Code = TextBox_Torihiki_Code.Text

        Call Keltuka_Grid_Reflesh()
        Call Tanka_Grid_Reflesh()
        Call Genba_Grid_Reflesh()
        Call Tantou_Grid_Reflesh()

        ' With an empty code nothing can be edited, which keeps new child rows from being tied to
        ' a blank code.
        If Tori_Code = "" Then
            Me.Panel_Head.Enabled() = False
            Me.TabControl_TORI_DATA.Enabled() = False
        Else
            Me.Panel_Head.Enabled() = True
            Me.TabControl_TORI_DATA.Enabled() = True

        End If

    End Sub

    Private Sub TextBox_Torihiki_Code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Torihiki_Code.TextChanged


        ' Any edit to the code, typed or set in code, triggers a full refresh.
        Call Filter_Cng()
    End Sub

    Private Sub Button_Map_View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View.Click

        ' The coordinate text is passed to Navigate unchanged, so it has to be a complete address
        ' the browser control can open.
        If (Me.TextBox_Zahyou.Text) <> "" Then
            ' Each click builds a new web view and stores it in Form_Main.MDIChildWeb, replacing
            ' the form reference that Form_Main held before.
            Form_Main.MDIChildWeb = New Form_WEB_VIEW()
            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()
            Form_Main.MDIChildWeb.WebBrowser1.Navigate(Me.TextBox_Zahyou.Text)
        Else
            MsgBox("座標データが登録されていません")
        End If


    End Sub

    Private Sub Button_Map_View2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View2.Click


        Dim sByteText As String = ""
        If (Me.TextBox_Jyusho1.Text) <> "" Then

            Dim s As String = Me.TextBox_Jyusho1.Text

            'UnicodeEncodingのインスタンス
            Dim Uni As New System.Text.UnicodeEncoding()
            '文字列をbyte型配列に変換 
            Dim byteArray As Byte() = Uni.GetBytes(s)
            ' Each byte of the UTF-16 form becomes its own character, so a 5-character address
            ' shows as 10 characters. This is only shown in the message; the URL below uses the
            ' address escaped for the query string.
            For Each b As Byte In byteArray
                sByteText = sByteText & ChrW(b)
            Next

            MsgBox(sByteText)       '表示　エンコードした住所

            Dim sURL As String

            ' EscapeDataString percent-encodes the address for the query string, so a space
            ' becomes %20 and non-ASCII text becomes its UTF-8 bytes in %XX form.
            sURL = "http://map.goo.ne.jp/search.php?MT=" & Uri.EscapeDataString(s) & "&sw=0&from=web"

            Form_Main.MDIChildWeb = New Form_WEB_VIEW()
            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()
            Form_Main.MDIChildWeb.WebBrowser1.Navigate(sURL)

        Else
            MsgBox("住所が登録されていません")
        End If


    End Sub

    Private Sub Button_TYPE_COPY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TYPE_COPY.Click

        Call BW_Tanka_ADD("", "", TextBox_Torihiki_Code.Text)
        Call Filter_Cng()


    End Sub

    Private Sub Button_T_UP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_T_UP.Click
        Me.TableAdapter_J_SYOHIN_USE.Update(Me.PriviVexDataSet1.J_SYOHIN_USE)

        Call Filter_Cng()
        MsgBox("商品単価を登録しました")
    End Sub

    Private Sub Button_ADL_Serch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_ADL_Serch.Click


        If (Me.TextBox_Zip.Text) <> "" Then
            Dim sURL As String

            ' The postal code text is placed in the query unescaped.
            sURL = "http://postcode.goo.ne.jp/search.php?MT=" & Me.TextBox_Zip.Text & "&kind=2&kana="  ''//郵便番号から住所検索
            Form_Main.MDIChildWeb = New Form_WEB_VIEW()
            Form_Main.MDIChildWeb.MdiParent = Form_Main
            Form_Main.MDIChildWeb.Show()
            Form_Main.MDIChildWeb.Activate()
            Form_Main.MDIChildWeb.WebBrowser1.Navigate(sURL)
        Else
            MsgBox("住所が登録されていません")
        End If

    End Sub

    ''//背景色を設定
    Private Sub DataGridView_Torihiki_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Torihiki.CellFormatting
        ''社員
        If Not IsDBNull(DataGridView_Torihiki.Rows(e.RowIndex).Cells("K_DIVISION_FLG").Value) Then
            ' The null test comes first so a DBNull value is never compared; any other value
            ' except "0" paints the cell red.
            If DataGridView_Torihiki.Rows(e.RowIndex).Cells("K_DIVISION_FLG").Value <> "0" Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Opens the child form in "追加" mode for this code, then copies the company name into the
        ' form that Form_Main.MDIChildTantou refers to after the call.
        Call Form_Main.TANTOU_Open("追加", Me.TextBox_Torihiki_Code.Text, "")
        Form_Main.MDIChildTantou.TextBox_Kaisya_Name.Text = Me.TextBox_Kaisya_F.Text

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Same as the Tantou button, but for the Genba child form held in Form_Main.MDIChildGenba.
        Call Form_Main.Genba_Form_Open("追加", Me.TextBox_Torihiki_Code.Text, "")
        Form_Main.MDIChildGenba.TextBox_Kaisya_Name.Text = Me.TextBox_Kaisya_F.Text

    End Sub
    ''//現場データのダブルクリック
    Private Sub DataGridView_T_Genba_CellDoubleClick(ByVal sender As System.Object, _
       ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_T_Genba.CellDoubleClick


        Dim KomkSyurui As Object
        ' The code is read from the grid's current row and passed as text to open the Genba form
        ' in "参照" mode.
        KomkSyurui = DataGridView_T_Genba.CurrentRow.Cells("GENBACODEDataGridViewTextBoxColumn").Value
        Call Form_Main.Genba_Form_Open("参照", Me.TextBox_Torihiki_Code.Text, CStr(KomkSyurui))

    End Sub

    ''// コンテキストメニュー
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click

        ' The menu is shared, so SourceControl tells which grid opened it; only the Tanka list
        ' acts on this item.
        Dim Ctl As Control = Me.ContextMenuStrip1.SourceControl
        ''//DataGridView_TANKAの場合
        If Ctl.Name = "DataGridView_Tanka_List" Then

            ' Removing from the binding source only marks the row deleted in the dataset; the
            ' Update call that follows writes the deletion to the database.
            Me.BindingSource_Tanka.RemoveCurrent()      ''解除
            Me.TableAdapter_J_SYOHIN_USE.Update(Me.PriviVexDataSet1.J_SYOHIN_USE)

        End If


    End Sub

    Private Sub DataGridView_NITEI_VIEW_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_NITEI_VIEW.CellFormatting

        ''//取引先終了---
        If Me.DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_TORIHIKI_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightBlue
        ElseIf Me.DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("NV_GENBA_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightCyan
        End If


        ' This block runs after the end-flag colours, so an N_END_STATE colour overrides them.
        ' "現着中止" gives LightPink; any other value that is neither empty nor "終了" gives red.
        If IsDBNull(DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value) = False Then
            If DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value = "現着中止" Then
                e.CellStyle.BackColor = Color.LightPink
            ElseIf Not (Me.DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value = "" Or Me.DataGridView_NITEI_VIEW.Rows(e.RowIndex).Cells("N_END_STATE").Value = "終了") Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If




    End Sub

    Private Sub TabControl_TORI_DATA_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_TORI_DATA.SelectedIndexChanged
        ' Commits any pending edit on BindingSource_TORI when the user switches tabs, so the
        ' change is not left half-edited in a control.
        Me.BindingSource_TORI.EndEdit()
    End Sub

    ''// データ重複チェック
    Private Function Same_Chk()
        ' Returns an empty string when nothing matches; otherwise one line per duplicate found. A
        ' name and a TEL that both match give two lines. Each test counts only HISTORY_FLG='0'
        ' rows and doubles quotes in the typed text.
        Same_Chk = ""

        ''会社名重複

        If CInt(BW_SQL_TextGET2("SELECT COUNT(*) FROM T_KAISYA WHERE HISTORY_FLG='0' And TORIHIKI_NAME='" & Replace(TextBox_Kaisya_F.Text, "'", "''") & "'")) > 0 Then
            Same_Chk += "既に同じ会社名が登録されています！" & vbCrLf
        End If
        ''会社フリカナ重複-----
        If CInt(BW_SQL_TextGET2("SELECT COUNT(*) FROM T_KAISYA WHERE HISTORY_FLG='0' And HONTEN_FURI='" & Replace(TextBox_Kaisya_Furi.Text, "'", "''") & "'")) > 0 Then
            Same_Chk += "既に同じ会社名フリガナが登録されています！" & vbCrLf
        End If
        ''会社TEL重複-----
        If CInt(BW_SQL_TextGET2("SELECT COUNT(*) FROM T_KAISYA WHERE HISTORY_FLG='0' And KAISYA_TEL1='" & Replace(TextBox_K_Tel1.Text, "'", "''") & "'")) > 0 Then
            Same_Chk += "既に同じTELが登録されています！" & vbCrLf
        End If

    End Function

    ''// データ重複チェック
    Private Sub Button_Data_Chk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Chk.Click
        Dim ErrMSG As String

        ' A non-empty result means at least one of the three checks found a match.
        ErrMSG = Same_Chk()

        If ErrMSG <> "" Then
            MsgBox(ErrMSG)
        End If

    End Sub

    Private Sub DataGridView1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView1.Paint
        ' The row count is copied on every repaint, so the box follows filtering and row changes
        ' without other code updating it.
        Me.TextBox_Cnt1.Text = Me.DataGridView1.RowCount
    End Sub

    Private Sub DataGridView_Tanka_List_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_Tanka_List.Paint
        Me.TextBox_Cnt2.Text = Me.DataGridView_Tanka_List.RowCount
    End Sub

    Private Sub Button_CSV_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CSV_Write.Click
        ''// CSV出力
        Dim Write_Str As String

        ' Cancel returns before any query runs.
        If MsgBox("取引先情報をCSVファイルに出力します" & vbCrLf & _
                    "よろしいですか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Return
        End If

        Dim strSQL As String

        ' Only rows with both flags '0' are exported, sorted by code.
        strSQL = "SELECT * From T_KAISYA WHERE History_Flg='0' And Division_Flg='0'"

        ''// 取引先コードオーダー
        strSQL = strSQL & " Order By TORIHIKI_CODE ASC"

        ' tblReader is a form-level reader that the import also uses, so it is closed before the
        ' file dialog opens.
        tblReader = Access_Execute(strSQL)

        ' The header uses the same ten columns in the same order as the rows below it.
        Write_Str = "コード,会社名,会社名フリガナ,郵便番号,住所1,住所2,TEL1,TEL2,FAX,敬称" & vbCrLf
        While tblReader.Read()

            ' A value holding a comma, quote or line break is written in quotes. The column order
            ' here must match the ten fields the import reads by position.
            Write_Str += Csv_Field(tblReader("TORIHIKI_CODE")) & ","
            Write_Str += Csv_Field(tblReader("TORIHIKI_NAME")) & ","
            Write_Str += Csv_Field(tblReader("HONTEN_FURI")) & ","
            Write_Str += Csv_Field(tblReader("KAISYA_YUBIN")) & ","
            Write_Str += Csv_Field(tblReader("KAISYA_JYUSYO1")) & ","
            Write_Str += Csv_Field(tblReader("KAISYA_JYUSYO2")) & ","
            Write_Str += Csv_Field(tblReader("KAISYA_TEL1")) & ","
            Write_Str += Csv_Field(tblReader("KAISYA_TEL2")) & ","
            Write_Str += Csv_Field(tblReader("KAISYA_FAX")) & ","
            Write_Str += Csv_Field(tblReader("KEISYOU")) & vbCrLf
        End While
        tblReader.Close()

        ' After the last row's own line break, three more leave blank lines between the partner
        ' rows and the Jisya_Data_Str section.
        Write_Str = Write_Str + vbCrLf + vbCrLf + vbCrLf

        ''// 自社情報
        Write_Str = Write_Str + Jisya_Data_Str()
        Call Access_Log(Write_Str)

        Dim sfdDialog As New SaveFileDialog
        Dim title As String, defFileName As String


        title = Now()
        ' Cuts fixed character positions 1–4, 6–7, 9–10, 12–13 and 15–16 out of the date-time
        ' text. A yyyy/MM/dd HH:mm:ss layout gives TORIHIKI_yyyyMMddHHmm.csv; other layouts give
        ' other names.
        defFileName = "TORIHIKI_" & Mid(title, 1, 4) & Mid(title, 6, 2) & Mid(title, 9, 2) & Mid(title, 12, 2) & Mid(title, 15, 2) & ".csv"

        sfdDialog.Filter = "csv files (*.csv)|*.csv"
        sfdDialog.InitialDirectory = CsvPath & "\"
        sfdDialog.FilterIndex = 1
        sfdDialog.RestoreDirectory = True
        sfdDialog.FileName = defFileName
        ' Nothing is written if the dialog is cancelled, even though the text and the log call are
        ' already done.
        If sfdDialog.ShowDialog() = DialogResult.OK Then
            Dim FileName As String
            FileName = sfdDialog.FileName
            If FileName <> "" Then
                ' The append flag is False, so choosing an existing file replaces it.
                My.Computer.FileSystem.WriteAllText(FileName, Write_Str, False)
                MsgBox(FileName & "で保存しました。")
            End If
        End If

    End Sub

    Public Sub Button_CSV_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CSV_Read.Click
        ''// CSV読み込み

        Dim filename As String = ""
        Dim strMSG As String

        ' The prompt explains that only names not already registered are added.
        strMSG = "CSVファイルから取引先情報を追加します" & vbCrLf & vbCrLf

        strMSG = strMSG & "会社名が存在しないデータを追加します" & vbCrLf
        strMSG = strMSG & "よろしいですか？"


        If MsgBox(strMSG, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Return
        End If


        Dim openDialog As New OpenFileDialog


        ''//名称が存在しないデータを追加します。
        ''// ダイアログ初期表示フォルダ           
        openDialog.InitialDirectory = CsvPath & "\"

        ''//フィルタ
        openDialog.Filter =
           "csv files (*.csv)|*.csv"

        ''ダイアログを表示し[開く]ボタンがクリックされた場合
        If openDialog.ShowDialog() = DialogResult.OK Then
            If (openDialog.FileName) <> "" Then
                filename = openDialog.FileName
            End If
        End If

        ' A cancelled dialog leaves filename empty, so this returns; so does any chosen path
        ' without ".csv" in it.
        If InStr(filename, ".csv") < 1 Then
            ''ダイアログキャンセル場合
            Return
        End If

        Dim reader As New FileIO.TextFieldParser(filename)
        Dim currentRow As String()
        Dim LineCount As Integer, AddCount As Integer
        Dim TKokID As String
        Dim Last_No As Integer
        Dim Kokyaku_Code As String
        Dim Code As String
        Dim Kaisya_Name As String
        Dim Furi As String
        Dim Yubin As String
        Dim Jyucho1 As String
        Dim Jyusyo2 As String
        Dim TEL1 As String
        Dim Tel2 As String
        Dim Fax As String
        Dim Keisyou As String

        ' Finally closes the parser even if a database call throws partway through the file.
        Try
        ' 読込時の初期設定
        reader.TextFieldType = FileIO.FieldType.Delimited
        reader.SetDelimiters(",")
        ' Takes characters 3–4 of the current date-time text as the prefix for the last-code
        ' lookup. Characters 4–7 of the returned code become the running number; for a returned
        ' code ending in 0012, Last_No is 12 and the first inserted row gets Serial_Make("T", 13).
        TKokID = Last_Num_Get("T_KAISYA", "TORIHIKI_CODE", "T" & Mid(Now(), 3, 2))
        Last_No = Mid(TKokID, 4, 4)

        ' 読込
        While Not reader.EndOfData
            ' Counted before parsing, so the header and malformed lines both advance LineCount.
            LineCount = LineCount + 1
            Try
                ' 1行を項目ごとに読込み
                currentRow = reader.ReadFields()
                ' A row with fewer than ten fields ends the whole import; rows already inserted
                ' stay committed.
                If currentRow.Length < 10 Then
                    Exit While
                End If
                Kokyaku_Code = currentRow(0)    ''//取引先コード
                ' Quotes are doubled because each value goes straight into an SQL string literal,
                ' in both the count query and the insert.
                Kaisya_Name = Replace(currentRow(1), "'", "''")     ''//会社名
                Furi = Replace(currentRow(2), "'", "''")            ''//フリガナ
                Yubin = Replace(currentRow(3), "'", "''")           ''//郵便番号
                Jyucho1 = Replace(currentRow(4), "'", "''")         ''//住所
                Jyusyo2 = Replace(currentRow(5), "'", "''")         ''//住所２
                TEL1 = Replace(currentRow(6), "'", "''")            ''//TEL1
                Tel2 = Replace(currentRow(7), "'", "''")            ''//TAL2
                Fax = Replace(currentRow(8), "'", "''")             ''//FAX
                Keisyou = Replace(currentRow(9), "'", "''")         ''//敬称

                Dim strSQL As String, NameCount As Integer

                ' Duplicates are judged on the name alone, and only against rows with both flags
                ' '0'.
                strSQL = "SELECT COUNT(*) From T_KAISYA WHERE History_Flg='0' And Division_Flg='0'"

                strSQL = strSQL + " And TORIHIKI_NAME='" & Kaisya_Name & "'"

                tblReader = Access_Execute(strSQL)
                tblReader.Read()
                NameCount = tblReader(0)                      ''//TORIHIKI_NAME　項目
                tblReader.Close()

                ' The first line is the header written by the CSV export, so LineCount > 1 skips it. Each
                ' insert is committed before the next row's count runs, so a name repeated later
                ' in the same file is found and not added twice.
                If NameCount = 0 And LineCount > 1 Then
                    ' The number advances only when a row is actually inserted, so the new codes
                    ' run in sequence.
                    Last_No = Last_No + 1
                    Code = Serial_Make("T", Last_No)

                    ''// テーブル追加
                    strSQL = "INSERT INTO T_KAISYA ("
                    ''// テーブルフィールド
                    strSQL = strSQL & "TORIHIKI_CODE,"         ''//コード
                    strSQL = strSQL & "HISTORY_FLG,"           ''//処理区分 ★
                    strSQL = strSQL & "DIVISION_FLG,"          ''//新規フラグ ★
                    strSQL = strSQL & "ENTRY_DAY,"             ''//登録日 ★
                    strSQL = strSQL & "TORIHIKI_NAME,"         ''//会社名 1
                    strSQL = strSQL & "HONTEN_FURI,"           ''//本店フリ2
                    strSQL = strSQL & "KAISYA_YUBIN,"          ''//郵便番 3
                    strSQL = strSQL & "KAISYA_JYUSYO1,"        ''//住所１4
                    strSQL = strSQL & "KAISYA_JYUSYO2,"        ''//住所２5
                    strSQL = strSQL & "KAISYA_TEL1,"           ''//ＴＥＬ６
                    strSQL = strSQL & "KAISYA_TEL2,"           ''//ＴＥＬ７
                    strSQL = strSQL & "KAISYA_FAX,"            ''//ＦＡＸ 8
                    strSQL = strSQL & "KEISYOU"                ''//敬称 9
                    strSQL = strSQL & ") VALUES ("
                    ''// データセット
                    strSQL = strSQL & "'" & Code & "',"                ''//コード
                    strSQL = strSQL & "'" & "0" & "',"                 ''//処理区分 ★
                    strSQL = strSQL & "'" & "0" & "',"                 ''//新規フラグ ★
                    ' The current date-time text is written between # signs as a date literal.
                    strSQL = strSQL & "#" & Now() & "#,"               ''//登録日 ★
                    strSQL = strSQL & "'" & Kaisya_Name & "',"         ''//会社名     1
                    strSQL = strSQL & "'" & Furi & "',"                ''//フリガナ   2
                    strSQL = strSQL & "'" & Yubin & "',"               ''//郵便番号   3
                    strSQL = strSQL & "'" & Jyucho1 & "',"             ''//住所１     4
                    strSQL = strSQL & "'" & Jyusyo2 & "',"             ''//住所２     5
                    strSQL = strSQL & "'" & TEL1 & "',"                ''//TEL         6
                    strSQL = strSQL & "'" & Tel2 & "',"                ''//TEL        7
                    strSQL = strSQL & "'" & Fax & "',"                 ''//FAX        8
                    strSQL = strSQL & "'" & Keisyou & "'"             ''//敬称        9
                    strSQL = strSQL & ")"
                    Call Access_Execute(strSQL)
                    Call Access_Commit()
                    AddCount = AddCount + 1
                End If

            Catch ex As FileIO.MalformedLineException
                ' A malformed line is reported and skipped; the loop goes on with the next line,
                ' and LineCount has already counted it.
                MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
            End Try
        End While
        Finally
            reader.Close()
        End Try

        ' Reloads T_KAISYA into the dataset so the grid shows the inserted rows.
        Me.TableAdapter_T_KAISYA.Fill(Me.PriviVexDataSet1.T_KAISYA)

        ' AddCount counts only inserted rows, so a file with only existing names reports that
        ' nothing was added.
        If AddCount = 0 Then
            MsgBox("追加情報は有りません")
        Else
            MsgBox(AddCount & "件追加しました")
        End If

    End Sub

End Class
