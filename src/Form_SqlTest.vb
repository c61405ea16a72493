Public Class Form_SqlTest
    'Form_SqlTest----Form'
    '[機能] SQLテスト
    '       入力したSQLをAccess_Executeで実行し、SELECTの結果をDATAGRIDVIEWに表示

    Private Sub Button_Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Run.Click
        Dim SQL As String = TextBox_SQL.Text.Trim()
        Dim oldReader As OleDb.OleDbDataReader
        Dim dt As DataTable
        Dim row As DataRow
        Dim i As Integer

        If SQL = "" Then Exit Sub '空白時は実行しない

        DataGridView_Result.DataSource = Nothing
        ' Access_Execute hands a reader only for a SELECT; after an error (already shown in its MsgBox)
        ' it hands back tblReader unchanged, so that case shows nothing.
        If Mid(SQL, 1, 6).ToUpper = "SELECT" Then
            oldReader = tblReader
            tblReader = Access_Execute(SQL)
            If tblReader Is oldReader Then Exit Sub

            dt = New DataTable
            For i = 0 To tblReader.FieldCount - 1
                dt.Columns.Add(tblReader.GetName(i), GetType(Object))
            Next
            Do While tblReader.Read
                row = dt.NewRow
                For i = 0 To tblReader.FieldCount - 1
                    row(i) = tblReader(i)
                Next
                dt.Rows.Add(row)
            Loop
            tblReader.Close()
            DataGridView_Result.DataSource = dt
        Else
            Access_Execute(SQL)
            Access_Commit()     '書込の確定
        End If
    End Sub
End Class
