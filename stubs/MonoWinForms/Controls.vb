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
' - BindingNavigator: once shown, the controls of its container are stacked again in the order of their collection (the
'   first on top), as .NET stacks them; Mono leaves a navigator docked at the top of a form above the controls added
'   before it, so the buttons that the designer put on the navigator's strip (担当者's 新規追加, 保存, キャンセル, 削除)
'   cannot be seen or clicked.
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

    Public Class BindingNavigator
        Inherits Global.MonoWinForms.FrameworkBindingNavigator

        Public Sub New(ByVal container As Global.System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub OnVisibleChanged(ByVal e As Global.System.EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Visible OrElse Parent Is Nothing OrElse Not Parent.IsHandleCreated Then Exit Sub
            Dim zOrder = GetType(Global.System.Windows.Forms.Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SetZOrder", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Static)
            For i As Integer = Parent.Controls.Count - 1 To 0 Step -1
                If Parent.Controls(i).IsHandleCreated Then zOrder.Invoke(Nothing, New Object() {Parent.Controls(i).Handle, Global.System.IntPtr.Zero, True, False})
            Next
        End Sub
    End Class
End Namespace
