' Stand-in support for Mono's System.Windows.Forms (not part of the program): see FrameworkBindingSource.vb. A type
' of the program's own source wins over the framework's of the same name, so the forms' designer code gets this one.
' It also raises PositionChanged only when the position has changed, as .NET does: Mono raises it on every reset of
' the list (a new Filter, say), and a handler that sets the Filter again would never return. And it finds the columns
' that a Sort names without regard to case, as .NET does (Mono's is case-sensitive: "Set_Day Asc" for SET_DAY).
' When a row is added to an empty list, Mono's CurrencyManager moves to it before telling a bound grid of the row, so
' the grid gets no current row; the move is told again once the grid has it, as .NET's grid then has the row current.
' When the list is reset (a new Filter) to fewer rows than the position, Mono's keeps the position beyond the end and
' its bindings throw; the position is brought within the list first, as .NET's CurrencyManager does, and told to the
' grid, which has made its rows anew and, as in .NET, shows the row at the position as the current one.
' AddNew makes the new item the current one, as .NET's does (Mono's leaves the position on the item before).
' EndEdit first takes the values of the bound controls into the current row, as .NET's does; Mono's takes only what a
' control's validation has handed on, so a value the code puts into a bound TextBox would be lost.
' Binding, below, shows a null field in a property of a value type as that type's default (an unchecked CheckBox for a
' BIT field that holds no value), as .NET does; Mono's throws InvalidCastException, and a row added to the list then
' never reaches the grid.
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
            Dim item As Object = MyBase.AddNew()
            Position = List.IndexOf(item)
            Return item
        End Function

        Public Shadows Sub EndEdit()
            PullBoundValues()
            MyBase.EndEdit()
        End Sub

        Protected Overrides Sub OnListChanged(ByVal e As Global.System.ComponentModel.ListChangedEventArgs)
            Dim flags = Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance
            Dim moved As Boolean = e.ListChangedType = Global.System.ComponentModel.ListChangedType.ItemAdded AndAlso Count = 1
            If e.ListChangedType = Global.System.ComponentModel.ListChangedType.Reset AndAlso CurrencyManager IsNot Nothing Then
                Dim field = GetType(CurrencyManager).GetField("listposition", flags)
                Dim was = CInt(field.GetValue(CurrencyManager))
                Dim fits = If(Count = 0, -1, Math.Min(Math.Max(was, 0), Count - 1))
                field.SetValue(CurrencyManager, fits)
                moved = True
            End If
            MyBase.OnListChanged(e)
            If moved Then GetType(CurrencyManager).GetMethod("OnPositionChanged", flags).Invoke(CurrencyManager, New Object() {Global.System.EventArgs.Empty})
        End Sub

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

    Public Class Binding
        Inherits Global.MonoWinForms.FrameworkBinding

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean, ByVal dataSourceUpdateMode As Global.System.Windows.Forms.DataSourceUpdateMode, ByVal nullValue As Object, ByVal formatString As String)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled, dataSourceUpdateMode, nullValue, formatString)
        End Sub

        Protected Overrides Sub OnFormat(ByVal cevent As Global.System.Windows.Forms.ConvertEventArgs)
            MyBase.OnFormat(cevent)
            If (cevent.Value Is Nothing OrElse TypeOf cevent.Value Is Global.System.DBNull) AndAlso cevent.DesiredType IsNot Nothing AndAlso cevent.DesiredType.IsValueType Then
                cevent.Value = Global.System.Activator.CreateInstance(cevent.DesiredType)
            End If
        End Sub
    End Class
End Namespace
