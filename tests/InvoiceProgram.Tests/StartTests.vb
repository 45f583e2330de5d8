Imports System.Reflection

''' <summary>
''' These tests check the start-up forms, the login and the About box, using the forms the
''' application creates and its assembly attributes.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartShowsTheSplashScreenThenTheLogin()
        ' The application object is created but not run. Its start-up form creation is invoked
        ' directly, so no message loop or real start-up takes place.
        Dim application As New Global.Invoice_Program.My.MyApplication
        Dim splash As Splash = Created(application, "OnCreateSplashScreen", "SplashScreen")
        Dim main As Form = Created(application, "OnCreateMainForm", "MainForm")
        ' The main form is the login, not the invoice window.
        Assert.IsType(Of frmLogin)(main)
        splash.Show()
        ' Show raises Load, which fills the texts from the assembly attributes.
        Assert.Equal("Invoice Program", splash.ApplicationTitle.Text)
        Assert.Equal("Version 1.0.0.0", splash.Version.Text)
        Assert.Equal("Copyright 2007", splash.Copyright.Text)
        splash.Close()
        main.Dispose()
    End Sub

    Private Shared Function Created(ByVal application As Object, ByVal creation As String, ByVal form As String) As Form
        ' The OnCreate methods are not public, so NonPublic is needed. Each one sets the property
        ' that is then read back.
        Dim flags As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
        application.GetType().GetMethod(creation, flags).Invoke(application, Nothing)
        Return application.GetType().GetProperty(form, flags).GetValue(application)
    End Function

    <Fact>
    Sub LoginRefusesAWrongPasswordAndOpensTheInvoiceWindowForTheRightOne()
        SeededDatabase()
        Dim login As New frmLogin
        login.Show()
        login.UsernameTextBox.Text = "admin"
        login.PasswordTextBox.Text = "wrong"
        ' A wrong password and an empty password must each show one Login Failed box. The login
        ' stays open and the shared invoice window stays hidden.
        Assert.Equal({"Login Failed"}, Captions(DialogResult.OK, AddressOf login.OK.PerformClick))
        login.PasswordTextBox.Text = ""
        Assert.Equal({"Login Failed"}, Captions(DialogResult.OK, AddressOf login.OK.PerformClick))
        Assert.True(login.Visible)
        Assert.False(Global.Invoice_Program.My.MyProject.Forms.InvoiceProgram.Visible)

        login.PasswordTextBox.Text = "invoice"
        ' With the configured password, the login closes and the shared default instance of the
        ' invoice window opens on the first seeded invoice.
        login.OK.PerformClick()
        Assert.False(login.Visible)
        Assert.True(Global.Invoice_Program.My.MyProject.Forms.InvoiceProgram.Visible)
        Assert.Equal("Ann", Global.Invoice_Program.My.MyProject.Forms.InvoiceProgram.txtFirstName.Text)
        CloseWithoutSaving(Global.Invoice_Program.My.MyProject.Forms.InvoiceProgram)
    End Sub

    <Fact>
    Sub CancelClosesTheLogin()
        Dim login As New frmLogin
        login.Show()
        login.Cancel.PerformClick()
        ' Closing a form shown without ShowDialog disposes it, so IsDisposed shows that Cancel
        ' closed the login.
        Assert.True(login.IsDisposed)
    End Sub

    <Fact>
    Sub AboutShowsTheAssemblyAttributes()
        NewDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' The About box opens as a dialog, so Answering closes it with OK and returns it. Its
        ' labels come from the assembly attributes.
        Dim about As frmAbout = Answering(DialogResult.OK, AddressOf window.AboutToolStripMenuItem.PerformClick).Single()
        Assert.Equal("About Invoice Program", about.Text)
        Assert.Equal("Volkswagen Dealer Invoice Program", about.LabelProductName.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal("Copyright 2007", about.LabelCopyright.Text)
        Assert.Equal("Northwind Software", about.LabelCompanyName.Text)
        Assert.Equal("Keeps a dealer's invoices in a database, where they are entered, totalled, saved and shown as reports.", about.TextBoxDescription.Text)
        CloseWithoutSaving(window)
    End Sub

End Class
