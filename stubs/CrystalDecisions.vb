' Stand-in for CrystalDecisions (Crystal Reports engine and viewer), which no registry serves.
' It renders nothing: a report keeps the table handed to SetDataSource, and the viewer shows
' that table's rows in a read-only grid.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Inherits System.ComponentModel.Component

        Friend Data As DataTable

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            Data = dataTable
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String
        Public Property ShowGroupTreeButton As Boolean
        Public Property ViewTimeSelectionFormula As String
        Public Property ReportSource As Object

        Private ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        ' Shows the rows of the report now in ReportSource.
        Public Overrides Sub Refresh()
            Dim report = TryCast(ReportSource, CrystalDecisions.CrystalReports.Engine.ReportClass)
            Grid.DataSource = If(report Is Nothing, Nothing, report.Data)
            MyBase.Refresh()
        End Sub
    End Class

End Namespace
