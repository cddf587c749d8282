Imports System.Reflection

Public Class ReportTests

    ''' <summary>
    ''' Points the program at a copy of the stt.db the build makes from stt.sql, upgraded by
    ''' cSystemCheck as at a first start, and returns its connection (mGlobal is not visible to the
    ''' tests, so through reflection; gConnection is WithEvents, so a property).
    ''' </summary>
    Private Shared Function UseFreshDb() As SQLite.SQLiteConnection
        Dim g As Type = GetType(cLicense).Assembly.GetType("stt.mGlobal")
        Dim dbFile As String = IO.Path.GetTempFileName()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stt.db"), dbFile, True)
        Dim conn As PropertyInfo = g.GetProperty("gConnection", BindingFlags.NonPublic Or BindingFlags.Static)
        If conn.GetValue(Nothing) IsNot Nothing Then CType(conn.GetValue(Nothing), SQLite.SQLiteConnection).Close()
        conn.SetValue(Nothing, Nothing)
        g.GetField("gDBFile").SetValue(Nothing, dbFile)
        Dim db = CType(g.GetMethod("gGetConn").Invoke(Nothing, Nothing), SQLite.SQLiteConnection)
        Dim check As New cSystemCheck()
        Return db
    End Function

    ' Job 16: the invoice print window loads a saved invoice and Save as PDF writes its lines.
    <Fact>
    Public Sub ExportReportAsPDF_WritesTheInvoiceLines()
        Dim db = UseFreshDb()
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
            cmd.Parameters.AddWithValue("@price", 40.25)
            cmd.ExecuteNonQuery()
        End Using

        Dim form As New fInvoicer2Print
        form.SetInvoiceId(invoiceId)
        GetType(fInvoicer2Print).GetMethod("fInvoicer2Print_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
        Dim viewer = GetType(fInvoicer2Print).GetProperty("ReportViewerInvoice", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
        Dim pdfFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "stt-invoice-test.pdf")

        Call New cExportData().ExportReportAsPDF(viewer.LocalReport, pdfFile)

        Dim pdf As String = IO.File.ReadAllText(pdfFile, Text.Encoding.GetEncoding(1252))
        form.Dispose()
        Assert.StartsWith("%PDF-", pdf)
        Assert.Contains("Logo design", pdf)
        Assert.Contains("80.50", pdf)
    End Sub

End Class
