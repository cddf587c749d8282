<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInvoicer2Print
    Inherits fBase

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMain = New stt.dsMain
        Me.invoice_detailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.app_configBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AppconfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.App_configTableAdapter = New stt.dsMainTableAdapters.app_configTableAdapter
        Me.InvoiceTableAdapter = New stt.dsMainTableAdapters.invoiceTableAdapter
        Me.InvoicedetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Invoice_detailTableAdapter = New stt.dsMainTableAdapters.invoice_detailTableAdapter
        Me.ReportViewerInvoice = New Microsoft.Reporting.WinForms.ReportViewer
        Me.CustomerTableAdapter = New stt.dsMainTableAdapters.customerTableAdapter
        Me.ButtonCompaniInfo = New System.Windows.Forms.Button
        Me.ButtonCustomerData = New System.Windows.Forms.Button
        Me.ButtonTranslate = New System.Windows.Forms.Button
        Me.ButtonSavePDF = New System.Windows.Forms.Button
        Me.SaveFileDialogPDF = New System.Windows.Forms.SaveFileDialog
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.invoice_detailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.app_configBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppconfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "invoice"
        Me.InvoiceBindingSource.DataSource = Me.DsMain
        '
        'DsMain
        '
        Me.DsMain.DataSetName = "dsMain"
        Me.DsMain.Locale = New System.Globalization.CultureInfo("es-AR")
        Me.DsMain.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'invoice_detailBindingSource
        '
        Me.invoice_detailBindingSource.DataMember = "invoice_detail"
        Me.invoice_detailBindingSource.DataSource = Me.DsMain
        '
        'app_configBindingSource
        '
        Me.app_configBindingSource.DataMember = "app_config"
        Me.app_configBindingSource.DataSource = Me.DsMain
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "customer"
        Me.CustomerBindingSource.DataSource = Me.DsMain
        '
        'AppconfigBindingSource
        '
        Me.AppconfigBindingSource.DataMember = "app_config"
        Me.AppconfigBindingSource.DataSource = Me.DsMain
        '
        'App_configTableAdapter
        '
        Me.App_configTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'InvoicedetailBindingSource
        '
        Me.InvoicedetailBindingSource.DataMember = "invoice_detail"
        Me.InvoicedetailBindingSource.DataSource = Me.DsMain
        Me.InvoicedetailBindingSource.Sort = ""
        '
        'Invoice_detailTableAdapter
        '
        Me.Invoice_detailTableAdapter.ClearBeforeFill = True
        '
        'ReportViewerInvoice
        '
        Me.ReportViewerInvoice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsMain_invoice"
        ReportDataSource1.Value = Me.InvoiceBindingSource
        ReportDataSource2.Name = "dsMain_invoice_detail"
        ReportDataSource2.Value = Me.invoice_detailBindingSource
        ReportDataSource3.Name = "dsMain_app_config"
        ReportDataSource3.Value = Me.app_configBindingSource
        ReportDataSource4.Name = "dsMain_customer"
        ReportDataSource4.Value = Me.CustomerBindingSource
        Me.ReportViewerInvoice.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerInvoice.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewerInvoice.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewerInvoice.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewerInvoice.LocalReport.ReportEmbeddedResource = "stt.rInvoice2.rdlc"
        Me.ReportViewerInvoice.Location = New System.Drawing.Point(12, 41)
        Me.ReportViewerInvoice.Name = "ReportViewerInvoice"
        Me.ReportViewerInvoice.ShowBackButton = False
        Me.ReportViewerInvoice.ShowDocumentMapButton = False
        Me.ReportViewerInvoice.ShowExportButton = False
        Me.ReportViewerInvoice.ShowFindControls = False
        Me.ReportViewerInvoice.ShowPromptAreaButton = False
        Me.ReportViewerInvoice.ShowRefreshButton = False
        Me.ReportViewerInvoice.ShowStopButton = False
        Me.ReportViewerInvoice.Size = New System.Drawing.Size(650, 377)
        Me.ReportViewerInvoice.TabIndex = 0
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'ButtonCompaniInfo
        '
        Me.ButtonCompaniInfo.Location = New System.Drawing.Point(12, 12)
        Me.ButtonCompaniInfo.Name = "ButtonCompaniInfo"
        Me.ButtonCompaniInfo.Size = New System.Drawing.Size(170, 23)
        Me.ButtonCompaniInfo.TabIndex = 1
        Me.ButtonCompaniInfo.Text = "My Company Info and Logo..."
        Me.ButtonCompaniInfo.UseVisualStyleBackColor = True
        '
        'ButtonCustomerData
        '
        Me.ButtonCustomerData.Location = New System.Drawing.Point(188, 12)
        Me.ButtonCustomerData.Name = "ButtonCustomerData"
        Me.ButtonCustomerData.Size = New System.Drawing.Size(101, 23)
        Me.ButtonCustomerData.TabIndex = 2
        Me.ButtonCustomerData.Text = "Customer Data..."
        Me.ButtonCustomerData.UseVisualStyleBackColor = True
        '
        'ButtonTranslate
        '
        Me.ButtonTranslate.Location = New System.Drawing.Point(295, 12)
        Me.ButtonTranslate.Name = "ButtonTranslate"
        Me.ButtonTranslate.Size = New System.Drawing.Size(104, 23)
        Me.ButtonTranslate.TabIndex = 3
        Me.ButtonTranslate.Text = "Translate Fields..."
        Me.ButtonTranslate.UseVisualStyleBackColor = True
        '
        'ButtonSavePDF
        '
        Me.ButtonSavePDF.Location = New System.Drawing.Point(405, 12)
        Me.ButtonSavePDF.Name = "ButtonSavePDF"
        Me.ButtonSavePDF.Size = New System.Drawing.Size(95, 23)
        Me.ButtonSavePDF.TabIndex = 4
        Me.ButtonSavePDF.Text = "Save As PDF..."
        Me.ButtonSavePDF.UseVisualStyleBackColor = True
        '
        'SaveFileDialogPDF
        '
        Me.SaveFileDialogPDF.Filter = "PDF Files|*.pdf"
        Me.SaveFileDialogPDF.InitialDirectory = My.MySettings.Default.fInvoicerSavePDFInitialDir
        '
        'fInvoicer2Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(673, 431)
        Me.Controls.Add(Me.ButtonSavePDF)
        Me.Controls.Add(Me.ButtonTranslate)
        Me.Controls.Add(Me.ButtonCustomerData)
        Me.Controls.Add(Me.ButtonCompaniInfo)
        Me.Controls.Add(Me.ReportViewerInvoice)
        Me.Name = "fInvoicer2Print"
        Me.Text = "Preview & Print Invoice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.invoice_detailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.app_configBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppconfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsMain As stt.dsMain
    Friend WithEvents AppconfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents App_configTableAdapter As stt.dsMainTableAdapters.app_configTableAdapter
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As stt.dsMainTableAdapters.invoiceTableAdapter
    Friend WithEvents InvoicedetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_detailTableAdapter As stt.dsMainTableAdapters.invoice_detailTableAdapter
    Friend WithEvents ReportViewerInvoice As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As stt.dsMainTableAdapters.customerTableAdapter
    Friend WithEvents invoice_detailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents app_configBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonCompaniInfo As System.Windows.Forms.Button
    Friend WithEvents ButtonCustomerData As System.Windows.Forms.Button
    Friend WithEvents ButtonTranslate As System.Windows.Forms.Button
    Friend WithEvents ButtonSavePDF As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialogPDF As SaveFileDialog
End Class
