' Stand-in support for Mono's System.Windows.Forms (not part of the program): see FrameworkBindingSource.vb. Mono's
' TextBox carries a cut/copy/paste ContextMenu of its own, and a right click shows that menu before any
' ContextMenuStrip, so the strip that the designer code gives a text box (日程表's 「詳細参照」 on 会社名, 担当 and
' 現場名) never opens. This TextBox, of the framework's name so that the forms' designer code gets it, drops that menu
' once a ContextMenuStrip is set: a right click then opens the strip, as .NET does.
Namespace Global.System.Windows.Forms
    Public Class TextBox
        Inherits Global.MonoWinForms.FrameworkTextBox

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As Global.System.EventArgs)
            If ContextMenuStrip IsNot Nothing Then ContextMenu = Nothing
            MyBase.OnContextMenuStripChanged(e)
        End Sub
    End Class
End Namespace
