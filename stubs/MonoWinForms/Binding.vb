' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's Binding constructors drop their
' formattingEnabled argument, so every binding of the forms' designer code runs unformatted: a number is not shown in
' its FormatString ("N0"), and a new row's DBNull pushed into a CheckBox's Checked throws, which stops the list's
' ItemAdded from reaching the grid. This Binding of the same name (the program's own type wins over the framework's)
' keeps the argument, as .NET does, and like .NET's formats a DBNull for a property of a value type as its default
' (an unticked CheckBox), where Mono's leaves the control showing the previous row.
' And like .NET's it puts the row into its edit before it writes a value to it, so that CancelEdit (a form's キャンセル)
' gives the row back what it held; Mono's writes the value straight into the row, which CancelEdit then leaves as it is.
' And a control left as it was filled gives the row its own value back, as .NET's writes only a control that has changed:
' Mono's parses the shown text again, which fails for a number shown in "N0" ("9,000") or an empty box bound to a
' number, and then keeps the focus in that box (商品管理's prices: no other field or button could be reached).
Namespace Global.System.Windows.Forms
    Public Class Binding
        Inherits Global.MonoWinForms.FrameworkBinding

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
            Me.FormattingEnabled = formattingEnabled
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean, ByVal dataSourceUpdateMode As Global.System.Windows.Forms.DataSourceUpdateMode, ByVal nullValue As Object, ByVal formatString As String)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled, dataSourceUpdateMode, nullValue, formatString)
            Me.FormattingEnabled = formattingEnabled
        End Sub

        Protected Overrides Sub OnParse(ByVal cevent As Global.System.Windows.Forms.ConvertEventArgs)
            Dim current As Object = BindingManagerBase.Current
            Dim row = TryCast(current, Global.System.ComponentModel.IEditableObject)
            If row IsNot Nothing Then row.BeginEdit()
            If Equals(cevent.Value, shown) Then
                Dim column = BindingManagerBase.GetItemProperties().Find(BindingMemberInfo.BindingField, True)
                If column IsNot Nothing Then cevent.Value = column.GetValue(current)
            End If
            MyBase.OnParse(cevent)
        End Sub

        ' What the control showed when it was last filled from the row.
        Private shown As Object

        Protected Overrides Sub OnBindingComplete(ByVal e As Global.System.Windows.Forms.BindingCompleteEventArgs)
            If e.BindingCompleteContext = Global.System.Windows.Forms.BindingCompleteContext.ControlUpdate Then
                shown = Global.System.ComponentModel.TypeDescriptor.GetProperties(BindableComponent).Find(PropertyName, True).GetValue(BindableComponent)
            End If
            MyBase.OnBindingComplete(e)
        End Sub

        Protected Overrides Sub OnFormat(ByVal cevent As Global.System.Windows.Forms.ConvertEventArgs)
            MyBase.OnFormat(cevent)
            If FormattingEnabled AndAlso NullValue Is Nothing AndAlso (cevent.Value Is Nothing OrElse Global.System.Convert.IsDBNull(cevent.Value)) _
               AndAlso cevent.DesiredType IsNot Nothing AndAlso cevent.DesiredType.IsValueType Then
                cevent.Value = Global.System.Activator.CreateInstance(cevent.DesiredType)
            End If
        End Sub
    End Class
End Namespace
