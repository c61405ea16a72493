' Stand-in support for Mono's System.Windows.Forms (not part of the program): a type of the program's own source wins
' over the framework's of the same name, so the forms' designer code gets these.
' - TabControl: when the page on show is removed (環境設定 removes its first page 「画面」 as it loads), the page that
'   takes its place is shown, as .NET does; Mono keeps the selected index but leaves that page hidden, so the window
'   shows an empty page until a tab is clicked. (TabPage.Visible does nothing in Mono; Control's shows the page.)
' - TabControl and Panel: the controls inside learn of the BindingContext that the container takes from its parent, as
'   in .NET, where each control asks its parent for it. Mono's Control keeps its parent's context once asked for it and
'   raises no BindingContextChanged; a form shown inside the main window takes the main window's context that way (a
'   grid asks as its window is made), and then its other controls never hear of it: a grid on a page not on show is
'   never bound and a TextBox's Binding never joins its list (the schedule detail, opened after any other window, had
'   no current row for its new schedule in the hidden 日程MST grid and kept the designer's text in its code box).
' - MaskedTextBox: the text is laid out by TextAlign, as .NET does; Mono's keeps the value but draws the text from the
'   left (the calculator's right-aligned display then hides the number under its コピー button). The value goes where
'   Mono's TextBox puts its own TextAlign.
' - TextBox: once a ContextMenuStrip is set, Mono's own cut/copy/paste ContextMenu is dropped, so that a right click
'   opens the strip (日程表's 「詳細参照」 on 会社名, 担当 and 現場名), as .NET does; Mono shows its own menu before any
'   ContextMenuStrip.
' - BindingNavigator: once shown, the controls of its container are stacked again in the order of their collection (the
'   first on top), as .NET stacks them; Mono leaves a navigator docked at the top of a form above the controls added
'   before it, so the buttons that the designer put on the navigator's strip (担当者's 新規追加, 保存, キャンセル, 削除)
'   cannot be seen or clicked.
' - DataGridViewTextBoxColumn: its cells draw their text with .NET's flags, on one line unless the style wraps. Mono's
'   draws it as a text box does (TextFormatFlags.TextBoxControl), which GDI+ takes as LineLimit: no line is drawn that
'   the cell's text area (3 pixels less than the cell) cannot hold whole. A 9 pt cell font (取引先's grids) is Noto Sans
'   CJK here, whose line of 17.4 pixels outgrows the 17 of a 21-pixel row, so those grids showed no text at all.
Namespace Global.System.Windows.Forms
    Public Class TabControl
        Inherits Global.MonoWinForms.FrameworkTabControl

        Public Overrides Property BindingContext() As Global.System.Windows.Forms.BindingContext
            Get
                Return InheritedBindingContext.Take(Me, Function() MyBase.BindingContext)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.BindingContext)
                MyBase.BindingContext = value
            End Set
        End Property

        Protected Overrides Sub OnControlRemoved(ByVal e As Global.System.Windows.Forms.ControlEventArgs)
            MyBase.OnControlRemoved(e)
            If e.Control.Visible AndAlso SelectedIndex >= 0 AndAlso SelectedIndex < TabCount Then CType(TabPages(SelectedIndex), Global.System.Windows.Forms.Control).Visible = True
        End Sub
    End Class

    Public Class Panel
        Inherits Global.MonoWinForms.FrameworkPanel

        Public Overrides Property BindingContext() As Global.System.Windows.Forms.BindingContext
            Get
                Return InheritedBindingContext.Take(Me, Function() MyBase.BindingContext)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.BindingContext)
                MyBase.BindingContext = value
            End Set
        End Property
    End Class

    Friend NotInheritable Class InheritedBindingContext
        Private Shared ReadOnly Flags As Global.System.Reflection.BindingFlags = Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance
        Private Shared ReadOnly Held As Global.System.Reflection.FieldInfo = GetType(Global.System.Windows.Forms.Control).GetField("binding_context", Flags)
        Private Shared ReadOnly ParentChanged As Global.System.Reflection.MethodInfo = GetType(Global.System.Windows.Forms.Control).GetMethod("OnParentBindingContextChanged", Flags)

        ' The container's context as Mono's Control gives it; when it has just been taken from the parent, every control
        ' inside that holds none yet is told, as the parent's change would have told it.
        Friend Shared Function Take(ByVal container As Global.System.Windows.Forms.Control, ByVal ask As Global.System.Func(Of Global.System.Windows.Forms.BindingContext)) As Global.System.Windows.Forms.BindingContext
            Dim had As Object = Held.GetValue(container)
            Take = ask()
            If had Is Nothing AndAlso Take IsNot Nothing Then Tell(container)
        End Function

        Private Shared Sub Tell(ByVal parent As Global.System.Windows.Forms.Control)
            For Each child As Global.System.Windows.Forms.Control In parent.Controls
                If Held.GetValue(child) Is Nothing Then ParentChanged.Invoke(child, New Object() {Global.System.EventArgs.Empty})
                Tell(child)
            Next
        End Sub
    End Class

    Public Class MaskedTextBox
        Inherits Global.MonoWinForms.FrameworkMaskedTextBox

        Protected Overrides Sub OnTextAlignChanged(ByVal e As Global.System.EventArgs)
            MyBase.OnTextAlignChanged(e)
            Dim flags = Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance
            GetType(Global.System.Windows.Forms.TextBoxBase).GetField("alignment", flags).SetValue(Me, TextAlign)
            Dim document As Object = GetType(Global.System.Windows.Forms.TextBoxBase).GetField("document", flags).GetValue(Me)
            document.GetType().GetField("alignment", flags).SetValue(document, TextAlign)
        End Sub
    End Class

    Public Class TextBox
        Inherits Global.MonoWinForms.FrameworkTextBox

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As Global.System.EventArgs)
            If ContextMenuStrip IsNot Nothing Then ContextMenu = Nothing
            MyBase.OnContextMenuStripChanged(e)
        End Sub
    End Class

    Public Class DataGridViewTextBoxColumn
        Inherits Global.MonoWinForms.FrameworkDataGridViewTextBoxColumn

        Public Sub New()
            CellTemplate = New TextBoxCell()
        End Sub

        Private Class TextBoxCell
            Inherits Global.System.Windows.Forms.DataGridViewTextBoxCell

            Private Shared ReadOnly AlignmentToFlags As Global.System.Reflection.MethodInfo = GetType(Global.System.Windows.Forms.DataGridViewCell).GetMethod("AlignmentToFlags", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)

            ' Mono's painting with the text left out, then the text in the box where Mono puts it.
            Protected Overrides Sub Paint(ByVal graphics As Global.System.Drawing.Graphics, ByVal clipBounds As Global.System.Drawing.Rectangle, ByVal cellBounds As Global.System.Drawing.Rectangle, ByVal rowIndex As Integer, ByVal cellState As Global.System.Windows.Forms.DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As Global.System.Windows.Forms.DataGridViewCellStyle, ByVal advancedBorderStyle As Global.System.Windows.Forms.DataGridViewAdvancedBorderStyle, ByVal paintParts As Global.System.Windows.Forms.DataGridViewPaintParts)
                MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts And Not Global.System.Windows.Forms.DataGridViewPaintParts.ContentForeground)
                If IsInEditMode OrElse (paintParts And Global.System.Windows.Forms.DataGridViewPaintParts.ContentForeground) = 0 OrElse formattedValue Is Nothing Then Exit Sub
                Dim borders = BorderWidths(advancedBorderStyle)
                Dim box As New Global.System.Drawing.Rectangle(cellBounds.X + borders.X + cellStyle.Padding.Left, cellBounds.Y + borders.Y + cellStyle.Padding.Top + 1, cellBounds.Width - borders.Right - cellStyle.Padding.Horizontal - 2, cellBounds.Height - borders.Bottom - cellStyle.Padding.Vertical - 3)
                Dim flags = Global.System.Windows.Forms.TextFormatFlags.EndEllipsis Or CType(AlignmentToFlags.Invoke(Me, New Object() {cellStyle.Alignment}), Global.System.Windows.Forms.TextFormatFlags) Or If(cellStyle.WrapMode = Global.System.Windows.Forms.DataGridViewTriState.True, Global.System.Windows.Forms.TextFormatFlags.WordBreak, Global.System.Windows.Forms.TextFormatFlags.SingleLine)
                If box.Width > 0 AndAlso box.Height > 0 Then Global.System.Windows.Forms.TextRenderer.DrawText(graphics, formattedValue.ToString(), cellStyle.Font, box, If(Selected, cellStyle.SelectionForeColor, cellStyle.ForeColor), flags)
            End Sub
        End Class
    End Class

    Public Class BindingNavigator
        Inherits Global.MonoWinForms.FrameworkBindingNavigator

        Public Sub New(ByVal container As Global.System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub OnVisibleChanged(ByVal e As Global.System.EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Visible OrElse Parent Is Nothing OrElse Not Parent.IsHandleCreated Then Exit Sub
            Dim zOrder = GetType(Global.System.Windows.Forms.Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SetZOrder", Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Static)
            For i As Integer = Parent.Controls.Count - 1 To 0 Step -1
                If Parent.Controls(i).IsHandleCreated Then zOrder.Invoke(Nothing, New Object() {Parent.Controls(i).Handle, Global.System.IntPtr.Zero, True, False})
            Next
        End Sub
    End Class
End Namespace
