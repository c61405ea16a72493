' Stand-in support for Mono's System.Windows.Forms (not part of the program): see Controls.vb. This assembly only gives
' Mono's classes that Controls.vb replaces a second name, because inside the program the framework's names stand for
' the replacements.
Namespace MonoWinForms
    Public Class FrameworkTabControl
        Inherits System.Windows.Forms.TabControl
    End Class

    Public Class FrameworkPanel
        Inherits System.Windows.Forms.Panel
    End Class

    Public Class FrameworkMaskedTextBox
        Inherits System.Windows.Forms.MaskedTextBox
    End Class

    Public Class FrameworkTextBox
        Inherits System.Windows.Forms.TextBox
    End Class

    Public Class FrameworkDataGridViewTextBoxColumn
        Inherits System.Windows.Forms.DataGridViewTextBoxColumn
    End Class

    Public Class FrameworkBindingNavigator
        Inherits System.Windows.Forms.BindingNavigator

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
