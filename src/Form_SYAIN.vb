' Shows employee records in a form that is hidden rather than closed. Showing it restores the
' window layout and checks the main toolbar button, and hiding it saves the layout and unchecks
' the button. Form_Init either starts a new record or moves to an existing record by code, then
' reloads the company table.
Imports PRIVIVEX.Module_PRIVIVEX

Partial Public Class Form_SYAIN
    Inherits System.Windows.Forms.Form

    'イベントプロシージャ************************************************************************
    Private Sub Form_SYAIN_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            Call WIN_LOAD(Me)
            Form_Main.ToolStripButton_Syain.Checked = True
        Else
            Call WIN_SAVE(Me)
            Form_Main.ToolStripButton_Syain.Checked = False
        End If
    End Sub

    Private Sub Form_SYAIN_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    Private Sub Form_SYAIN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close keeps this instance alive for reuse, and hiding it still runs the
        ' save branch of VisibleChanged.
        e.Cancel = True
        Me.Visible = False
    End Sub

    Sub Form_Init(ByVal fMode As String, ByVal sCode As String)
        Dim index As Integer

        TabControl_F_SYAIN_DATA.SelectedIndex = 0
        TabControl_Sel.SelectedIndex = 0

        '新規追加
        If fMode = "追加" Then
            ' A disabled Add button means an unsaved new record is pending, so a second add is
            ' refused.
            If Button_Add.Enabled = False Then
                MsgBox("別データ追加中です！保存後追加して下さい")
                Exit Sub
            Else
                BindingSource_SYA.Filter = ""
                Call New_Add()

            End If
        ElseIf fMode = "参照" Then
            ' The History_Flg filter makes Find match only the current row for the code, never a
            ' history row.
            BindingSource_SYA.Filter = "History_Flg='0'"
            index = BindingSource_SYA.Find("SYAIN_CODE", sCode)
            ' Find returns -1 when no row matches, which leaves the position unchanged.
            If index >= 0 Then
                BindingSource_SYA.Position = index
            Else
                MsgBox("社員情報が有りません！" & vbCrLf & "コード[" & sCode & "]")
            End If
        End If

        ' A refused add exits before this point, so the company table is not reloaded in that
        ' case.
        TableAdapter_J_KAISYA.Fill(Me.PriviVexDataSet1.J_KAISYA)
        BindingSource_Jisya.MoveFirst()
    End Sub

End Class
