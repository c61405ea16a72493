' Keeps one vehicle-master form alive and tracks whether it is showing. Showing it runs WIN_LOAD
' and checks the matching main-form toolbar button; hiding it runs WIN_SAVE and unchecks the
' button. Closing only hides the form. Form_Init then either starts a new record or moves to an
' existing one by code.
Option Explicit On
Option Strict Off

Imports VB = Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class Form_Car
    Inherits System.Windows.Forms.Form

    '------------------------------------------------
    '車両マスタ
    '------------------------------------------------
    Private Sub Form_Car_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            Call WIN_LOAD(Me)
            Form_Main.ToolStripButton_Car.Checked = True
        Else
            Call WIN_SAVE(Me)
            Form_Main.ToolStripButton_Car.Checked = False
        End If
    End Sub
    '-------------------------------------------------------------------------------
    '「.Dispose」後に働く処理
    '-------------------------------------------------------------------------------
    Private Sub Form_Car_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
    End Sub
    Private Sub Form_Car_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close keeps the instance for reuse, and hiding it raises VisibleChanged,
        ' so WIN_SAVE still runs.
        e.Cancel = True
        Me.Visible = False

    End Sub
    '追加・参照処理
    Public Sub Form_Init(ByVal fMode As String, ByVal sCode As String)
        Dim ix As Integer
        ' This reset runs on every call, even when an add is refused below.
        ComboBox_C_Type_Sel.SelectedIndex = 0
        Select Case fMode
            Case "追加"
                '追加中に追加が起きた時の処理
                If Button_Add.Enabled = False Then
                    MsgBox("別データ追加中です！保存後追加して下さい")
                    Exit Sub
                End If
                BindingSource_Car.Filter = ""
                Call New_Add()
            Case "参照"
                '参照の時の処理
                BindingSource_Car.Filter = "History_Flg='0'"
                ix = BindingSource_Car.Find("CAR_CODE", sCode)

                If ix >= 0 Then
                    BindingSource_Car.Position = ix
                Else
                    MsgBox("車両情報が有りません！" & vbCrLf & "コード[" & sCode & "]")

                End If

        End Select
    End Sub

End Class
