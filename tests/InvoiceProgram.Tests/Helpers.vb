Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own copy of the empty invoice database, opens the invoice window on it and
''' answers the message boxes that the program shows.
''' </summary>
Module Helpers

    Function NewDatabase() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "invoice.db"), Path.Combine(folder, "invoice.db"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return folder
    End Function

    ''' <summary>
    ''' A new database holding Ann's invoice (3 at $10.00, taxed) and Bob's (2 at $50.00).
    ''' </summary>
    Function SeededDatabase() As String
        Dim folder As String = NewDatabase()
        Dim invoices As New invoiceDataSet.InvoicesDataTable
        invoices.AddInvoicesRow(5551234567, #1/2/2026#, "Ann", "Lee", "1 Main St", "Dayton", "OH", 45402, "12345678", "Brake pads", 3, 10D, True)
        invoices.AddInvoicesRow(5559876543, #2/3/2026#, "Bob", "Ray", "2 Elm St", "Erie", "PA", 16501, "87654321", "Tires", 2, 50D, False)
        Call New invoiceDataSetTableAdapters.InvoicesTableAdapter().Update(invoices)
        Return folder
    End Function

    Function OpenInvoiceWindow() As InvoiceProgram
        Dim window As New InvoiceProgram
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    Function StoredInvoices() As invoiceDataSet.InvoicesDataTable
        Dim invoices As New invoiceDataSet.InvoicesDataTable
        Call New invoiceDataSetTableAdapters.InvoicesTableAdapter().Fill(invoices)
        Return invoices
    End Function

    ''' <summary>
    ''' Runs the action and answers each message box or dialog it shows; returns them in order.
    ''' </summary>
    Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of Form)
        Dim shown As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If f.Modal AndAlso f.DialogResult = DialogResult.None Then
                                           shown.Add(f)
                                           f.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return shown
    End Function

    Function Captions(ByVal answer As DialogResult, ByVal action As Action) As String()
        Return Answering(answer, action).Select(Function(f) f.Text).ToArray()
    End Function

    Sub CloseWithoutSaving(ByVal window As Form)
        Answering(DialogResult.No, AddressOf window.Close)
        window.Dispose()
    End Sub

    ''' <summary>
    ''' Raises a control's event as a user's click, hover or leave does, through its protected
    ''' On... method, for controls that have no PerformClick.
    ''' </summary>
    Sub Raise(ByVal control As Control, ByVal method As String)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

End Module
