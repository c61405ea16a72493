' Stand-in for Crystal Reports' Windows Forms viewer (assembly CrystalDecisions.Windows.Forms). It lays out no report:
' it shows the parameter values and the rows of the data source of the report it is handed (a ReportClass from
' stubs/CrystalReports/ReportClass.vb), so that what the program sends to the report can be read on screen.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private mReportSource As Object
        Private mActiveViewIndex As Integer
        Private mDisplayGroupTree As Boolean = True
        Friend WithEvents TextBox_Para As System.Windows.Forms.TextBox
        Friend WithEvents DataGridView_Rows As System.Windows.Forms.DataGridView

        Public Sub New()
            TextBox_Para = New System.Windows.Forms.TextBox
            TextBox_Para.Dock = System.Windows.Forms.DockStyle.Top
            TextBox_Para.Multiline = True
            TextBox_Para.ReadOnly = True
            TextBox_Para.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            TextBox_Para.Height = 160
            DataGridView_Rows = New System.Windows.Forms.DataGridView
            DataGridView_Rows.Dock = System.Windows.Forms.DockStyle.Fill
            DataGridView_Rows.ReadOnly = True
            DataGridView_Rows.AllowUserToAddRows = False
            DataGridView_Rows.AllowUserToDeleteRows = False
            Me.Controls.Add(DataGridView_Rows)
            Me.Controls.Add(TextBox_Para)
        End Sub

        ' The view shown: 0 is the main report (this stand-in has no other view).
        Public Property ActiveViewIndex() As Integer
            Get
                Return mActiveViewIndex
            End Get
            Set(ByVal value As Integer)
                mActiveViewIndex = value
            End Set
        End Property

        ' The group tree beside the report; this stand-in has no groups to show.
        Public Property DisplayGroupTree() As Boolean
            Get
                Return mDisplayGroupTree
            End Get
            Set(ByVal value As Boolean)
                mDisplayGroupTree = value
            End Set
        End Property

        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                ShowReport()
            End Set
        End Property

        ' Parameters one per line as "name = value", rows in the grid.
        Private Sub ShowReport()
            Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass = TryCast(mReportSource, CrystalDecisions.CrystalReports.Engine.ReportClass)
            Dim tXt As String = ""
            DataGridView_Rows.DataSource = Nothing
            If cr IsNot Nothing Then
                For Each para As System.Collections.DictionaryEntry In cr.ParameterValues
                    tXt &= para.Key & " = " & Convert.ToString(para.Value) & vbCrLf
                Next
                DataGridView_Rows.DataSource = cr.DataSourceTable
            End If
            TextBox_Para.Text = tXt
        End Sub
    End Class

End Namespace
