' Windows form whose constructor calls InitializeComponent and whose Dispose releases the
' designer's component container before the base form cleans up; it declares grid columns, a check
' button and a mode string that starts empty.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Bihin
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only when disposing is True; the Nothing check skips
            ' a container that was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, these columns can have handlers attached with Handles clauses.
    ''' </summary>
    Friend WithEvents B_MONEY_URI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU_KAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU_URI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU__Add_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU_KAI_Add As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_JITU_URI_Add As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RETURN_FLG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RET_PLACE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents END_STATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_Data_Chk As System.Windows.Forms.Button

    Private ope_mode As String = ""

End Class
