' Stand-in support for Mono's System.Windows.Forms (not part of the program): see Controls.vb. This assembly only gives
' Mono's TabControl, Panel and MaskedTextBox a second name, because inside the program the framework's names stand for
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
End Namespace
