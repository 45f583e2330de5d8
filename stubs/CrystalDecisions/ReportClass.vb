' A stand-in for Crystal Reports' report engine, which can't run here. A report only holds the
' data handed to SetDataSource, for CrystalReportViewer to show.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Friend Data As System.Data.DataTable

        Public Sub SetDataSource(ByVal dataTable As System.Data.DataTable)
            Data = dataTable
        End Sub
    End Class

End Namespace
