Imports System.Drawing
Imports System.IO

''' <summary>
''' Each test opens the invoice window on a fresh database and checks field contents, totals and
''' prompts as the user moves, types, saves and closes. In every case checked here, the expected tax
''' is 7% of the subtotal and is added to give the total.
''' </summary>
Public Class InvoiceWindowTests

    ''' <summary>
    ''' Types into a box and leaves it, as a user does with the Tab key.
    ''' </summary>
    Private Shared Sub Enter(ByVal box As Control, ByVal text As String, ByVal [next] As Control)
        ' Moving focus away after typing runs the box's leave-time checks and total updates as the
        ' Tab key would. Setting Text alone would not run them.
        box.Focus()
        box.Text = text
        [next].Focus()
    End Sub

    Private Shared Sub AssertTotals(ByVal window As InvoiceProgram, ByVal subtotal As String, ByVal tax As String, ByVal total As String)
        ' The three labels are compared as one array, so a failure shows every value at once.
        Assert.Equal({subtotal, tax, total}, {window.lblSubtotalCalc.Text, window.lbltaxcalc.Text, window.lblTotalCalc.Text})
    End Sub

    <Fact>
    Sub LoadShowsTheFirstStoredInvoiceWithTotalsAndToday()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' The first seeded invoice is number 1 because it was the first row inserted into the
        ' empty table. Its price is shown as currency, not as the stored number.
        Assert.Equal({"1", "Ann", "Lee", "12345678", "Brake pads", "3", "$10.00"}, {window.lblInvNum.Text, window.txtFirstName.Text, window.txtLastName.Text, window.txtPartNumber.Text, window.txtDescription.Text, window.txtQuantity.Text, window.txtPrice.Text})
        Assert.True(window.chkTax.Checked)
        Assert.Equal(#1/2/2026#, window.DTPInvoiceDate.Value)
        ' 3 × $10.00 = $30.00; taxed at 7% that gives $2.10, for a total of $32.10.
        AssertTotals(window, "$30.00", "$2.10", "$32.10")
        ' The status strip shows today's date in the same form that CStr gives for the current
        ' culture.
        Assert.Equal(CStr(Today), window.ToolStripStatusDate.Text)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub BothNavigatorsBrowseAndRecomputeTheTotals()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' The two navigators (names with and without the 1 suffix) move through the same records,
        ' and each move recomputes the totals. The second invoice is 2 × $50.00 = $100.00 with its
        ' tax box clear, so its tax is $0.00.
        window.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Bob", window.txtFirstName.Text)
        AssertTotals(window, "$100.00", "$0.00", "$100.00")
        window.BindingNavigatorMovePreviousItem1.PerformClick()
        Assert.Equal("Ann", window.txtFirstName.Text)
        AssertTotals(window, "$30.00", "$2.10", "$32.10")
        window.BindingNavigatorMoveLastItem1.PerformClick()
        Assert.Equal("Bob", window.txtFirstName.Text)
        window.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("$32.10", window.lblTotalCalc.Text)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub MovingKeepsTheEditOfTheBoxStillBeingTyped()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        window.txtFirstName.Focus()
        window.txtFirstName.Text = "Anne"
        ' A mouse click on a navigator item raises ItemClicked, then the item's Click.
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window.InvoicesBindingNavigator, {New ToolStripItemClickedEventArgs(window.BindingNavigatorMoveNextItem)})
        window.BindingNavigatorMoveNextItem.PerformClick()
        window.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal("Anne", window.txtFirstName.Text)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub QuantityAndPriceGiveSubtotalTaxAndTotalAsCurrency()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' 4 × $10.00 gives $40.00, $2.80 and $42.80. Then a price of 20 gives 4 × $20.00 = $80.00,
        ' $5.60 and $85.60, and the price box is reformatted to $20.00 when it is left.
        Enter(window.txtQuantity, "4", window.txtPrice)
        AssertTotals(window, "$40.00", "$2.80", "$42.80")
        Enter(window.txtPrice, "20", window.txtQuantity)
        AssertTotals(window, "$80.00", "$5.60", "$85.60")
        Assert.Equal("$20.00", window.txtPrice.Text)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub QuantityAndPriceRefuseNonNumbersAndQueryPricesOver1000()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        window.txtQuantity.Focus()
        ' Leaving a quantity that is not a number must show one box captioned Data Entry Error and
        ' keep the focus in the quantity box.
        window.txtQuantity.Text = "four"
        Assert.Equal({"Data Entry Error"}, Captions(DialogResult.OK, AddressOf window.txtPrice.Focus))
        Assert.Same(window.txtQuantity, window.ActiveControl)
        Enter(window.txtQuantity, "2", window.txtPrice)
        ' A price over 1000 raises an Out of Range question. Answering Yes keeps the focus on the
        ' price and leaves the totals at 2 × $10.00. Answering No on the next leave accepts the
        ' price: 2 × 1500 = $3,000.00, tax $210.00, total $3,210.00.
        window.txtPrice.Text = "1500"
        Assert.Equal({"Out of Range"}, Captions(DialogResult.Yes, AddressOf window.txtDescription.Focus))
        Assert.Same(window.txtPrice, window.ActiveControl)
        AssertTotals(window, "$20.00", "$1.40", "$21.40")
        Assert.Equal({"Out of Range"}, Captions(DialogResult.No, AddressOf window.txtDescription.Focus))
        AssertTotals(window, "$3,000.00", "$210.00", "$3,210.00")
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub AddTaxMakesTaxAndTotalFollowTheBox()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' Raising Click through OnClick flips the check box as a user's click does. Clearing it
        ' drops the tax to $0.00, and checking it again restores the tax.
        Raise(window.chkTax, "OnClick")
        AssertTotals(window, "$30.00", "$0.00", "$30.00")
        Raise(window.chkTax, "OnClick")
        AssertTotals(window, "$30.00", "$2.10", "$32.10")
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub PlusAddsAnInvoiceWithTheDefaultsAndXDeletesOne()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' The new row is at position 2, the third row counting from zero. It shows blank names, a
        ' zero quantity and a $0.00 price. The first row stays Unchanged, so adding does not touch
        ' the stored invoices.
        window.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal(2, window.InvoicesBindingSource.Position)
        Assert.Equal({"", "", "0", "$0.00"}, {window.txtFirstName.Text, window.txtLastName.Text, window.txtQuantity.Text, window.txtPrice.Text})
        AssertTotals(window, "$0.00", "$0.00", "$0.00")
        Assert.Equal("Ann", window.InvoiceDataSet.Invoices(0).CustomerFirstName)
        Assert.Equal(DataRowState.Unchanged, window.InvoiceDataSet.Invoices(0).RowState)
        ' The first delete removes the new row. The delete on the second navigator then removes
        ' the first invoice, leaving the second one current with its totals.
        window.BindingNavigatorDeleteItem.PerformClick()
        window.BindingNavigatorMoveFirstItem.PerformClick()
        window.BindingNavigatorDeleteItem1.PerformClick()
        Assert.Equal(1, window.InvoicesBindingSource.Count)
        Assert.Equal({"Bob", "$50.00"}, {window.txtFirstName.Text, window.txtPrice.Text})
        AssertTotals(window, "$100.00", "$0.00", "$100.00")
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub ResetPutsTheBoxesBackToTheirDefaults()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        window.btnReset.PerformClick()
        Assert.Equal({"", "", "", "", "0", "$0.00"}, {window.txtFirstName.Text, window.txtAddress.Text, window.txtPartNumber.Text, window.txtDescription.Text, window.txtQuantity.Text, window.txtPrice.Text})
        AssertTotals(window, "$0.00", "$0.00", "$0.00")
        Assert.Same(window.txtFirstName, window.ActiveControl)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub SaveWritesAdditionsEditsAndDeletions()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' One edit, one deletion and one addition (4 at $25) are saved together. An empty caption
        ' list means the save showed no message box.
        Enter(window.txtFirstName, "Anne", window.txtLastName)
        window.BindingNavigatorMoveNextItem.PerformClick()
        window.BindingNavigatorDeleteItem.PerformClick()
        window.BindingNavigatorAddNewItem.PerformClick()
        Enter(window.txtFirstName, "Cy", window.txtLastName)
        Enter(window.txtQuantity, "4", window.txtPrice)
        window.txtPrice.Text = "25"
        Assert.Empty(Captions(DialogResult.OK, AddressOf window.SaveToolStripMenuItem.PerformClick))
        Dim stored As invoiceDataSet.InvoicesDataTable = StoredInvoices()
        Assert.Equal(2, stored.Count)
        Assert.Equal("Anne", stored(0).CustomerFirstName)
        ' The added invoice gets number 3, not the deleted invoice's 2. The insert's
        ' last_insert_rowid select writes that number back into the row, which is why the label
        ' shows 3.
        Assert.Equal({"3", "Cy", "4", "25"}, {CStr(stored(1).InvoiceNumber), stored(1).CustomerFirstName, CStr(stored(1).Quantity), CStr(stored(1).Price)})
        Assert.Equal("3", window.lblInvNum.Text)

        ' A second change is saved through the navigator's save button, which must also write to
        ' the database.
        Enter(window.txtDescription, "Wipers", window.txtQuantity)
        Assert.Empty(Captions(DialogResult.OK, AddressOf window.InvoicesBindingNavigatorSaveItem.PerformClick))
        Assert.Equal("Wipers", StoredInvoices()(1).Description)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub SaveFailureSaysConnectionProblem()
        Dim folder As String = SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' Deleting the database file after loading makes the later save fail. The save must report
        ' this with a single Connection Problem box.
        File.Delete(Path.Combine(folder, "invoice.db"))
        window.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal({"Connection Problem"}, Captions(DialogResult.OK, AddressOf window.SaveToolStripMenuItem.PerformClick))
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub ClosingAsksToSaveAndSavesOnYes()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        window.txtFirstName.Focus()
        window.txtFirstName.Text = "Anne"
        ' Answering Yes to the Save question on close writes the typed edit. The window is already
        ' closed, so CloseWithoutSaving is not called.
        Assert.Equal({"Save"}, Captions(DialogResult.Yes, AddressOf window.Close))
        Assert.False(window.Visible)
        Assert.Equal("Anne", StoredInvoices()(0).CustomerFirstName)
    End Sub

    <Fact>
    Sub HintsShowInTheStatusStripAndClearOnLeave()
        NewDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        window.txtPartNumber.Focus()
        ' Focusing a box with a hint shows it in the status strip, and focusing a box without one
        ' clears it. The link's hover and leave have no public trigger, so Raise calls them.
        Assert.Equal("Enter the Part Number without the number sign.", window.ToolStripStatusTTip.Text)
        window.txtDescription.Focus()
        Assert.Equal("Enter a short description of the service to be performed", window.ToolStripStatusTTip.Text)
        window.txtLastName.Focus()
        Assert.Equal("", window.ToolStripStatusTTip.Text)
        Raise(window.LinkJalneNia, "OnMouseHover")
        Assert.Equal("Takes you to http://www.jalnenia.example", window.ToolStripStatusTTip.Text)
        Raise(window.LinkJalneNia, "OnMouseLeave")
        Assert.Equal("", window.ToolStripStatusTTip.Text)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub ColourAndFontMenuChangeTheLabelsAndThePage()
        NewDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' The dialog's colour or font is preset, and Answering closes it with OK, so the menu
        ' handler applies the preset value. Text colour reaches the labels and the check box;
        ' background colour reaches the entry page.
        window.ColorDialog.Color = Color.Red
        Answering(DialogResult.OK, AddressOf window.TextToolStripMenuItem.PerformClick)
        Assert.Equal(Color.Red.ToArgb, window.lblFirstname.ForeColor.ToArgb)
        Assert.Equal(Color.Red.ToArgb, window.chkTax.ForeColor.ToArgb)
        window.ColorDialog1.Color = Color.Blue
        Answering(DialogResult.OK, AddressOf window.BackgroundToolStripMenuItem.PerformClick)
        Assert.Equal(Color.Blue.ToArgb, window.MainEntry.BackColor.ToArgb)
        window.FontDialog.Font = New Font("Serif", 14)
        Answering(DialogResult.OK, AddressOf window.FontToolStripMenuItem.PerformClick)
        Assert.Equal(14, window.lblTotal.Font.Size)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub CalendarShowsTheCurrentInvoicesDate()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' The calendar selects the current invoice's date. A new row's date is today, and the
        ' position and count read 3 of 3.
        window.TabControl.SelectedTab = window.Calendar
        Assert.Equal(#1/2/2026#, window.MonthCalendar1.SelectionStart)
        window.BindingNavigatorMoveNextItem1.PerformClick()
        Assert.Equal(#2/3/2026#, window.MonthCalendar1.SelectionStart)
        window.BindingNavigatorAddNewItem1.PerformClick()
        Assert.Equal({"3", "of 3"}, {window.BindingNavigatorPositionItem1.Text, window.BindingNavigatorCountItem1.Text})
        Assert.Equal(Today, window.MonthCalendar1.SelectionStart)
        window.BindingNavigatorMoveFirstItem1.PerformClick()
        Assert.Equal(#1/2/2026#, window.MonthCalendar1.SelectionStart)
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub RabbitRaceCountsDownRunsAndScoresTheWinner()
        NewDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        window.TabControl.SelectedTab = window.TabPage1
        window.btnCountDown.PerformClick()
        Dim counts As New List(Of String)
        Dim finish As Date = Now.AddSeconds(30)
        ' Messages are pumped for up to 30 seconds until a winner is named. Each distinct count
        ' text is recorded, and the counts must be READY, SET and GO!!! in that order. Exactly one
        ' rabbit must score 1 and be labelled Winner, and Timer1 must stop.
        Do While window.lblwinner.Text = "" And Now < finish
            Application.DoEvents()
            If Not counts.Contains(window.lblCount.Text) Then counts.Add(window.lblCount.Text)
        Loop
        Assert.Equal({"READY", "SET", "GO!!!"}, counts)
        Assert.Contains(window.lblwinner.Text, {"The Top Rabbit Wins!!!", "The Bottom Rabbit Wins!!!"})
        Assert.Equal(1, CInt(window.lbltopscore.Text) + CInt(window.lblbottomscore.Text))
        Assert.Equal("Winner", window.lbltopwinner.Text & window.lblbottomwinner.Text)
        Assert.False(window.Timer1.Enabled)
        CloseWithoutSaving(window)
    End Sub

End Class
