Public Class fFindInvoice

    Private Sub fFindInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InvoiceTableAdapter.Connection = gGetConn()
        CustomerTableAdapter.Connection = gGetConn()

        CustomerTableAdapter.FillActiveOnly(DsMain.customer)

        Dim r As dsMain.customerRow
        ' Adds an "(All)" entry after the fill with cust_id -1; Find passes that id as the
        ' customer filter like any other customer.
        r = DsMain.customer.AddcustomerRow("(All)", "", "", "", "", "", "", "", 1)
        r.cust_id = -1

        ComboBoxCustomer.SelectedIndex = 0
        ' The index goes straight to the query, so the item order matters: 0 Not Paid, 1 Paid, 2
        ' All (the default).
        ComboBoxStatus.SelectedIndex = 2

        ToogleDates()

        OpenFileDialog1.Filter = "CSV Files (*.csv)| *.csv"
        OpenFileDialog1.FileName = ""
    End Sub

    Private Sub Find()
        Dim CustId As Long
        Dim InvoiceNr As Long

        CustId = CType(CustomerBindingSource.Current, DataRowView).Item("cust_id")
        ' The mask admits only digits, so the text is empty or numeric; empty becomes -1. Up to
        ' ten digits can exceed Integer, hence Long.
        InvoiceNr = IIf(MaskedTextBoxInvoiceNr.Text = "", -1, MaskedTextBoxInvoiceNr.Text)
        ' Both dates are always sent; the checkbox flag says whether they apply.
        InvoiceTableAdapter.FillByFindInvoice(DsMain.invoice, InvoiceNr, CustId, DateTimePickerFrom.Value, DateTimePickerTo.Value, CheckBoxDateRange.Checked, ComboBoxStatus.SelectedIndex)

        If DsMain.invoice.Count <= 0 Then
            MsgBox("No invoices were found for the selected criteria", MsgBoxStyle.Information)
            ButtonExport.Enabled = False
        Else
            ButtonExport.Enabled = True
        End If
    End Sub

    Private Sub ToogleDates()
        Dim b As Boolean = CheckBoxDateRange.Checked

        DateTimePickerFrom.Enabled = b
        DateTimePickerTo.Enabled = b
    End Sub

    Private Sub CheckBoxDateRange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDateRange.CheckedChanged
        ToogleDates()
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        Find()
    End Sub

    Private Sub DataGridViewInvoices_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewInvoices.DoubleClick
        If InvoiceBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        Dim invId As Long
        ' The id is read before the invoicer opens and this window closes.
        invId = CType(InvoiceBindingSource.Current, DataRowView).Item("invoice_id")

        fInvoicer2.SelectedInvoiceId = invId
        ' Opened from the invoicer's Find, that invoicer loads the invoice once this window has
        ' closed; disposed inside its own ShowDialog, it left the main window disabled under Mono.
        If Not fInvoicer2.Visible Then
            fInvoicer2.ShowDialog()
        End If
        ' Closed once the grid's double-click has returned: Mono's grid still uses itself after
        ' this handler, and a window disposed inside it leaves the main window disabled.
        BeginInvoke(New MethodInvoker(AddressOf Close))
    End Sub

    Private Sub Export()
        Dim ei As New cExportData

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            If ei.ExportInvoiceDataTable(DsMain.invoice, OpenFileDialog1.FileName) Then
                gRun(OpenFileDialog1.FileName)
            End If
        End If

    End Sub

    Private Sub fFindInvoice_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Export()
    End Sub
End Class
