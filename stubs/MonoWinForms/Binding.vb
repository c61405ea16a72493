' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's Binding constructors drop their
' formattingEnabled argument, so every binding of the forms' designer code runs unformatted: a number is not shown in
' its FormatString ("N0"), and a new row's DBNull pushed into a CheckBox's Checked throws, which stops the list's
' ItemAdded from reaching the grid. This Binding of the same name (the program's own type wins over the framework's)
' keeps the argument, as .NET does, and like .NET's formats a DBNull for a property of a value type as its default
' (an unticked CheckBox), where Mono's leaves the control showing the previous row.
' And it binds itself when its list changes (a form's Load fills it) if it is not bound yet and its control can reach a
' BindingContext by then. Mono binds a control's bindings only when the control hears that its BindingContext changed,
' but it keeps the context that a control inherits as soon as anything asks for it (a grid does, when its window is
' made) and then tells that control's children nothing: the text boxes in the panels of a form opened after another
' form (whose opening had made the main window's context) were never bound, and its records were saved empty.
Namespace Global.System.Windows.Forms
    Public Class Binding
        Inherits Global.MonoWinForms.FrameworkBinding

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
            Me.FormattingEnabled = formattingEnabled
            BindOnListChange(dataSource)
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean, ByVal dataSourceUpdateMode As Global.System.Windows.Forms.DataSourceUpdateMode, ByVal nullValue As Object, ByVal formatString As String)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled, dataSourceUpdateMode, nullValue, formatString)
            Me.FormattingEnabled = formattingEnabled
            BindOnListChange(dataSource)
        End Sub

        Private Sub BindOnListChange(ByVal dataSource As Object)
            Dim list = TryCast(dataSource, Global.System.ComponentModel.IBindingList)
            If list IsNot Nothing Then AddHandler list.ListChanged, AddressOf BindIfUnbound
        End Sub

        ' Adding a binding to its control again has Mono bind it to the control's BindingContext.
        Private Sub BindIfUnbound(ByVal sender As Object, ByVal e As Global.System.ComponentModel.ListChangedEventArgs)
            If BindingManagerBase IsNot Nothing OrElse Control Is Nothing OrElse Control.BindingContext Is Nothing Then Exit Sub
            Dim bindings = Control.DataBindings
            bindings.Remove(Me)
            bindings.Add(Me)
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
