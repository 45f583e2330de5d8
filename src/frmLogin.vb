Public Class frmLogin

    ''' <summary>
    ''' The right user name and password are the UserName and Password settings in app.config.
    ''' The invoice window opens only from here.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If UsernameTextBox.Text = My.Settings.UserName And PasswordTextBox.Text = My.Settings.Password Then
            InvoiceProgram.Show()
            Me.Close()
        Else
            MessageBox.Show("Wrong user name or password", "Login Failed")
            PasswordTextBox.Focus()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

End Class
