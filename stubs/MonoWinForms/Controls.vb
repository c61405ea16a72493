' Stand-in support for Mono's System.Windows.Forms (not part of the program): a type of the program's own source wins
' over the framework's of the same name, so the forms' designer code gets these.
' - TabControl: when the page on show is removed (環境設定 removes its first page 「画面」 as it loads), the page that
'   takes its place is shown, as .NET does; Mono keeps the selected index but leaves that page hidden, so the window
'   shows an empty page until a tab is clicked. (TabPage.Visible does nothing in Mono; Control's shows the page.)
' - MaskedTextBox: the text is laid out by TextAlign, as .NET does; Mono's keeps the value but draws the text from the
'   left (the calculator's right-aligned display then hides the number under its コピー button). The value goes where
'   Mono's TextBox puts its own TextAlign.
' - TextBox: once a ContextMenuStrip is set, Mono's own cut/copy/paste ContextMenu is dropped, so that a right click
'   opens the strip (日程表's 「詳細参照」 on 会社名, 担当 and 現場名), as .NET does; Mono shows its own menu before any
'   ContextMenuStrip.
Namespace Global.System.Windows.Forms
    Public Class TabControl
        Inherits Global.MonoWinForms.FrameworkTabControl

        Protected Overrides Sub OnControlRemoved(ByVal e As Global.System.Windows.Forms.ControlEventArgs)
            MyBase.OnControlRemoved(e)
            If e.Control.Visible AndAlso SelectedIndex >= 0 AndAlso SelectedIndex < TabCount Then CType(TabPages(SelectedIndex), Global.System.Windows.Forms.Control).Visible = True
        End Sub
    End Class

    Public Class MaskedTextBox
        Inherits Global.MonoWinForms.FrameworkMaskedTextBox

        Protected Overrides Sub OnTextAlignChanged(ByVal e As Global.System.EventArgs)
            MyBase.OnTextAlignChanged(e)
            Dim flags = Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance
            GetType(Global.System.Windows.Forms.TextBoxBase).GetField("alignment", flags).SetValue(Me, TextAlign)
            Dim document As Object = GetType(Global.System.Windows.Forms.TextBoxBase).GetField("document", flags).GetValue(Me)
            document.GetType().GetField("alignment", flags).SetValue(document, TextAlign)
        End Sub
    End Class

    Public Class TextBox
        Inherits Global.MonoWinForms.FrameworkTextBox

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As Global.System.EventArgs)
            If ContextMenuStrip IsNot Nothing Then ContextMenu = Nothing
            MyBase.OnContextMenuStripChanged(e)
        End Sub
    End Class
End Namespace
