''' <summary>
''' Runs a Windows Forms invoice editor bound to the Invoices table. Load fills the DataSet through
''' the table adapter, hooks the binding's currency manager and its field bindings, and gathers the
''' controls that the font and color menus restyle. Calc turns quantity, price and the tax box into
''' subtotal, tax and total labels. It runs on leaving the price or quantity box, on clicking the
''' tax box, on moving between records and after a deletion. Save, the Exit item and form closing
''' each validate the boxes, end the current edit and write the table back, in that order, while a
''' separate timer drives a two-rabbit race on the same form.
''' </summary>
Public Class InvoiceProgram
    ''' <summary>
    ''' One About form instance, created with this form and shown modally each time the About menu
    ''' item is chosen.
    ''' </summary>
    Dim AboutForm As New frmAbout
    ''' <summary>
    ''' Answer to the over-1000 price question in txtPrice_Leave; only that handler reads it.
    ''' </summary>
    Dim Response As DialogResult
    ''' <summary>
    ''' Last tax amount worked out by Calc, written to lbltaxcalc and added to the subtotal to give
    ''' the total.
    ''' </summary>
    Dim Tax As Decimal
    ''' <summary>
    ''' Fraction of the subtotal charged as tax when chkTax is checked: a 200 subtotal gives 14 tax.
    ''' </summary>
    Dim taxrate As Decimal = 0.07
    ''' <summary>
    ''' Controls restyled by the Font and Text color menus. Load fills it once, and besides labels
    ''' it holds chkTax and btnReset, while the text boxes are left out.
    ''' </summary>
    Dim colFormLabels As New Collection
    ''' <summary>
    ''' Loop variable shared by the Font and Text color handlers as they walk colFormLabels.
    ''' </summary>
    Private ctrlFormLabel As Control
    Private Sub InvoiceProgram_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the Invoices rows into the DataSet that the form's bindings show.
        Me.InvoicesTableAdapter.Fill(Me.InvoiceDataSet.Invoices)
        Me.InvoicesTableAdapter.Fill(Me.InvoiceDataSet.Invoices)
        'Formats numbers in Label fields as currency
        lblSubtotalCalc.Text = FormatCurrency(lblSubtotalCalc.Text)
        lblTotalCalc.Text = FormatCurrency(lblTotalCalc.Text)
        lbltaxcalc.Text = FormatCurrency(lbltaxcalc.Text)
        ' Today's date goes in the status strip, and the tip panel starts blank until the focus
        ' and hover handlers below fill it.
        ToolStripStatusDate.Text = Today()
        ToolStripStatusTTip.Text = ""
        ' The currency manager's PositionChanged comes after the bindings have shown the invoice.
        AddHandler InvoicesBindingSource.CurrencyManager.PositionChanged, AddressOf InvoicesBindingSource_PositionChanged
        ' ListChanged catches additions and deletions, which the position handler alone doesn't
        ' recompute for (see InvoicesBindingSource_ListChanged).
        AddHandler InvoicesBindingSource.CurrencyManager.ListChanged, AddressOf InvoicesBindingSource_ListChanged
        ' Mono's Binding constructor ignores formattingEnabled; with it a failure while showing a
        ' value, e.g. lblInvNum_TextChanged on a blank price, doesn't stop the program.
        For Each FieldBinding As Binding In InvoicesBindingSource.CurrencyManager.Bindings
            FieldBinding.FormattingEnabled = True
            ' Binding_Parse turns blank and currency text back into values the Invoices columns
            ' take when an edit is written to the row.
            AddHandler FieldBinding.Parse, AddressOf Binding_Parse
        Next
        ' Saves all of the form's labels in a collection
        With colFormLabels
            .Add(lblinvoicedate)
            .Add(lblFirstname)
            .Add(lblLastName)
            .Add(lblLine)
            .Add(lblDescription)
            .Add(lblPartNumber)
            .Add(lblPrice)
            .Add(lblQuantity)
            .Add(lblsubtotal)
            .Add(lblSubtotalCalc)
            .Add(lblTotal)
            .Add(lbltaxcalc)
            .Add(lblTitle)
            .Add(lblInvNum)
            .Add(lblCity)
            .Add(lblState)
            .Add(lblPhone)
            .Add(lblAddress)
            .Add(lblZip)
            .Add(lblTotalCalc)
            ' chkTax and btnReset are not labels, but they take the same font and color as the
            ' labels.
            .Add(chkTax)
            .Add(btnReset)

        End With
        ' activate all formats
        Calc()
    End Sub

    ''' <summary>
    ''' Status-strip hints: each box sets a hint on focus or hover and clears it on leaving, and the
    ''' link label does the same on hover.
    ''' </summary>
    Private Sub LinkJalneNia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkJalneNia.MouseHover
        ToolStripStatusTTip.Text = "Takes you to http://www.jalnenia.example"
    End Sub

    Private Sub txtFirstName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.GotFocus
        ToolStripStatusTTip.Text = "Enter Customer's name"
    End Sub

    Private Sub txtFirstName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.Leave
        ToolStripStatusTTip.Text = ""
    End Sub

    Private Sub txtFirstName_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.MouseHover
        ToolStripStatusTTip.Text = "Enter Customer's name"
    End Sub

    Private Sub txtDescription_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.GotFocus
        ToolStripStatusTTip.Text = "Enter a short description of the service to be performed"
    End Sub

    Private Sub txtDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.Leave
        ToolStripStatusTTip.Text = ""
    End Sub

    Private Sub txtDescription_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.MouseHover
        ToolStripStatusTTip.Text = "Enter a short description of the service to be performed"
    End Sub

    Private Sub txtPartNumber_GotFocus(sender As Object, e As System.EventArgs) Handles txtPartNumber.GotFocus
        ToolStripStatusTTip.Text = "Enter the Part Number without the number sign."
    End Sub

    Private Sub txtPartNumber_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPartNumber.MouseHover
        ToolStripStatusTTip.Text = "Enter the Part Number without the number sign."
    End Sub

    Private Sub txtPartNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPartNumber.Leave
        ToolStripStatusTTip.Text = ""
    End Sub

    Private Sub txtPrice_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.MouseHover
        ToolStripStatusTTip.Text = "Enter the Price without a dollar sign."
    End Sub

    Private Sub txtQuantity_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantity.MouseHover
        ToolStripStatusTTip.Text = "Enter the amount of this part needed."
    End Sub

    Private Sub LinkJalneNia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkJalneNia.MouseLeave
        ToolStripStatusTTip.Text = ""
    End Sub

    Private Sub txtFirstName_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.MouseLeave
        ToolStripStatusTTip.Text = ""
    End Sub

    Private Sub txtDescription_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.MouseLeave
        ToolStripStatusTTip.Text = ""
    End Sub

    Private Sub txtPartNumber_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPartNumber.MouseLeave
        ToolStripStatusTTip.Text = ""
    End Sub

    Private Sub txtPrice_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.MouseLeave
        ToolStripStatusTTip.Text = ""
    End Sub

    Private Sub txtQuantity_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantity.MouseLeave
        ToolStripStatusTTip.Text = ""
    End Sub

    ''' <summary>
    ''' Asks whether to save and saves with the same steps as Save, without rereading the invoice
    ''' number. End then stops the program whatever the answer or the outcome of the save.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim Reponse As DialogResult
        Reponse = MessageBox.Show("Do you want to save?", "Save", MessageBoxButtons.YesNo)
        If Reponse = DialogResult.Yes Then
            Try
                Me.ValidateChildren()
                Me.InvoicesBindingSource.EndEdit()
                Me.InvoicesTableAdapter.Update(Me.InvoiceDataSet.Invoices)
            Catch ex As Exception
                MessageBox.Show("Error" + vbCrLf + ex.Message, "Connection Problem")
            End Try
        End If
        End
    End Sub

    Private Sub ViewReadMeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewReadMeToolStripMenuItem.Click
        ' Notepad gets a relative name, so readme.txt is looked up in the current directory.
        Process.Start("notepad", "readme.txt")
    End Sub

    Private Sub OnlineDocumentationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnlineDocumentationToolStripMenuItem.Click
        ' Opens the documentation address with the system's default handler for web links.
        Process.Start("http://www.jalnenia.example/invoiceprogram")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutForm.ShowDialog()
    End Sub

    Private Sub LinkJalneNia_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkJalneNia.LinkClicked
        Process.Start("http://www.jalnenia.example")
    End Sub

    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        ' The dialog's result isn't checked, so whichever button closes it, its current Font goes
        ' to every control in colFormLabels.
        FontDialog.ShowDialog()
        For Each ctrlFormLabel In colFormLabels
            ctrlFormLabel.Font = FontDialog.Font
        Next
    End Sub

    Private Sub TextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextToolStripMenuItem.Click
        ' As with the font, the color is applied however the dialog was closed.
        ColorDialog.ShowDialog()
        For Each ctrlFormLabel In colFormLabels
            ctrlFormLabel.ForeColor = ColorDialog.Color
        Next
    End Sub

    Private Sub BackgroundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundToolStripMenuItem.Click
        ' A second color dialog keeps the background choice apart from the text color, and only
        ' MainEntry takes it.
        ColorDialog1.ShowDialog()
        MainEntry.BackColor = ColorDialog1.Color
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Save()
    End Sub

    Private Sub txtQuantity_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantity.GotFocus
        ToolStripStatusTTip.Text = "Enter the amount of this part needed."
    End Sub

    Private Sub txtQuantity_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantity.Leave
        ' Empty or non-numeric text, e.g. "" or "3x", shows the error and puts focus back, so the
        ' box can't be left until it holds a number; a number recomputes the totals.
        If IsNumeric(txtQuantity.Text) Then
            Calc()
            ToolStripStatusTTip.Text = ""
        Else
            MessageBox.Show("Enter Only Numbers", "Data Entry Error")
            txtQuantity.Focus()
        End If
    End Sub

    Private Sub txtPrice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.GotFocus
        ToolStripStatusTTip.Text = "Enter the Price without a dollar sign"
    End Sub

    Private Sub txtPrice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.Leave

        If IsNumeric(txtPrice.Text) Then

            ' A price over 1000 is queried first. Answering Yes sends focus back so the price can
            ' be corrected; No keeps it and computes the totals.
            If txtPrice.Text > 1000 Then
                Response = MessageBox.Show("Is Price too High?", "Out of Range", MessageBoxButtons.YesNo)
                If Response = DialogResult.Yes Then
                    txtPrice.Focus()
                Else
                    ' Keeping a high price computes the totals but leaves the hint in the status
                    ' strip, unlike the branch below.
                    Calc()
                End If
            Else
                Calc()
                ToolStripStatusTTip.Text = ""
            End If
        Else

            MessageBox.Show("Enter Only Numbers", "Data Entry Error")
            txtPrice.Focus()
        End If
    End Sub

    Private Sub Calc()
        ' Both boxes must hold numeric text; otherwise the total labels keep whatever they showed
        ' before.
        If txtQuantity.Text = "" Or txtPrice.Text = "" Then
            'If any controls are empty do nothing
        Else

            If IsNumeric(txtQuantity.Text) And IsNumeric(txtPrice.Text) Then
                ' Subtotal is quantity times price, e.g. 3 × 10 = 30. It stays unformatted in the
                ' label until the formatting below, because the tax and total steps read it back
                ' as a number.
                lblSubtotalCalc.Text = (txtQuantity.Text * txtPrice.Text)

                If Me.chkTax.Checked Then
                    ' With tax, 30 × 0.07 = 2.10, so the total below is 32.10; unchecked, the
                    ' total equals the subtotal.
                    Tax = lblSubtotalCalc.Text * taxrate
                Else
                    Tax = 0 'Sets Tax to 0 if Add Tax is unchecked
                End If

                'Sets new formatting for controls
                lbltaxcalc.Text = Tax
                lblTotalCalc.Text = CDbl(lblSubtotalCalc.Text) + Tax
                ' Formatting comes last, once every sum is done: $30.00, $2.10 and $32.10, and the
                ' price itself becomes $10.00, which Binding_Parse turns back into a Decimal.
                lblSubtotalCalc.Text = FormatCurrency(lblSubtotalCalc.Text)
                lblTotalCalc.Text = FormatCurrency(lblTotalCalc.Text)
                lbltaxcalc.Text = FormatCurrency(lbltaxcalc.Text)
                txtPrice.Text = FormatCurrency(txtPrice.Text)
            End If
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Resets()
    End Sub

    ''' <summary>
    ''' Clears the customer and line-item boxes and sets quantity 0 and the money fields to $0.00
    ''' without running Calc, then puts focus in the first-name box for the next entry.
    ''' </summary>
    Private Sub Resets()
        'Sets all of the controls to default settings
        txtQuantity.Text = "0"
        txtLastName.Text = ""
        txtAddress.Text = ""
        TxtCity.Text = ""
        txtState.Text = ""
        txtZip.Text = ""
        txtPhone.Text = ""
        txtPrice.Text = "$0.00"
        lblSubtotalCalc.Text = "$0.00"
        lblTotalCalc.Text = "$0.00"
        txtFirstName.Text = ""
        txtDescription.Text = ""
        DTPInvoiceDate.Text = DTPInvoiceDate.Text
        txtPartNumber.Text = ""
        lbltaxcalc.Text = "$0.00"
        txtFirstName.Focus()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Static keeps the count across ticks; a finished race sets it back for the next countdown.
        Static intremaining As Integer = 4
        ' The first tick shows READY, the second SET and the third GO. After that the count stays
        ' at or below 1, so every tick of the race takes the GO branch.
        lblCount.Text = intremaining
        ' The decrement follows the display, so the values go 4→3 (READY), 3→2 (SET), 2→1 (GO),
        ' then 0, -1 and on while the rabbits run.
        intremaining -= 1
        If intremaining = 3 Then
            lblCount.Text = "READY"
            lblCount.ForeColor = Color.Red
        End If
        ' At 1 this SET branch runs too, but the GO branch below overwrites it in the same tick.
        If intremaining <= 2 Then
            lblCount.Text = "SET"
            lblCount.ForeColor = Color.Yellow
        End If
        If intremaining <= 1 Then
            lblCount.Text = "GO!!!"
            lblCount.ForeColor = Color.Green
            Timer1.Interval = 50
            ' Each tick moves each rabbit left by a random amount under 20 pixels. From 573 the
            ' -200 finish is 773 pixels away, about 77 ticks or nearly 4 seconds at 50 ms on
            ' average.
            picRabbit.Left -= Rnd() * 20
            PicRabbit2.Left -= Rnd() * 20
            ' picRabbit is checked first, and its win puts both rabbits back at 307. If both pass
            ' -200 in the same tick, the second check then fails and the bottom rabbit takes the
            ' tie.
            If picRabbit.Left < -200 Then
                lblwinner.Text = "The Bottom Rabbit Wins!!!"
                picRabbit.Left = 307
                PicRabbit2.Left = 307
                lblbottomwinner.Text = "Winner"
                With lblbottomscore
                    ' The label's text is read as a number, raised by one and written back, so the
                    ' score lives only in the label.
                    .Text += 1

                End With
                Timer1.Enabled = False
            End If
            If PicRabbit2.Left < -200 Then
                lblwinner.Text = "The Top Rabbit Wins!!!"
                picRabbit.Left = 307
                PicRabbit2.Left = 307
                lbltopwinner.Text = "Winner"
                With lbltopscore
                    .Text += 1

                End With
                Timer1.Enabled = False
            End If
            ' Either win disables the timer, so the count goes back to 4 for the next countdown
            ' click.
            If Not Timer1.Enabled Then intremaining = 4
        End If
    End Sub

    Private Sub btnCountDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountDown.Click
        ' Starts the ticks, clears the winner marks and puts both rabbits on the 573 start line,
        ' away from the 307 spot where a finished race leaves them.
        Timer1.Enabled = True
        lbltopwinner.Text = ""
        lblbottomwinner.Text = ""

        picRabbit.Left = 573
        PicRabbit2.Left = 573

    End Sub

    ''' <summary>
    ''' ValidateChildren pushes pending control edits into the binding. EndEdit then commits the
    ''' current row to the DataSet before Update writes it. A failure only shows a message, and the
    ''' changes stay in the DataSet.
    ''' </summary>
    Private Sub Save()
        Try
            Me.ValidateChildren()
            Me.InvoicesBindingSource.EndEdit()
            Me.InvoicesTableAdapter.Update(Me.InvoiceDataSet.Invoices)
            ' Under Mono the bound label doesn't follow the number that Update reads back.
            lblInvNum.DataBindings("Text").ReadValue()
        Catch ex As Exception
            MessageBox.Show("Error" + vbCrLf + ex.Message, "Connection Problem")
        End Try
    End Sub


    ''' <summary>
    ''' Under Mono the navigator's items act without validating the box being edited, so its edit
    ''' would be lost on moving; ItemClicked comes first there.
    ''' </summary>
    Private Sub InvoicesBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles InvoicesBindingNavigator.ItemClicked
        Me.ValidateChildren()
    End Sub

    Private Sub InvoicesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoicesBindingNavigatorSaveItem.Click
        Save()
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs)
        ViewAll.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same save steps as Save, but e.Cancel is never set, so the form closes even when the answer
    ''' is No or the save fails.
    ''' </summary>
    Private Sub InvoiceProgram_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim Reponse As DialogResult
        Reponse = MessageBox.Show("Do you want to save?", "Save", MessageBoxButtons.YesNo)
        If Reponse = DialogResult.Yes Then
            Try
                Me.ValidateChildren()
                Me.InvoicesBindingSource.EndEdit()
                Me.InvoicesTableAdapter.Update(Me.InvoiceDataSet.Invoices)
            Catch ex As Exception
                MessageBox.Show("Error" + vbCrLf + ex.Message, "Connection Problem")
            End Try
        End If
    End Sub

    Private Sub lblInvNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInvNum.TextChanged
        ' The invoice number changes as the bindings show another record, so the newly shown price
        ' is redrawn as currency, e.g. 10 as $10.00.
        txtPrice.Text = FormatCurrency(txtPrice.Text)
    End Sub

    ''' <summary>
    ''' The new row is added and shown first, so the defaults land in the new record.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        InvoicesBindingSource.AddNew()
        Resets()
    End Sub

    Private Sub InvoicesBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Recomputes the subtotal, tax and total from the quantity and price of the invoice now
        ' shown.
        Calc()
    End Sub

    ''' <summary>
    ''' Unlike the .NET Framework's, Mono's currency manager stays where it was when an invoice is
    ''' added, and raises no PositionChanged when the next invoice takes a deleted one's place.
    ''' </summary>
    Private Sub InvoicesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            ' Moving to the new row raises PositionChanged, which runs Calc for it.
            InvoicesBindingSource.Position = e.NewIndex
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted Then
            Calc()
        End If
    End Sub

    ''' <summary>
    ''' Like the .NET Framework's binding, and unlike Mono's, an empty box gives DBNull and currency
    ''' text such as "$10.00", which Calc writes into txtPrice, gives a Decimal.
    ''' </summary>
    Private Sub Binding_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Only string values bound to non-string columns are changed. Text columns keep empty
        ' strings, and desired types other than Decimal pass on unchanged to the binding's own
        ' parsing.
        If TypeOf e.Value Is String AndAlso e.DesiredType IsNot GetType(String) Then
            If e.Value = "" Then
                e.Value = DBNull.Value
            ElseIf e.DesiredType Is GetType(Decimal) Then
                e.Value = CDec(e.Value)
            End If
        End If
    End Sub

    Private Sub chkTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTax.Click
        ' Clicking the box reruns Calc, which adds 7% of the subtotal when checked and zero when
        ' not.
        Calc()
    End Sub

    Private Sub SingleReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleReportsToolStripMenuItem.Click
        ' Shows the single-invoice report modally; the editor waits until it closes.
        ViewOne.ShowDialog()
    End Sub

    Private Sub AllReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllReportsToolStripMenuItem.Click
        ViewAll.ShowDialog()
    End Sub

End Class
