''' <summary>
''' Hosts a web browser window. On load it restores the window state through WIN_LOAD, calls
''' Jisya_Data_Set, and only then reads sData_First_Url into the address box and browser. Closing
''' only hides the form, so one instance lives on, and VisibleChanged keeps the main form's Web
''' toolbar button in step with visibility, saving state through WIN_SAVE when hidden. The buttons
''' navigate to the typed address, go back or forward, or open the fixed home, map and train
''' addresses.
''' </summary>
Public Class Form_WEB_VIEW

    Private Sub Form_WEB_VIEW_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            Module_PRIVIVEX.WIN_LOAD(Me)
            Form_Main.ToolStripButton_Web.Checked = True
        Else
            Form_Main.ToolStripButton_Web.Checked = False
            Module_PRIVIVEX.WIN_SAVE(Me)
        End If
    End Sub

    Private Sub Form_WEB_VIEW_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hiding instead of closing keeps this form instance for reuse, and the hide raises
        ' VisibleChanged, which saves the window state.
        e.Cancel = True
        Me.Visible = False
    End Sub

    Private Sub Form_WEB_VIEW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Module_PRIVIVEX.WIN_LOAD(Me)
        Module_PRIVIVEX.Jisya_Data_Set()

        TextBox1.Text = sData_First_Url
        WebBrowser1.Navigate(sData_First_Url)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty box is ignored; any other text goes to Navigate unchanged.
        If TextBox1.Text <> "" Then WebBrowser1.Navigate(TextBox1.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ' Reading the browser's current Url keeps the box correct after Back, Forward or a clicked
        ' link.
        TextBox1.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub Button_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Home.Click
        TextBox1.Text = sData_First_Url
        WebBrowser1.Navigate(sData_First_Url)
    End Sub

    Private Sub Button_Map_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map.Click
        TextBox1.Text = MAP_Url
        WebBrowser1.Navigate(MAP_Url)
    End Sub

    Private Sub Button_Train_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Train.Click
        TextBox1.Text = Train_Url
        WebBrowser1.Navigate(Train_Url)
    End Sub

End Class
