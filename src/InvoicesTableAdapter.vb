Namespace invoiceDataSetTableAdapters
    
    '''<summary>
    '''Reads and writes the Invoices table of the invoice database (SQLite) named by the
    '''invoiceConnectionString setting.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class InvoicesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        '''<summary>
        '''The command builder writes INSERT, UPDATE and DELETE from the SELECT. It leaves the
        '''autoincrement InvoiceNumber out of INSERT, so the insert reads the new number back; the
        '''builder rewrites the commands it owns for each row, so the insert is a copy of its own.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT PhoneNumber, InvoiceNumber, InvoiceDate, CustomerFirstName, CustomerLastName, Address, City, State, Zip, PartNumber, Description, Quantity, Price, Tax FROM Invoices", New Global.Mono.Data.Sqlite.SqliteConnection(Global.Invoice_Program.My.MySettings.Default.invoiceConnectionString))
            Dim builder As Global.Mono.Data.Sqlite.SqliteCommandBuilder = New Global.Mono.Data.Sqlite.SqliteCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = CType(builder.GetInsertCommand.Clone,Global.Mono.Data.Sqlite.SqliteCommand)
            Me._adapter.InsertCommand.CommandText = (Me._adapter.InsertCommand.CommandText + "; SELECT last_insert_rowid() AS InvoiceNumber")
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As invoiceDataSet.InvoicesDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As invoiceDataSet.InvoicesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
