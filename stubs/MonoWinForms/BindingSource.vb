' Stand-in support for Mono's System.Windows.Forms (not part of the program): see FrameworkBindingSource.vb. A type
' of the program's own source wins over the framework's of the same name, so the forms' designer code gets this one.
Namespace Global.System.Windows.Forms
    Public Class BindingSource
        Inherits Global.MonoWinForms.FrameworkBindingSource

        Private pendingSort As String

        Public Sub New()
            MyBase.New()
            AddHandler CType(Me, Global.System.ComponentModel.ISupportInitializeNotification).Initialized, AddressOf ApplySort
        End Sub

        Public Sub New(ByVal container As Global.System.ComponentModel.IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Shadows Property Sort() As String
            Get
                If pendingSort IsNot Nothing Then Return pendingSort
                Return MyBase.Sort
            End Get
            Set(ByVal value As String)
                If CType(Me, Global.System.ComponentModel.ISupportInitializeNotification).IsInitialized Then
                    MyBase.Sort = value
                Else
                    pendingSort = value
                End If
            End Set
        End Property

        Private Sub ApplySort(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            If pendingSort Is Nothing Then Exit Sub
            Dim value As String = pendingSort
            pendingSort = Nothing
            MyBase.Sort = value
        End Sub
    End Class
End Namespace
