' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's BindingSource throws
' ArgumentException when Sort is set between BeginInit and EndInit, which is what every designer-generated form does.
' The program's stubs/MonoWinForms/BindingSource.vb puts a BindingSource of the same name in front of it that keeps
' a Sort set during initialisation and applies it once EndInit has bound the list. This assembly only gives Mono's
' class a second name, because inside the program the framework's name stands for that replacement.
Namespace MonoWinForms
    Public Class FrameworkBindingSource
        Inherits System.Windows.Forms.BindingSource

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
