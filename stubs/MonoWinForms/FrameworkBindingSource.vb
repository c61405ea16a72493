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

' Mono's Binding under a second name, for the same reason: the program's stubs/MonoWinForms/Binding.vb puts a Binding of
' the same name in front of it that keeps the formattingEnabled argument (Mono's constructors drop it).
Namespace MonoWinForms
    Public Class FrameworkBinding
        Inherits System.Windows.Forms.Binding

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean, ByVal dataSourceUpdateMode As System.Windows.Forms.DataSourceUpdateMode, ByVal nullValue As Object, ByVal formatString As String)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled, dataSourceUpdateMode, nullValue, formatString)
        End Sub
    End Class
End Namespace
