' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's DataGridView reads its bound list
' only when it is told its BindingContext has changed or when its window is made. A form opened as an MDI child of a
' main window that already has a BindingContext takes that context over without telling its controls, so a grid on a
' tab page not shown yet has no rows and no current row (.NET's has them: the detail forms fill and read such grids on
' load). This DataGridView of the same name (the program's own type wins over the framework's) reads its list the
' first time the program asks for its rows or current row, if nothing has made it do so before, or if its
' BindingSource has got other fields since (the designer code gives a BindingSource its table after the grid's
' DataSource is set): Mono's grid matches its columns to the list's fields only when it binds, so a grid bound before
' the table came kept columns bound to nothing, and values written to its cells were lost.
Namespace Global.System.Windows.Forms
    Public Class DataGridView
        Inherits Global.MonoWinForms.FrameworkDataGridView

        Private bound As Boolean
        Private boundFields As Integer

        Protected Overrides Sub OnBindingContextChanged(ByVal e As Global.System.EventArgs)
            MyBase.OnBindingContextChanged(e)
            Bound_To()
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As Global.System.EventArgs)
            MyBase.OnHandleCreated(e)
            Bound_To()
        End Sub

        Private Sub Bound_To()
            If BindingContext Is Nothing Then Exit Sub
            bound = True
            boundFields = Fields()
        End Sub

        Private Function Fields() As Integer
            Dim source = TryCast(DataSource, Global.System.Windows.Forms.BindingSource)
            If source Is Nothing Then Return 0
            Return source.GetItemProperties(Nothing).Count
        End Function

        Private Sub Bind()
            If DataSource Is Nothing OrElse BindingContext Is Nothing Then Exit Sub
            If Not bound OrElse Fields() <> boundFields Then OnBindingContextChanged(Global.System.EventArgs.Empty)
        End Sub

        Public Shadows ReadOnly Property Rows() As Global.System.Windows.Forms.DataGridViewRowCollection
            Get
                Bind()
                Return MyBase.Rows
            End Get
        End Property

        Public Shadows Property RowCount() As Integer
            Get
                Bind()
                Return MyBase.RowCount
            End Get
            Set(ByVal value As Integer)
                MyBase.RowCount = value
            End Set
        End Property

        Public Shadows ReadOnly Property CurrentRow() As Global.System.Windows.Forms.DataGridViewRow
            Get
                Bind()
                Return MyBase.CurrentRow
            End Get
        End Property
    End Class
End Namespace
