' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's Binding constructors drop their
' formattingEnabled argument, so every binding of the forms' designer code runs unformatted: a number is not shown in
' its FormatString ("N0"), and a new row's DBNull pushed into a CheckBox's Checked throws, which stops the list's
' ItemAdded from reaching the grid. This Binding of the same name (the program's own type wins over the framework's)
' keeps the argument, as .NET does, and like .NET's formats a DBNull for a property of a value type as its default
' (an unticked CheckBox), where Mono's leaves the control showing the previous row.
' And a control still showing what it was filled with is not parsed back (the row keeps its value), as .NET's binding
' takes a value back only from a control changed since: Mono's parses every bound control when a form closes (it
' validates them all), and an untouched empty box of a number column then stops the form from closing. And like
' .NET's it stores the DataSourceNullValue (DBNull) for an empty text bound to a field that is no string: Mono's tries
' to convert the empty text, fails, and its validation keeps the focus and cancels the closing of the window.
' And when the list of a made control's binding changes while the binding has no list yet, every control of its form
' is told anew of the form's binding context (once per form): Mono's controls take their parent's context without
' being told (no BindingContextChanged), so on a form shown after its MdiParent was set most bindings and grids never
' get their lists and stay empty; .NET tells a control whenever the context it inherits changes.
' And like .NET's it puts the row into its edit before it writes a value to it, so that CancelEdit (a form's キャンセル)
' gives the row back what it held; Mono's writes the value straight into the row, which CancelEdit then leaves as it is.
Namespace Global.System.Windows.Forms
    Public Class Binding
        Inherits Global.MonoWinForms.FrameworkBinding

        Private filled As Object
        Private Shared ReadOnly retold As New Global.System.Runtime.CompilerServices.ConditionalWeakTable(Of Global.System.Windows.Forms.Form, Object)

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
            Me.FormattingEnabled = formattingEnabled
            AddHandler BindingComplete, AddressOf Filled_Control
            Dim list = TryCast(dataSource, Global.System.ComponentModel.IBindingList)
            If list IsNot Nothing Then AddHandler list.ListChanged, AddressOf List_Changed
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean, ByVal dataSourceUpdateMode As Global.System.Windows.Forms.DataSourceUpdateMode, ByVal nullValue As Object, ByVal formatString As String)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled, dataSourceUpdateMode, nullValue, formatString)
            Me.FormattingEnabled = formattingEnabled
            AddHandler BindingComplete, AddressOf Filled_Control
            Dim list = TryCast(dataSource, Global.System.ComponentModel.IBindingList)
            If list IsNot Nothing Then AddHandler list.ListChanged, AddressOf List_Changed
        End Sub

        Protected Overrides Sub OnFormat(ByVal cevent As Global.System.Windows.Forms.ConvertEventArgs)
            MyBase.OnFormat(cevent)
            If FormattingEnabled AndAlso NullValue Is Nothing AndAlso (cevent.Value Is Nothing OrElse Global.System.Convert.IsDBNull(cevent.Value)) _
               AndAlso cevent.DesiredType IsNot Nothing AndAlso cevent.DesiredType.IsValueType Then
                cevent.Value = Global.System.Activator.CreateInstance(cevent.DesiredType)
            End If
        End Sub

        Private Sub Filled_Control(ByVal sender As Object, ByVal e As Global.System.Windows.Forms.BindingCompleteEventArgs)
            If e.BindingCompleteContext = Global.System.Windows.Forms.BindingCompleteContext.ControlUpdate Then
                filled = Global.System.ComponentModel.TypeDescriptor.GetProperties(BindableComponent).Find(PropertyName, True).GetValue(BindableComponent)
            End If
        End Sub

        Protected Overrides Sub OnParse(ByVal cevent As Global.System.Windows.Forms.ConvertEventArgs)
            If BindingManagerBase IsNot Nothing AndAlso BindingManagerBase.Position >= 0 AndAlso TypeOf BindingManagerBase.Current Is Global.System.ComponentModel.IEditableObject Then
                CType(BindingManagerBase.Current, Global.System.ComponentModel.IEditableObject).BeginEdit()
            End If
            MyBase.OnParse(cevent)
            If filled IsNot Nothing AndAlso Equals(cevent.Value, filled) AndAlso BindingManagerBase IsNot Nothing AndAlso BindingManagerBase.Position >= 0 Then
                Dim column = BindingManagerBase.GetItemProperties().Find(BindingMemberInfo.BindingField, True)
                If column IsNot Nothing Then
                    cevent.Value = column.GetValue(BindingManagerBase.Current)
                    Exit Sub
                End If
            End If
            If FormattingEnabled AndAlso Equals(cevent.Value, "") AndAlso cevent.DesiredType IsNot Nothing AndAlso cevent.DesiredType IsNot GetType(String) Then
                cevent.Value = DataSourceNullValue
            End If
        End Sub

        Private Sub List_Changed(ByVal sender As Object, ByVal e As Global.System.ComponentModel.ListChangedEventArgs)
            Dim flags = Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance
            Dim control = TryCast(BindableComponent, Global.System.Windows.Forms.Control)
            If control Is Nothing OrElse Not control.IsHandleCreated Then Exit Sub
            If GetType(Global.MonoWinForms.FrameworkBinding).BaseType.GetField("manager", flags).GetValue(Me) IsNot Nothing Then Exit Sub
            Dim form = control.FindForm()
            Dim told As Object = Nothing
            If form Is Nothing OrElse form.BindingContext Is Nothing OrElse retold.TryGetValue(form, told) Then Exit Sub
            retold.Add(form, New Object())
            ' Every control of the form forgets the context it took silently and is told of the form's, as .NET tells it.
            Dim context = GetType(Global.System.Windows.Forms.Control).GetField("binding_context", flags)
            Dim forget As Global.System.Action(Of Global.System.Windows.Forms.Control) = Nothing
            forget = Sub(parent)
                         For Each child As Global.System.Windows.Forms.Control In parent.Controls
                             context.SetValue(child, Nothing)
                             forget(child)
                         Next
                     End Sub
            forget(form)
            GetType(Global.System.Windows.Forms.Control).GetMethod("OnBindingContextChanged", flags).Invoke(form, New Object() {Global.System.EventArgs.Empty})
        End Sub
    End Class
End Namespace
