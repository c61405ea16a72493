' Handles the product grid form's buttons: cancelling edits, copying current type-A product rows
' into another type, showing the row count, and exporting current product rows to CSV. The copy
' first saves the bound DataSet through the table adapter. It then reads the type-A rows through
' the form-level subReader, checks each code in the target type with a COUNT query on tblReader,
' and inserts only the missing ones. Finally it calls Access_Commit and refills the DataSet so the
' grid shows the copies. The export builds the whole file as one string, adds the Jisya_Data_Str
' text, passes it to Access_Log, and writes it where the user chooses.
Partial Public Class Form_Syohin
    Inherits System.Windows.Forms.Form

#Region "キャンセル"
    Private Sub Button_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Button_Cancel.Click
        ' Discards uncommitted changes to the current item of BindingSource_SHO before Bottun_Ok
        ' runs.
        BindingSource_SHO.CancelEdit()
        Call Bottun_Ok()
    End Sub
#End Region

#Region "タイプ追加"
    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a '...' SQL literal, for example it's
    ''' becomes it''s; appending an empty string turns Nothing or DBNull into an empty string first.
    ''' </summary>
    Private Function Sql_Text(ByVal Value As Object) As String
        Return Replace(Value & "", "'", "''")
    End Function

    Private Sub Button_TYPE_COPY_Click(sender As System.Object, e As System.EventArgs) Handles Button_TYPE_COPY.Click
        Dim Cnt As Integer
        Dim SQL As String
        Dim All_Cnt As Integer
        Dim S_Cnt As Integer
        Dim W_Money_Kai As Integer
        Dim W_Money_Uri As Integer
        Dim W_Money_Kai_Zan As Integer
        Dim W_Money_Uri_Zan As Integer
        Dim W_Money_Kai_Cikoku As Integer
        Dim W_Money_Uri_Cikoku As Integer
        Dim W_Money_Kai_CyakuCyusi As Integer
        Dim W_Money_Uri_CyakuCyusi As Integer
        ' The target type is the selected tab's caption, so tab captions must match the Type_S
        ' values stored in the table.
        Dim W_Type As String = TabControl_TYPE.SelectedTab.Text

        If MsgBox("商品を追加する前に現状のデータを保存します。" _
                  & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        ' Pending grid edits are saved before the direct SQL inserts and the Fill at the end
        ' reloads the table.
        TableAdapter_J_SYOHIN_MST.Update(PriviVexDataSet1.J_SYOHIN_MST)

        ' Only current rows (both flags '0') of type A are used as the source for the copy.
        SQL = "SELECT * FROM J_SYOHIN_MST WHERE History_Flg='0' And Division_Flg='0'"
        SQL = SQL & " And Type_S='A'"

        subReader = Access_Execute_Sub(SQL)

        While subReader.Read

            ' Reset on every row so a NULL column becomes 0 instead of carrying over the previous
            ' row's value.
            S_Cnt = 0

            W_Money_Kai = 0
            W_Money_Uri = 0
            W_Money_Kai_Zan = 0
            W_Money_Uri_Zan = 0
            W_Money_Kai_Cikoku = 0
            W_Money_Uri_Cikoku = 0
            W_Money_Kai_CyakuCyusi = 0
            W_Money_Uri_CyakuCyusi = 0


            If Not IsDBNull(subReader("VIEW_ORDER")) Then
                ' Values are converted to Integer on assignment, so fractional amounts are
                ' rounded.
                S_Cnt = subReader("VIEW_ORDER")
            End If

            If Not IsDBNull(subReader("MONEY_KAI")) Then
                W_Money_Kai = subReader("MONEY_KAI")
            End If

            If Not IsDBNull(subReader("MONEY_URI")) Then
                W_Money_Uri = subReader("MONEY_URI")
            End If

            If Not IsDBNull(subReader("MONEY_KAI_Zan")) Then
                W_Money_Kai_Zan = subReader("MONEY_KAI_Zan")
            End If

            If Not IsDBNull(subReader("MONEY_URI_Zan")) Then
                W_Money_Uri_Zan = subReader("MONEY_URI_Zan")
            End If

            If Not IsDBNull(subReader("MONEY_KAI_Cikoku")) Then
                W_Money_Kai_Cikoku = subReader("MONEY_KAI_Cikoku")
            End If

            If Not IsDBNull(subReader("MONEY_URI_Cikoku")) Then
                W_Money_Uri_Cikoku = subReader("MONEY_URI_Cikoku")
            End If

            If Not IsDBNull(subReader("MONEY_KAI_CyakuCyusi")) Then
                W_Money_Kai_CyakuCyusi = subReader("MONEY_KAI_CyakuCyusi")
            End If

            If Not IsDBNull(subReader("MONEY_URI_CyakuCyusi")) Then
                W_Money_Uri_CyakuCyusi = subReader("MONEY_URI_CyakuCyusi")
            End If


            ' Counts current rows that already have this code in the target type; if the selected
            ' tab is A itself, every source row finds itself, so nothing is inserted.
            SQL = "SELECT COUNT(*) From J_SYOHIN_MST WHERE History_Flg='0' And Division_Flg='0'"
            SQL += " And SYOHIN_CODE='" & Sql_Text(subReader("SYOHIN_CODE")) & "'"
            SQL = SQL + " And Type_S='" & Sql_Text(W_Type) + "'"

            tblReader = Access_Execute(SQL)

            ' COUNT(*) always returns exactly one row, so a single Read is enough.
            tblReader.Read()
            Cnt = tblReader.Item(0)
            tblReader.Close()

            ' Only missing codes are inserted, so pressing the button a second time adds nothing
            ' new.
            If Cnt = 0 Then

                SQL = "INSERT INTO J_SYOHIN_MST ("
                SQL = SQL & "SYOHIN_CODE,"
                SQL = SQL & "HISTORY_FLG,"
                SQL = SQL & "DIVISION_FLG,"
                SQL = SQL & "ENTRY_DAY,"
                SQL = SQL & "TYPE_S,"
                SQL = SQL & "OYA,"
                SQL = SQL & "OYA_CODE,"
                SQL = SQL & "DAY_CLASS,"
                SQL = SQL & "VIEW_ORDER,"
                SQL = SQL & "SYOHIN_NAME,"
                SQL = SQL & "SAGYO_NAME,"
                SQL = SQL & "SAGYO_NAME2,"
                SQL = SQL & "SYOHIN_Flg,"
                SQL = SQL & "BUAI_Flg,"
                SQL = SQL & "MONEY_KAI,"
                SQL = SQL & "MONEY_URI,"
                SQL = SQL & "MONEY_KAI_Zan,"
                SQL = SQL & "MONEY_URI_Zan,"
                SQL = SQL & "MONEY_KAI_Cikoku,"
                SQL = SQL & "MONEY_URI_Cikoku,"
                SQL = SQL & "DEF_S_TIME,"
                SQL = SQL & "DEF_E_TIME,"
                SQL = SQL & "DEF_KOUSOKU_TIME,"
                SQL = SQL & "DEF_Yasumi_TIME,"
                SQL = SQL & "MONEY_KAI_CyakuCyusi,"
                SQL = SQL & "MONEY_URI_CyakuCyusi"

                SQL = SQL & ") VALUES ("

                SQL = SQL & "'" & Sql_Text(subReader("SYOHIN_CODE")) & "',"
                SQL = SQL & "'" & "0" & "',"
                SQL = SQL & "'" & "0" & "',"
                ' ENTRY_DAY is written as an Access #...# date literal built from Now() as text.
                SQL = SQL & "#" & Now() & "#,"
                SQL = SQL & "'" & Sql_Text(W_Type) & "',"
                SQL = SQL & "'" & Sql_Text(subReader("OYA")) & "',"
                ' OYA_CODE is left empty for the copied row.
                SQL = SQL & "'" & "" & "',"

                SQL = SQL & "'" & Sql_Text(subReader("DAY_CLASS")) & "',"
                SQL = SQL & "'" & S_Cnt & "',"
                SQL = SQL & "'" & Sql_Text(subReader("SYOHIN_NAME")) & "',"
                SQL = SQL & "'" & Sql_Text(subReader("SAGYO_NAME")) & "',"
                SQL = SQL & "'" & Sql_Text(subReader("SAGYO_NAME2")) & "',"
                ' Unlike the other columns, the two flags are inserted unquoted, as raw values.
                SQL = SQL & subReader("SYOHIN_Flg") & ","
                SQL = SQL & subReader("BUAI_Flg") & ","
                ' Amounts use the NULL-to-0 values from above and are written as quoted literals.
                SQL = SQL & "'" & W_Money_Kai & "',"
                SQL = SQL & "'" & W_Money_Uri & "',"
                SQL = SQL & "'" & W_Money_Kai_Zan & "',"
                SQL = SQL & "'" & W_Money_Uri_Zan & "',"
                SQL = SQL & "'" & W_Money_Kai_Cikoku & "',"
                SQL = SQL & "'" & W_Money_Uri_Cikoku & "',"
                SQL = SQL & "'" & Sql_Text(subReader("DEF_S_TIME")) & "',"
                SQL = SQL & "'" & Sql_Text(subReader("DEF_E_TIME")) & "',"
                SQL = SQL & "'" & Sql_Text(subReader("DEF_KOUSOKU_TIME")) & "',"
                SQL = SQL & "'" & Sql_Text(subReader("DEF_Yasumi_TIME")) & "',"


                SQL = SQL & "'" & W_Money_Kai_CyakuCyusi & "',"
                SQL = SQL & "'" & W_Money_Uri_CyakuCyusi & "'"


                SQL = SQL & ")"

                '実行
                Call Access_Execute(SQL)

                ' All_Cnt starts at 0 by default and counts only the rows actually inserted, for
                ' the final message.
                All_Cnt = All_Cnt + 1

            End If

        End While

        subReader.Close()

        ' Access_Commit is called once, after every insert has been issued.
        Call Access_Commit()

        ' Reloads the DataSet so the grid shows the newly copied rows.
        TableAdapter_J_SYOHIN_MST.Fill(PriviVexDataSet1.J_SYOHIN_MST)


        If All_Cnt = 0 Then
            MsgBox("追加単価は有りません")
        Else
            MsgBox(All_Cnt & "件追加しました")
        End If

    End Sub

#End Region

#Region "テキストボックス"
    Private Sub DataGridView_Main_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_Main.Paint

        ' The count is refreshed on every repaint, so it follows filtering, adding and deleting
        ' without separate handlers.
        TextBox_Cnt.Text = DataGridView_Main.RowCount

    End Sub
#End Region

#Region "CSV出力"
    Private Sub Button_CSV_Write_Click(sender As System.Object, e As System.EventArgs) Handles Button_CSV_Write.Click

        Dim RetVal As MsgBoxResult
        Dim SFD As System.Windows.Forms.SaveFileDialog
        Dim Sql As String
        Dim W_Date As String
        Dim W_FileName As String
        Dim W_File_Write As String
        Dim W_Path_Name As String

        If MsgBox("商品情報をCSVファイルに出力します" & vbCrLf _
            & "よろしいですか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        ' Yes writes the amount and time columns. No leaves them blank but still writes the two
        ' flags, so every row keeps the header's column count.
        RetVal = MsgBox("金額も記載しますか？", vbYesNo)

        Sql = "SELECT * From J_SYOHIN_MST WHERE History_Flg='0' And Division_Flg='0'"
        ' Sorting groups rows by type, then parent, name and display order, which gives the file a
        ' stable order.
        Sql = Sql + " Order By Type_S ASC, OYA ASC, SYOHIN_NAME ASC, VIEW_ORDER ASC"

        tblReader = Access_Execute(Sql)

        ' The header has 21 columns, and both branches below produce exactly 21 fields per row.
        W_File_Write = "商品単価のタイプ,親データ,日付区分,表示順,商品名,作業名1,作業名2,買金額,売金額,買-残業単価,売-残業単価,買-遅刻単価,売-遅刻単価" _
                     & ",開始時間,終了時間,拘束時間,休憩時間,表示商品Flg,歩合Flg,買-現着中止金額,売-現着中止金額" & vbCrLf

        While tblReader.Read

            W_File_Write += tblReader("TYPE_S") & ","
            W_File_Write += tblReader("OYA") & ","
            W_File_Write += tblReader("DAY_CLASS") & ","

            W_File_Write += tblReader("VIEW_ORDER") & ","

            ' Only the three name fields pass through Csv_Field; the other values are written as
            ' they come from the reader.
            W_File_Write += Csv_Field(tblReader("SYOHIN_NAME")) & ","

            W_File_Write += Csv_Field(tblReader("SAGYO_NAME")) & ","
            W_File_Write += Csv_Field(tblReader("SAGYO_NAME2")) & ","

            If RetVal = MsgBoxResult.Yes Then

                W_File_Write += tblReader("MONEY_KAI") & ","
                W_File_Write += tblReader("MONEY_URI") & ","
                W_File_Write += tblReader("MONEY_KAI_Zan") & ","
                W_File_Write += tblReader("MONEY_URI_Zan") & ","
                W_File_Write += tblReader("MONEY_KAI_Cikoku") & ","
                W_File_Write += tblReader("MONEY_URI_Cikoku") & ","

                W_File_Write += tblReader("DEF_S_TIME") & ","
                W_File_Write += tblReader("DEF_E_TIME") & ","
                W_File_Write += tblReader("DEF_KOUSOKU_TIME") & ","
                W_File_Write += tblReader("DEF_Yasumi_TIME") & ","

                W_File_Write += tblReader("SYOHIN_Flg") & ","
                W_File_Write += tblReader("BUAI_Flg") & ","

                W_File_Write += tblReader("MONEY_KAI_CyakuCyusi") & ","
                W_File_Write += tblReader("MONEY_URI_CyakuCyusi") & vbCrLf

            Else

                ' Ten empty fields stand in for the six amounts and four times. Together with the
                ' seven leading fields, two flags and the two empty fields at the end, each row
                ' has 21 fields.
                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + ","

                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + ","

                W_File_Write += tblReader("SYOHIN_Flg") & ","
                W_File_Write += tblReader("BUAI_Flg") & ","

                W_File_Write = W_File_Write + ","
                W_File_Write = W_File_Write + vbCrLf
            End If

        End While

        tblReader.Close()

        ' Three blank lines separate the product rows from the Jisya_Data_Str text appended after
        ' them.
        W_File_Write = W_File_Write + vbCrLf + vbCrLf + vbCrLf
        W_File_Write = W_File_Write + Jisya_Data_Str()

        ' Access_Log receives the full text before the save dialog opens, so it is called even if
        ' the user cancels.
        Call Access_Log(W_File_Write)

        'インスタンス作成
        SFD = New System.Windows.Forms.SaveFileDialog

        W_Date = Format(Now(), "yyyy/MM/dd HH:mm:ss")

        ' Year, month, day, hour and minute are cut from fixed positions of the formatted stamp,
        ' giving SYOHIN_yyyyMMddHHmm.csv; seconds are dropped.
        W_FileName = "SYOHIN_" & Mid(W_Date, 1, 4) & Mid(W_Date, 6, 2) & Mid(W_Date, 9, 2) & Mid(W_Date, 12, 2) & Mid(W_Date, 15, 2) & ".csv"

        'ファイルに出力するを指定するようにする
        SFD.Filter = "csv files (*.csv)|*.csv"

        ' The dialog opens in CsvPath, and RestoreDirectory puts the process's current directory
        ' back after it closes.
        SFD.InitialDirectory = CsvPath & "\"
        SFD.FilterIndex = 1  'デフォルトは１番目
        SFD.RestoreDirectory = True 'デフォルトにする
        SFD.FileName = W_FileName   'ファイル名

        If SFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            W_Path_Name = SFD.FileName

            If W_Path_Name <> "" Then
                ' The False argument overwrites, so choosing an existing file replaces its
                ' content with this export.
                My.Computer.FileSystem.WriteAllText(W_Path_Name, W_File_Write, False)
                ' The message confirms the full path the file was written to.
                MsgBox(W_Path_Name & "で保存しました。")
            End If

        End If


    End Sub
#End Region

End Class
