''' <summary>
''' Shows one invoice as a report with a ReportViewer and can export it to PDF. Callers first pass
''' the invoice id through SetInvoiceId. On load, RefreshInvoice points each table adapter at the
''' connection from gGetConn, fills the app_config, invoice, invoice_detail and customer tables for
''' that id, sets the page-label parameters and redraws the report. The company, customer and
''' translation buttons each open a modal dialog and then call RefreshInvoice again, so edits made
''' there appear in the report.
''' </summary>
Public Class fInvoicer2Print
    ''' <summary>
    ''' The value -1 means no invoice was chosen, and RefreshInvoice then closes the form.
    ''' </summary>
    Private mInvoiceId As Long = -1

    Private Sub fInvoicer2Print_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        App_configTableAdapter.Connection = gGetConn()
        InvoiceTableAdapter.Connection = gGetConn()
        Invoice_detailTableAdapter.Connection = gGetConn()
        CustomerTableAdapter.Connection = gGetConn()

        RefreshInvoice()
    End Sub
    Private Sub RefreshInvoice()
        ' If SetInvoiceId was not called before the form loaded, the id is still -1 and nothing is
        ' filled.
        If (mInvoiceId = -1) Then
            MsgBox("Error reading invoice id. Please, try again", MsgBoxStyle.Critical)
            Me.Close()
            Return
        End If

        App_configTableAdapter.Fill(DsMain.app_config)
        InvoiceTableAdapter.FillByInvoiceId(DsMain.invoice, mInvoiceId)
        Invoice_detailTableAdapter.FillByInvoiceId(DsMain.invoice_detail, mInvoiceId)


        ' Each of the three tables needs at least one row, so an invoice with no detail lines
        ' closes the form.
        If (DsMain.app_config.Count <= 0 Or DsMain.invoice.Count <= 0 Or DsMain.invoice_detail.Count <= 0) Then
            MsgBox("The invoice information could not be found. Plase try again.", MsgBoxStyle.Critical)
            Me.Close()
            Return
        End If

        Const concRpTrPage As String = "rp_tr_page"
        Const concRpTrPageOf As String = "rp_tr_pageof"
        Const concCustId As String = "cust_id"


        Dim lViewCurrentInvoice As DataRowView = CType(Me.InvoiceBindingSource.Current(), DataRowView)

        ' The customer is looked up from the cust_id of the current invoice row, so this must run
        ' after the invoice table is filled.
        CustomerTableAdapter.FillByCustId(DsMain.customer, CType(lViewCurrentInvoice.Item(concCustId), Long))

        Dim ReportParameter(0 To 1) As Microsoft.Reporting.WinForms.ReportParameter

        ' The report's page labels come from two columns of the current app_config row, sent as
        ' the rp_tr_page and rp_tr_pageof parameters.
        ReportParameter(0) = New Microsoft.Reporting.WinForms.ReportParameter(concRpTrPage, CType(CType(app_configBindingSource.Current(), DataRowView).Item("trans_inv_invoice_page"), String))
        ReportParameter(1) = New Microsoft.Reporting.WinForms.ReportParameter(concRpTrPageOf, CType(CType(app_configBindingSource.Current(), DataRowView).Item("trans_inv_invoice_pageof"), String))

        Me.ReportViewerInvoice.LocalReport.SetParameters(ReportParameter)
        Me.ReportViewerInvoice.RefreshReport()
    End Sub

    Private Sub SaveAsPDF()
        Dim ewde As New cExportData

        Try
            If Me.SaveFileDialogPDF.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' A failure while deleting the old file or while exporting shows the same message.
                If IO.File.Exists(Me.SaveFileDialogPDF.FileName) Then IO.File.Delete(Me.SaveFileDialogPDF.FileName)

                ewde.ExportReportAsPDF(ReportViewerInvoice.LocalReport, Me.SaveFileDialogPDF.FileName)
            End If
        Catch ex As Exception
            MsgBox("The file could not be saved.", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Call this before showing the form, because the Load handler reads the id.
    ''' </summary>
    Public Sub SetInvoiceId(ByVal id As Long)
        mInvoiceId = id
    End Sub

    Private Sub fInvoicer2Print_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub ButtonCompaniInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCompaniInfo.Click
        fMyCompany.ShowDialog()
        RefreshInvoice()
    End Sub

    Private Sub ButtonCustomerData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCustomerData.Click
        fCustomers.ShowDialog()
        RefreshInvoice()
    End Sub

    Private Sub ButtonTranslate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTranslate.Click
        fInvoiceTranslate2.ShowDialog()
        RefreshInvoice()
    End Sub

    Private Sub ButtonSavePDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSavePDF.Click
        SaveAsPDF()
    End Sub
End Class
