' Stand-in support for Mono's System.Windows.Forms (not part of the program): see FrameworkBindingSource.vb. A type
' of the program's own source wins over the framework's of the same name, so the forms' designer code gets this one.
' It also raises PositionChanged only when the position has changed, as .NET does: Mono raises it on every reset of
' the list (a new Filter, say), and a handler that sets the Filter again would never return. And it finds the columns
' that a Sort names without regard to case, as .NET does (Mono's is case-sensitive: "Set_Day Asc" for SET_DAY).
' After AddNew it makes the new row current, as .NET does: Mono leaves the position where it was (so a grid's
' CurrentRow is another row), or, on an empty list, moves it before the grid has the row (so CurrentRow is Nothing).
Namespace Global.System.Windows.Forms
    Public Class BindingSource
        Inherits Global.MonoWinForms.FrameworkBindingSource

        Private pendingSort As String
        Private lastPosition As Integer = -1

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
                    MyBase.Sort = ColumnsOf(value)
                Else
                    pendingSort = value
                End If
            End Set
        End Property

        Protected Overrides Sub OnPositionChanged(ByVal e As Global.System.EventArgs)
            If Position = lastPosition Then Exit Sub
            lastPosition = Position
            MyBase.OnPositionChanged(e)
        End Sub

        Public Overrides Function AddNew() As Object
            AddNew = MyBase.AddNew()
            Dim index As Integer = IndexOf(AddNew)
            If Position <> index Then
                Position = index
            Else
                Dim manager = CurrencyManager
                manager.GetType().GetMethod("OnPositionChanged", Global.System.Reflection.BindingFlags.Instance Or Global.System.Reflection.BindingFlags.NonPublic).Invoke(manager, New Object() {Global.System.EventArgs.Empty})
            End If
        End Function

        Private Sub ApplySort(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            If pendingSort Is Nothing Then Exit Sub
            Dim value As String = pendingSort
            pendingSort = Nothing
            MyBase.Sort = ColumnsOf(value)
        End Sub

        Private Function ColumnsOf(ByVal value As String) As String
            If String.IsNullOrEmpty(value) Then Return value
            Dim columns = GetItemProperties(Nothing)
            Dim parts = value.Split(","c)
            For i As Integer = 0 To parts.Length - 1
                Dim words = parts(i).Trim().Split(New Char() {" "c}, 2)
                Dim column = columns.Find(words(0), True)
                If column IsNot Nothing Then words(0) = column.Name
                parts(i) = String.Join(" ", words)
            Next
            Return String.Join(",", parts)
        End Function
    End Class
End Namespace
