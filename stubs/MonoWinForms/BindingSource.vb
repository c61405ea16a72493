' Stand-in support for Mono's System.Windows.Forms (not part of the program): see FrameworkBindingSource.vb. A type
' of the program's own source wins over the framework's of the same name, so the forms' designer code gets this one.
' It also raises PositionChanged only when the position has changed, as .NET does: Mono raises it on every reset of
' the list (a new Filter, say), and a handler that sets the Filter again would never return. And it finds the columns
' that a Sort names without regard to case, as .NET does (Mono's is case-sensitive: "Set_Day Asc" for SET_DAY).
' And AddNew makes the new row the current one (the grid's current row too), as .NET does: Mono's stays on the row it
' was on, and on an empty list its CurrencyManager raises PositionChanged for the first item before it passes ItemAdded
' on, so a DataGridView has no row to make current yet.
' And EndEdit (and AddNew, which ends the current edit first) writes to the current row the values that code or user
' has put into its bound controls since they were last filled, as .NET's EndCurrentEdit does: Mono's writes a control's
' value only when the control is validated, so a value set by code (a box ticked, a text filled in) never reached it.
' When the list is reset (a new Filter) to fewer rows than the position, Mono's keeps the position beyond the end and
' its bindings throw; the position is brought within the list first, as .NET's CurrencyManager does, and told to the
' grid, which has made its rows anew and, as in .NET, shows the row at the position as the current one.
' Once the list is empty, the bound controls show no value, as .NET's bindings then do (Mono's keep the values of the
' last row shown, so a form would go on showing a row that its list no longer holds).
' And the bound controls show the new row when PositionChanged is raised, as .NET's do (Mono's are filled after the
' handlers of this event, which then read the previous row's values).
Namespace Global.System.Windows.Forms
    Public Class BindingSource
        Inherits Global.MonoWinForms.FrameworkBindingSource

        Private pendingSort As String
        Private ReadOnly filled As New Global.System.Collections.Generic.Dictionary(Of Global.System.Windows.Forms.Binding, Object)
        Private lastPosition As Integer = -1

        Public Sub New()
            MyBase.New()
            AddHandler CType(Me, Global.System.ComponentModel.ISupportInitializeNotification).Initialized, AddressOf SortOnceInitialized
            AddHandler CurrencyManager.Bindings.CollectionChanged, AddressOf WatchBindings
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
            WatchCurrent()
            If Position = lastPosition Then Exit Sub
            lastPosition = Position
            ' .NET's CurrencyManager fills the bound controls with the new row before it raises PositionChanged; Mono's
            ' bindings fill them in their own PositionChanged handlers, after this one (a handler read the old row).
            GetType(Global.System.Windows.Forms.BindingManagerBase).GetMethod("PushData", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance).Invoke(CurrencyManager, Nothing)
            MyBase.OnPositionChanged(e)
        End Sub

        Protected Overrides Sub OnListChanged(ByVal e As Global.System.ComponentModel.ListChangedEventArgs)
            If e.ListChangedType = Global.System.ComponentModel.ListChangedType.ItemAdded AndAlso e.NewIndex >= 0 AndAlso e.NewIndex < Count Then
                Dim view = TryCast(Me(e.NewIndex), Global.System.Data.DataRowView)
                If view IsNot Nothing AndAlso view.IsNew Then
                    newRow = view.Row
                ElseIf view IsNot Nothing AndAlso view.Row Is newRow Then
                    newRow = Nothing
                    Exit Sub
                End If
            End If
            Dim flags = Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance
            Dim reset As Boolean = e.ListChangedType = Global.System.ComponentModel.ListChangedType.Reset AndAlso CurrencyManager IsNot Nothing
            If reset Then
                Dim field = GetType(CurrencyManager).GetField("listposition", flags)
                Dim was = CInt(field.GetValue(CurrencyManager))
                field.SetValue(CurrencyManager, If(Count = 0, -1, Math.Min(Math.Max(was, 0), Count - 1)))
            End If
            MyBase.OnListChanged(e)
            If reset Then GetType(CurrencyManager).GetMethod("OnPositionChanged", flags).Invoke(CurrencyManager, New Object() {Global.System.EventArgs.Empty})
            WatchCurrent()
            If Count > 0 OrElse CurrencyManager Is Nothing Then Exit Sub
            For Each item As Object In CurrencyManager.Bindings
                Dim b = TryCast(item, Global.System.Windows.Forms.Binding)
                ' Made: its handle exists (Mono's IsBinding is False for every binding of an empty list: it counts as suspended).
                Dim shown = If(b Is Nothing OrElse Not CType(b.BindableComponent, Global.System.Windows.Forms.Control).IsHandleCreated, Nothing, Global.System.ComponentModel.TypeDescriptor.GetProperties(b.BindableComponent).Find(b.PropertyName, True))
                If shown IsNot Nothing Then shown.SetValue(b.BindableComponent, Nothing)
            Next
        End Sub

        ' And a control bound to a field of the current item shows a value written to that field elsewhere (in a grid
        ' cell, say) at once, as .NET's bindings do through the item's ValueChanged; Mono's bindings do not listen.
        Private watched As Object
        Private watchers As New Global.System.Collections.Generic.List(Of Global.System.Collections.Generic.KeyValuePair(Of Global.System.ComponentModel.PropertyDescriptor, Global.System.EventHandler))

        Protected Overrides Sub OnCurrentChanged(ByVal e As Global.System.EventArgs)
            WatchCurrent()
            MyBase.OnCurrentChanged(e)
        End Sub

        Private Sub WatchCurrent()
            If watchers Is Nothing Then Exit Sub
            Dim item As Object = Nothing
            If Position >= 0 AndAlso Position < Count Then item = Me(Position)
            If item Is watched Then Exit Sub
            For Each w In watchers
                w.Key.RemoveValueChanged(watched, w.Value)
            Next
            watchers.Clear()
            watched = item
            If item Is Nothing Then Exit Sub
            For Each pd As Global.System.ComponentModel.PropertyDescriptor In GetItemProperties(Nothing)
                Dim field As String = pd.Name
                Dim handler As Global.System.EventHandler = Sub(sender, args) ReadBindings(field)
                pd.AddValueChanged(item, handler)
                watchers.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.ComponentModel.PropertyDescriptor, Global.System.EventHandler)(pd, handler))
            Next
        End Sub

        Private Sub ReadBindings(ByVal field As String)
            For Each b As Global.System.Windows.Forms.Binding In CurrencyManager.Bindings
                If String.Equals(b.BindingMemberInfo.BindingField, field, Global.System.StringComparison.OrdinalIgnoreCase) Then b.ReadValue()
            Next
        End Sub

        ' The row that AddNew put into a DataView: Mono's DataView reports it again (ItemAdded) when it is committed, and a
        ' grid then shows it twice; .NET's reports the commit as no change (or as a move), so that report is dropped.
        Private newRow As Global.System.Data.DataRow

        Public Shadows Sub EndEdit()
            WriteChangedValues()
            MyBase.EndEdit()
        End Sub

        ' What each bound control showed when it was last filled from the row: a control that shows something else now has
        ' been changed by code or user since (Mono's ComboBox does not always raise TextChanged, so its events would miss it).
        Private Sub WatchBindings(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            For Each item As Object In CurrencyManager.Bindings
                Dim b = TryCast(item, Global.System.Windows.Forms.Binding)
                If b Is Nothing OrElse filled.ContainsKey(b) Then Continue For
                filled(b) = ControlValue(b)
                AddHandler b.BindingComplete, AddressOf Filled_Control
            Next
        End Sub

        Private Sub Filled_Control(ByVal sender As Object, ByVal e As Global.System.Windows.Forms.BindingCompleteEventArgs)
            If e.BindingCompleteContext = Global.System.Windows.Forms.BindingCompleteContext.ControlUpdate Then filled(e.Binding) = ControlValue(e.Binding)
        End Sub

        Private Shared Function ControlValue(ByVal b As Global.System.Windows.Forms.Binding) As Object
            Dim control = Global.System.ComponentModel.TypeDescriptor.GetProperties(b.BindableComponent).Find(b.PropertyName, True)
            If control Is Nothing Then Return Nothing
            Return control.GetValue(b.BindableComponent)
        End Function

        ' Changed since it was filled, and not what the current row holds.
        Private Function Changed(ByVal b As Global.System.Windows.Forms.Binding) As Boolean
            If Position < 0 OrElse Position >= Count Then Return False
            Dim shown As Object = ControlValue(b)
            If Equals(shown, filled(b)) Then Return False
            Dim column = CurrencyManager.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
            If column Is Nothing Then Return False
            Dim held As Object = column.GetValue(Current)
            If Global.System.Convert.IsDBNull(held) OrElse held Is Nothing Then
                Return Not (shown Is Nothing OrElse Equals(shown, "") OrElse Equals(shown, False))
            End If
            Return shown Is Nothing OrElse held.ToString() <> shown.ToString()
        End Function

        ' While the values are written, no bound control is filled from the row again (Mono refills them all on each
        ' write, which would lose the values not yet written).
        Private Sub WriteChangedValues()
            Dim bindings = filled.Keys.Where(Function(b) b.BindingManagerBase Is CurrencyManager).ToArray()
            Dim pending = bindings.Where(AddressOf Changed).ToArray()
            If pending.Length = 0 Then Exit Sub
            Dim modes = bindings.Select(Function(b) b.ControlUpdateMode).ToArray()
            Try
                For Each b In bindings
                    b.ControlUpdateMode = Global.System.Windows.Forms.ControlUpdateMode.Never
                Next
                For Each b In pending
                    b.WriteValue()
                    filled(b) = ControlValue(b)
                Next
            Finally
                For i As Integer = 0 To bindings.Length - 1
                    bindings(i).ControlUpdateMode = modes(i)
                Next
            End Try
        End Sub

        Public Overrides Function AddNew() As Object
            WriteChangedValues()
            Dim item As Object = MyBase.AddNew()
            Dim index As Integer = IndexOf(item)
            If index >= 0 AndAlso Position <> index Then
                Position = index
            ElseIf index >= 0 Then
                Dim handlers = CType(GetType(Global.System.Windows.Forms.BindingManagerBase).GetField("onPositionChangedHandler", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance).GetValue(CurrencyManager), Global.System.EventHandler)
                If handlers IsNot Nothing Then
                    For Each handler In handlers.GetInvocationList()
                        If TypeOf handler.Target Is Global.System.Windows.Forms.DataGridView Then handler.DynamicInvoke(CurrencyManager, Global.System.EventArgs.Empty)
                    Next
                End If
            End If
            Return item
        End Function

        Private Sub SortOnceInitialized(ByVal sender As Object, ByVal e As Global.System.EventArgs)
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
