' Stand-in for Crystal Reports' report engine (assembly CrystalDecisions.CrystalReports.Engine): the base class of the
' project's strongly typed reports and their sections. It lays out nothing; it keeps the data source and the parameter
' values that the program hands it, for CrystalReportViewer (stubs/CrystalReports/CrystalReportViewer.vb) to show.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    ' The report document: Close lets go of the report's data (this stand-in holds no engine job or file).
    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public Sub Close()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private mDataSource As System.Data.DataTable
        Private mParameters As New System.Collections.Specialized.OrderedDictionary

        ' The report takes in the rows at this call, so later changes to the caller's table do not reach it.
        Public Sub SetDataSource(ByVal dataTable As System.Data.DataTable)
            mDataSource = dataTable.Copy()
        End Sub

        ' Setting a name again replaces its value and keeps its place.
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            mParameters(name) = val
        End Sub

        Friend ReadOnly Property DataSourceTable() As System.Data.DataTable
            Get
                Return mDataSource
            End Get
        End Property

        Friend ReadOnly Property ParameterValues() As System.Collections.Specialized.OrderedDictionary
            Get
                Return mParameters
            End Get
        End Property
    End Class

    ' A report section (header, detail, footer). The project only declares fields of this type.
    Public Class Section
    End Class

End Namespace
