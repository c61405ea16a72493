' Colors rows of the operation grid and the schedule grid from their flag and state columns.
' Deletes the current row of whichever grid opened the shared context menu and saves the change
' through that grid's table adapter. Counts current J_CAR rows with the entered car number, and
' the check button shows a message when a duplicate exists.
Partial Public Class Form_Car
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) _
  Handles DataGridView_Kadou.CellFormatting

        ' ElseIf makes the closing flag win over the end flag, and with neither flag set the
        ' default color stays.
        If DataGridView_Kadou.Rows(e.RowIndex). _
      Cells("KA_CAR_SHIME_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightBlue
        ElseIf DataGridView_Kadou.Rows(e.RowIndex). _
        Cells("KA_CAR_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightCyan
        End If
        ' The DBNull test guards the string comparison, and red is set last, so any non-empty
        ' END_STATE other than "終了" overrides blue or cyan.
        If Not (IsDBNull(DataGridView_Kadou.Rows(e.RowIndex).Cells("END_STATE").Value)) Then
            If Not (DataGridView_Kadou.Rows(e.RowIndex).Cells("END_STATE").Value = "" Or _
                    DataGridView_Kadou.Rows(e.RowIndex).Cells("END_STATE").Value = "終了") Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' One context menu serves both grids, so SourceControl tells which grid was right-clicked;
        ' other controls do nothing.
        Dim ctrl As Control = _
                    ContextMenuStrip1.SourceControl

        If ctrl.Name = "DataGridView_C_Yotei" Then
            BindingSource_C_Yotei.RemoveCurrent()
            ' RemoveCurrent only marks the row deleted in the dataset; this Update sends the
            ' delete to the database.
            TableAdapter_J_CAR_YOTEI.Update(PriviVexDataSet1.J_CAR_YOTEI)

        ElseIf ctrl.Name = "DataGridView_Tanka_List" Then

            BindingSource_Tanka.RemoveCurrent()
            TableAdapter_J_SYOHIN_USE.Update(PriviVexDataSet1.J_SYOHIN_USE)
        End If

    End Sub

    Private Sub DataGridView_C_Yotei_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_C_Yotei.CellFormatting
        ' 色設定
        If DataGridView_C_Yotei.Rows(e.RowIndex).Cells("SY_YOTEI_FLG1").Value = False Then
            e.CellStyle.BackColor = Color.Magenta
        ElseIf IsDBNull(DataGridView_C_Yotei.Rows(e.RowIndex).Cells("NITEI_CODE").Value) Then
            ' DBNull check
            e.CellStyle.BackColor = Color.White
        ElseIf DataGridView_C_Yotei.Rows(e.RowIndex). _
            Cells("CAR_SHIME_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightBlue
        ElseIf DataGridView_C_Yotei.Rows(e.RowIndex). _
            Cells("CAR_END_FLG").Value = True Then
            e.CellStyle.BackColor = Color.LightCyan
        Else
            e.CellStyle.BackColor = Color.LightYellow
        End If

    End Sub

    Private Function Same_Chk()
        Dim Chk_MSG As Object = ""

        ' Only rows with HISTORY_FLG '0' count, and quotes are doubled, so AB'1 is sent as AB''1.
        Dim SameNo_Cnt As Integer = _
         CInt(BW_SQL_TextGET2("SELECT COUNT(*) FROM J_CAR WHERE HISTORY_FLG='0' And " & _
                                  "CAR_NO='" & TextBox_Car_No.Text.Replace("'", "''") & "'"))
        If SameNo_Cnt > 0 Then
            Chk_MSG += "既に同じナンバーが登録されています！" & vbCrLf
        End If
        Return Chk_MSG
    End Function

    Private Sub Button_Data_Chk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Data_Chk.Click
        Dim MSG_String As String = Same_Chk()
        ' An empty message means no duplicate, so nothing is shown.
        If MSG_String = "" Then
        Else
            MsgBox(MSG_String)
        End If
    End Sub

End Class
