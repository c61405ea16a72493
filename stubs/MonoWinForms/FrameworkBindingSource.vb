' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's BindingSource throws
' ArgumentException when Sort is set between BeginInit and EndInit, which is what every designer-generated form does.
' The program's stubs/MonoWinForms/BindingSource.vb puts a BindingSource of the same name in front of it that keeps
' a Sort set during initialisation and applies it once EndInit has bound the list; its Binding shows a null field in a
' value-type property as .NET does. This assembly gives Mono's classes a second name, because inside the program the
' framework's names stand for those replacements, and reads the bound controls for the replacement's EndEdit.
Namespace MonoWinForms
    Public Class FrameworkBindingSource
        Inherits System.Windows.Forms.BindingSource

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        ' Hands the value of each bound control on to the current item (the replacement's EndEdit does so first).
        Protected Sub PullBoundValues()
            For Each b As System.Windows.Forms.Binding In CurrencyManager.Bindings
                If b.DataSourceUpdateMode <> System.Windows.Forms.DataSourceUpdateMode.Never Then b.WriteValue()
            Next
        End Sub
    End Class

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
