' Stand-in support for Mono's System.Windows.Forms (not part of the program): see TextBox.vb. This assembly only gives
' Mono's TextBox a second name, because inside the program the framework's name stands for that replacement.
Namespace MonoWinForms
    Public Class FrameworkTextBox
        Inherits System.Windows.Forms.TextBox
    End Class
End Namespace
