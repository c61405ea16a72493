' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's Binding constructors drop their
' formattingEnabled argument, so every binding of the forms' designer code runs unformatted: a number is not shown in
' its FormatString ("N0"), and a new row's DBNull pushed into a CheckBox's Checked throws, which stops the list's
' ItemAdded from reaching the grid. This Binding of the same name (the program's own type wins over the framework's)
' keeps the argument, as .NET does, and like .NET's formats a DBNull for a property of a value type as its default
' (an unticked CheckBox), where Mono's leaves the control showing the previous row.
' A control's value that does not convert to the field's type (the empty text of a box bound to a number) is not
' written: the field keeps its value, as with .NET's formatting Binding. Mono's cancels the control's validation
' instead, and as Mono validates every control of a window that closes (.NET only the active one), such a window, as
' the schedule detail with its empty payment total, would not close.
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

        Protected Overrides Sub OnFormat(ByVal cevent As Global.System.Windows.Forms.ConvertEventArgs)
            MyBase.OnFormat(cevent)
            If FormattingEnabled AndAlso NullValue Is Nothing AndAlso (cevent.Value Is Nothing OrElse Global.System.Convert.IsDBNull(cevent.Value)) _
               AndAlso cevent.DesiredType IsNot Nothing AndAlso cevent.DesiredType.IsValueType Then
                cevent.Value = Global.System.Activator.CreateInstance(cevent.DesiredType)
            End If
        End Sub

        Protected Overrides Sub OnParse(ByVal cevent As Global.System.Windows.Forms.ConvertEventArgs)
            MyBase.OnParse(cevent)
            If Not FormattingEnabled OrElse cevent.DesiredType Is Nothing OrElse cevent.Value Is Nothing OrElse Global.System.Convert.IsDBNull(cevent.Value) _
               OrElse cevent.DesiredType.IsInstanceOfType(cevent.Value) OrElse BindingManagerBase Is Nothing OrElse BindingManagerBase.Position < 0 Then Exit Sub
            Try
                Global.System.ComponentModel.TypeDescriptor.GetConverter(cevent.DesiredType).ConvertFrom(cevent.Value)
                Exit Sub
            Catch ex As Global.System.Exception
            End Try
            Try
                Global.System.Convert.ChangeType(cevent.Value, cevent.DesiredType)
                Exit Sub
            Catch ex As Global.System.Exception
            End Try
            Dim field = BindingManagerBase.GetItemProperties().Find(BindingMemberInfo.BindingField, True)
            If field IsNot Nothing Then cevent.Value = field.GetValue(BindingManagerBase.Current)
        End Sub
    End Class
End Namespace
