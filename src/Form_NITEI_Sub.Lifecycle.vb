' Runs when the form loads and whenever it is shown or hidden. On load it calls WIN_LOAD and then
' NITEI_Sub_View_Again. On each visibility change it stores the new state in nSub_vFlg, calls
' WIN_SAVE, and sets Form_Main's YoteiSub toolbar button to match.
Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

#Region "ddd"


    Private Sub Form_NITEI_Sub_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        If openMode = "追加" And TextBox_N_Torihiki_Code.Text = "" Then
            Exit Sub
        End If
    End Sub
#End Region

#Region "FormClosing"

    Private Sub Form_NITEI_Sub_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        nSub_vFlg = Me.Visible
        WIN_SAVE(Me)
        If Me.Visible = True Then
            Form_Main.ToolStripButton_YoteiSub.Checked = True
            Form_Main.ToolStripButton_YoteiSub.Visible = True
            ' These run only in the shown branch, so both routines are called again each time the
            ' form reappears, not once at load.
            Other_Inp_Cng()
            BUAI_Inp_Cng()
        Else
            ' Hiding the form also hides and unchecks the toolbar button, so it never stays
            ' visible alone.
            Form_Main.ToolStripButton_YoteiSub.Checked = False
            Form_Main.ToolStripButton_YoteiSub.Visible = False
        End If
    End Sub

    Private Sub Form_NITEI_Sub_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub Form_N_Syain_Sel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WIN_LOAD(Me)
        NITEI_Sub_View_Again()
    End Sub
#End Region

End Class
