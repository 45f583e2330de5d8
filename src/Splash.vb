Public NotInheritable Class Splash

    ''' <summary>
    ''' Like frmAbout, the texts come from the assembly's attributes.
    ''' </summary>
    Private Sub Splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApplicationTitle.Text = My.Application.Info.Title
        Version.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
