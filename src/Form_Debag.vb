''' <summary>
''' Shows the AccessLog text in a rich text box on load and refreshes it on each button click.
''' </summary>
Public Class Form_Debag

    Private Sub Form_Debag_Load(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Text = AccessLog
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles Button1.Click
        ' Assigning replaces the box's whole contents, discarding anything typed into it.
        RichTextBox1.Text = AccessLog
    End Sub
End Class
