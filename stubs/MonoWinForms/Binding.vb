' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's Binding constructors drop their
' formattingEnabled argument, so every binding of the forms' designer code runs unformatted: a number is not shown in
' its FormatString ("N0"), and a new row's DBNull pushed into a CheckBox's Checked throws, which stops the list's
' ItemAdded from reaching the grid. This Binding of the same name (the program's own type wins over the framework's)
' keeps the argument, as .NET does, and like .NET's formats a DBNull for a property of a value type as its default
' (an unticked CheckBox), where Mono's leaves the control showing the previous row. It also makes itself known to the
' BindingSource it is bound to, which binds it when Mono has not (see stubs/MonoWinForms/BindingSource.vb). And a
' control not changed since it was filled writes back the row's own value: Mono's Binding writes every control it
' validates (all of a form's controls when it closes), and an unchanged empty text of a number column failed to parse
' and stopped the form from closing; .NET's writes only a changed control.
Namespace Global.System.Windows.Forms
    Public Class Binding
        Inherits Global.MonoWinForms.FrameworkBinding

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
            Me.FormattingEnabled = formattingEnabled
            If TypeOf dataSource Is Global.System.Windows.Forms.BindingSource Then CType(dataSource, Global.System.Windows.Forms.BindingSource).Register(Me)
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean, ByVal dataSourceUpdateMode As Global.System.Windows.Forms.DataSourceUpdateMode, ByVal nullValue As Object, ByVal formatString As String)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled, dataSourceUpdateMode, nullValue, formatString)
            Me.FormattingEnabled = formattingEnabled
            If TypeOf dataSource Is Global.System.Windows.Forms.BindingSource Then CType(dataSource, Global.System.Windows.Forms.BindingSource).Register(Me)
        End Sub

        Protected Overrides Sub OnParse(ByVal cevent As Global.System.Windows.Forms.ConvertEventArgs)
            MyBase.OnParse(cevent)
            Dim held As Object = Nothing
            If TypeOf DataSource Is Global.System.Windows.Forms.BindingSource AndAlso CType(DataSource, Global.System.Windows.Forms.BindingSource).Unchanged(Me, held) Then cevent.Value = held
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
