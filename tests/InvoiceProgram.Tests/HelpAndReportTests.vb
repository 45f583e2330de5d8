Imports System.IO

''' <summary>
''' Each test opens the invoice window on a fresh copy of the database, drives a Help or Reports
''' item, and closes the window through CloseWithoutSaving so that the close-time prompt is answered
''' No and nothing is written back.
''' </summary>
Public Class HelpAndReportTests

    <Fact>
    Sub ViewReadMeStartsNotepadOnTheReadmeBesideTheProgram()
        NewDatabase()
        Dim bin As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(bin)
        Dim shown As String = Path.Combine(bin, "shown.txt")
        ' The fake notepad is a shell script that copies its first argument to shown.txt. Putting
        ' its folder first on PATH makes the program's process start run this script, so the test
        ' can compare the file the menu item passed.
        File.WriteAllText(Path.Combine(bin, "notepad"), "#!/bin/sh" & vbLf & "cp ""$1"" '" & shown & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "notepad")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", bin & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        ' The expected text is read from readme.txt by a relative path, so the current directory
        ' must be the folder the program runs from.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        window.ViewReadMeToolStripMenuItem.PerformClick()
        Dim finish As Date = Now.AddSeconds(10)
        ' The script runs in its own process, so the test polls every 100 ms for up to 10 seconds.
        ' If shown.txt never appears, the ReadAllText below throws instead of the test hanging.
        Do Until File.Exists(shown) Or Now > finish
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal(File.ReadAllText("readme.txt"), File.ReadAllText(shown))
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub OnlineHelpTabShowsItsBrowser()
        NewDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        window.TabControl.SelectedTab = window.OnlineHelp
        ' Pumping messages lets the tab change take effect before the browser's visibility is
        ' checked.
        Application.DoEvents()
        Assert.True(window.WebBrowser1.Visible)
        CloseWithoutSaving(window)
    End Sub

    Private Shared Function ShownNames(ByVal view As Form) As String()
        ' Single throws unless the report form holds exactly one viewer and that viewer holds
        ' exactly one grid. The names come back in grid row order.
        Dim grid As DataGridView = view.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer).Single().Controls.OfType(Of DataGridView).Single()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells("CustomerFirstName").Value)).ToArray()
    End Function

    <Fact>
    Sub SingleReportsShowsTheStoredInvoices()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        ' The report form is shown as a dialog, so Answering closes it with OK and returns it.
        ' Single checks that exactly one dialog opened.
        Dim view As ViewOne = Answering(DialogResult.OK, AddressOf window.SingleReportsToolStripMenuItem.PerformClick).Single()
        Assert.Equal({"Ann", "Bob"}, ShownNames(view))
        CloseWithoutSaving(window)
    End Sub

    <Fact>
    Sub AllReportsShowsEveryStoredInvoice()
        SeededDatabase()
        Dim window As InvoiceProgram = OpenInvoiceWindow()
        Dim view As ViewAll = Answering(DialogResult.OK, AddressOf window.AllReportsToolStripMenuItem.PerformClick).Single()
        Assert.Equal("Report View - All Reports", view.Text)
        Assert.Equal({"Ann", "Bob"}, ShownNames(view))
        CloseWithoutSaving(window)
    End Sub

End Class
