''' <summary>
''' Fills the SYOKUSYU table when the form loads, then shows a fixed notice about this screen.
''' </summary>
Public Class Form_Data_Init
    Private Sub Form_Data_Init_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SYOKUSYUTableAdapter.Fill(Me.ZalreVan_MAKEDataSet1.SYOKUSYU)
        ' The notice is built with blank lines between its parts.
        Dim WK_msg As String = "この画面は作成中です" & vbCrLf & vbCrLf
        WK_msg += "今は協力会社から業種毎の作業情報を作成しています" & vbCrLf
        WK_msg += "ユーザ様からも募集しています、募集期間中はシェアキーを無料で発行いたします" & vbCrLf & vbCrLf & vbCrLf
        WK_msg += "御協力お願いいたします"
        MsgBox(WK_msg)
    End Sub

End Class
