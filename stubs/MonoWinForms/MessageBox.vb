' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's message box, which MsgBox opens, has
' OK/Cancel/Yes/No buttons 23 pixels high, and Mono's Button draws its text as a text box does (TextFormatFlags.
' TextBoxControl, GDI+'s LineLimit): the 8.25 pt default font (Noto Sans CJK here) has a line taller than such a button's
' text area, so the buttons showed no text and a user could not tell OK from キャンセル. This MsgBox, which the program's
' calls reach before Microsoft.VisualBasic's, hands each call on to that one and, once the box is open, has its buttons
' draw their text as .NET's do, clipped to the button.
Friend Module MonoMessageBox
    Public Function MsgBox(ByVal Prompt As Object, Optional ByVal Buttons As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal Title As Object = Nothing) As MsgBoxResult
        Dim timer As New Timer() With {.Interval = 1}
        AddHandler timer.Tick, Sub()
                                   Dim flags = GetType(ButtonBase).GetField("text_format_flags", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm")
                                       For Each button In box.Controls.OfType(Of Button)()
                                           flags.SetValue(button, CType(flags.GetValue(button), TextFormatFlags) And Not TextFormatFlags.TextBoxControl)
                                           button.Invalidate()
                                       Next
                                       timer.Stop()
                                   Next
                               End Sub
        timer.Start()
        Try
            Return Interaction.MsgBox(Prompt, Buttons, Title)
        Finally
            timer.Dispose()
        End Try
    End Function
End Module
