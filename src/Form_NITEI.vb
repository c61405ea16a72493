' Designer-declared half of a Windows Forms form that holds a grid's column objects and a
' data-write button as WithEvents fields, so Handles clauses elsewhere in the partial class can
' attach to their events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_NITEI
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The only check-box column; every other grid column declared here is a text-box column.
    ''' </summary>
    Friend WithEvents SHIMEFLGDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SYOHIN_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAGYO_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAGYO_NAME2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYASU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NINZU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JITU_KAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JITU_URI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_Data_Write As System.Windows.Forms.Button

    Private oCode As String
End Class
