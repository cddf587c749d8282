Imports System.IO

Public Class ExportTests

    ' The export window starts on "(All)" customers; the CSV has a line per day and task.
    <Fact>
    Public Sub ExportActivity_WritesALinePerDayAndTask()
        AddActivity(StartProgram())
        Dim form As New fExportActivity
        form.Show()
        Dim custId As Long = CLng(form.ComboBoxCustomer.SelectedValue)
        form.Close()
        Dim csv As String = Path.GetTempFileName()
        File.Delete(csv)

        UpdaterTests.CloseNextMessageBox()
        Assert.True(New cExportData().ExportActivity(csv, custId, cExportData.TimeFormat.TimerFraction, New Date(2024, 1, 1), New Date(2024, 1, 31, 23, 59, 59)))

        Dim lines As String() = File.ReadAllLines(csv)
        Assert.Equal(-1L, custId)
        Assert.Equal(3, lines.Length)
        Assert.Contains(",1,Acme,1,Site,1,Design: Layout,", lines(1))
        Assert.EndsWith(",Per hour,01:30:00", lines(1))
        Assert.Contains(",2,Globex,2,App,2,Design: Backend,", lines(2))
    End Sub

    ' Find by customer and dates, export the list, and open the found invoice in the invoicer.
    ' The list names the customer (Mono's plain combo box cell showed its id).
    <Fact>
    Public Sub FindInvoice_ExportsTheFoundInvoiceAndTheInvoicerShowsIt()
        Dim db = AddActivity(StartProgram())
        Global.stt.My.MySettings.Default.fDontShowMsg2 = True
        Dim find As New fFindInvoice
        find.Show()
        find.CustomerBindingSource.Position = find.CustomerBindingSource.Find("cust_id", 1L)
        find.CheckBoxDateRange.Checked = True
        find.DateTimePickerFrom.Value = New Date(2024, 1, 1)
        find.DateTimePickerTo.Value = New Date(2024, 1, 31)
        UpdaterTests.CloseNextMessageBox()
        find.ButtonFind.PerformClick()
        Dim csv As String = Path.GetTempFileName()
        File.Delete(csv)
        Assert.True(New cExportData().ExportInvoiceDataTable(find.DsMain.invoice, csv))
        Dim invoiceId As Long = find.DsMain.invoice(0).invoice_id
        Dim customer As Object = find.DataGridViewInvoices.Rows(0).Cells("CustidDataGridViewTextBoxColumn").FormattedValue
        find.Close()
        ' As the double click does.
        Dim invoicer As New fInvoicer2
        invoicer.SelectedInvoiceId = invoiceId
        invoicer.Show()
        Dim shown As String = invoicer.MaskedTextBoxInvoiceNr.Text & " " & invoicer.TextBoxPO.Text & " " & invoicer.LabelTotal.Text
        invoicer.Close()

        Dim lines As String() = File.ReadAllLines(csv)
        Assert.Equal(2, lines.Length)
        Assert.StartsWith("1001,", lines(1))
        Assert.EndsWith(",PO-7,60,66,No,January", lines(1))
        Assert.StartsWith("1001", shown)
        Assert.Contains("PO-7", shown)
        Assert.Contains("66.00", shown)
        Assert.Equal("Acme", customer)
    End Sub

    ' The first customer picked is the one exported. The "(All)" row was left uncommitted,
    ' so the first pick committed it and the sort moved it above the pick.
    <Fact>
    Public Sub ExportActivity_FirstCustomerPickedIsExported()
        AddActivity(StartProgram())
        Dim form As New fExportActivity
        form.Show()
        form.ComboBoxCustomer.SelectedIndex = form.ComboBoxCustomer.FindStringExact("Globex")
        Dim custId As Long = CLng(form.ComboBoxCustomer.SelectedValue)
        form.Close()
        Assert.Equal(2L, custId)
    End Sub

End Class
