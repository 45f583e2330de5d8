' A stand-in for Crystal Reports' report viewer, which can't run here. It shows the rows of its
' report's data in a read-only grid.
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly Grid As New System.Windows.Forms.DataGridView With {.Dock = System.Windows.Forms.DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Private Report As CrystalReports.Engine.ReportClass

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property DisplayGroupTree As Boolean

        Public Property ReportSource As Object
            Get
                Return Report
            End Get
            Set(ByVal value As Object)
                Report = value
                Grid.DataSource = Report.Data
            End Set
        End Property
    End Class

End Namespace
