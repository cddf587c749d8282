Imports System.Reflection

Public Class ReportTests

    ' The invoice print window loads a saved invoice and Save as PDF writes its lines.
    <Fact>
    Public Sub ExportReportAsPDF_WritesTheInvoiceLines()
        Dim db = StartProgram()
        Using cmd As New SQLite.SQLiteCommand("insert into invoice (cust_id, invoice_nr, invoice_dt, due_dt) values (@cust, @nr, @dt, @dt)", db)
            cmd.Parameters.AddWithValue("@cust", 1)
            cmd.Parameters.AddWithValue("@nr", 7)
            cmd.Parameters.AddWithValue("@dt", New Date(2024, 3, 1))
            cmd.ExecuteNonQuery()
        End Using
        Dim invoiceId = CLng(New SQLite.SQLiteCommand("select max(invoice_id) from invoice", db).ExecuteScalar())
        Using cmd As New SQLite.SQLiteCommand("insert into invoice_detail (invoice_id, item_desc, qty, unit_price, order_nr) values (@inv, @desc, @qty, @price, 1)", db)
            cmd.Parameters.AddWithValue("@inv", invoiceId)
            cmd.Parameters.AddWithValue("@desc", "Logo design")
            cmd.Parameters.AddWithValue("@qty", 2)
            ' Two units at 40.25 give the 80.50 line amount that the last assertion looks for in
            ' the PDF.
            cmd.Parameters.AddWithValue("@price", 40.25)
            cmd.ExecuteNonQuery()
        End Using

        Dim form As New fInvoicer2Print
        form.SetInvoiceId(invoiceId)
        ' The form is never shown, so its non-public Load handler is called through reflection,
        ' with the form as sender, after SetInvoiceId.
        GetType(fInvoicer2Print).GetMethod("fInvoicer2Print_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
        ' The viewer is also read through a non-public property; GetValue returns Object, so
        ' LocalReport below is late-bound.
        Dim viewer = GetType(fInvoicer2Print).GetProperty("ReportViewerInvoice", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
        Dim pdfFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "stt-invoice-test.pdf")

        Call New cExportData().ExportReportAsPDF(viewer.LocalReport, pdfFile)

        ' Code page 1252 reads each byte as one character, so the PDF's plain text can be searched
        ' as a string.
        Dim pdf As String = IO.File.ReadAllText(pdfFile, Text.Encoding.GetEncoding(1252))
        form.Dispose()
        Assert.StartsWith("%PDF-", pdf)
        Assert.Contains("Logo design", pdf)
        ' The line amount appears only in the report, because the invoice_detail row holds just
        ' the quantity and the unit price.
        Assert.Contains("80.50", pdf)
    End Sub

End Class
