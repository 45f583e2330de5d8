''' <summary>
''' All setup is in InitializeComponent; the docked viewer shows CrystalReportAll1.
''' </summary>
Public Class ViewAll

End Class
