''' <summary>
''' The single-invoice report. Its data is the Invoices table of the invoice database.
''' </summary>
Public Class CrystalReportOne
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        Dim invoices As New invoiceDataSet.InvoicesDataTable
        Call New invoiceDataSetTableAdapters.InvoicesTableAdapter().Fill(invoices)
        SetDataSource(invoices)
    End Sub

End Class
