' Stand-in support for Mono's System.Windows.Forms (not part of the program): Mono's DataGridView reads its bound list
' only when it is told its BindingContext has changed or when its window is made. A form opened as an MDI child of a
' main window that already has a BindingContext takes that context over without telling its controls, so a grid on a
' tab page not shown yet has no rows and no current row (.NET's has them: the detail forms fill and read such grids on
' load). This DataGridView of the same name (the program's own type wins over the framework's) reads its list the
' first time the program asks for its rows or current row, if nothing has made it do so before.
Namespace Global.System.Windows.Forms
    Public Class DataGridView
        Inherits Global.MonoWinForms.FrameworkDataGridView

        Private bound As Boolean

        Protected Overrides Sub OnBindingContextChanged(ByVal e As Global.System.EventArgs)
            MyBase.OnBindingContextChanged(e)
            If BindingContext IsNot Nothing Then bound = True
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As Global.System.EventArgs)
            MyBase.OnHandleCreated(e)
            If BindingContext IsNot Nothing Then bound = True
        End Sub

        Private Sub Bind()
            If Not bound AndAlso DataSource IsNot Nothing AndAlso BindingContext IsNot Nothing Then OnBindingContextChanged(Global.System.EventArgs.Empty)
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
