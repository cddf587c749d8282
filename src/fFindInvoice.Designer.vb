<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fFindInvoice
    Inherits stt.fBase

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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonExport = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxStatus = New System.Windows.Forms.ComboBox
        Me.MaskedTextBoxInvoiceNr = New System.Windows.Forms.MaskedTextBox
        Me.ButtonFind = New System.Windows.Forms.Button
        Me.ComboBoxCustomer = New System.Windows.Forms.ComboBox
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMain = New stt.dsMain
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePickerTo = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerFrom = New System.Windows.Forms.DateTimePicker
        Me.CheckBoxDateRange = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridViewInvoices = New stt.ucDataGridView
        Me.InvoiceidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.InvoicenrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoicedtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DuedtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PurchaseorderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.totalNoTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.is_paid = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Isshowtax1DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Tax1nameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax1percDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Isshowtax2DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Tax2nameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax2percDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerTableAdapter = New stt.dsMainTableAdapters.customerTableAdapter
        Me.InvoiceTableAdapter = New stt.dsMainTableAdapters.invoiceTableAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox1.SuspendLayout()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ButtonExport)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBoxStatus)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBoxInvoiceNr)
        Me.GroupBox1.Controls.Add(Me.ButtonFind)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCustomer)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerTo)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerFrom)
        Me.GroupBox1.Controls.Add(Me.CheckBoxDateRange)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(933, 45)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'ButtonExport
        '
        Me.ButtonExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExport.Enabled = False
        Me.ButtonExport.Location = New System.Drawing.Point(852, 14)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExport.TabIndex = 2
        Me.ButtonExport.Text = "Export"
        Me.ButtonExport.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(640, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Status"
        '
        'ComboBoxStatus
        '
        Me.ComboBoxStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStatus.FormattingEnabled = True
        Me.ComboBoxStatus.Items.AddRange(New Object() {"Not Paid", "Paid", "All"})
        Me.ComboBoxStatus.Location = New System.Drawing.Point(683, 14)
        Me.ComboBoxStatus.Name = "ComboBoxStatus"
        Me.ComboBoxStatus.Size = New System.Drawing.Size(67, 21)
        Me.ComboBoxStatus.TabIndex = 60
        '
        'MaskedTextBoxInvoiceNr
        '
        Me.MaskedTextBoxInvoiceNr.AsciiOnly = True
        Me.MaskedTextBoxInvoiceNr.BeepOnError = True
        Me.MaskedTextBoxInvoiceNr.HidePromptOnLeave = True
        Me.MaskedTextBoxInvoiceNr.Location = New System.Drawing.Point(65, 16)
        Me.MaskedTextBoxInvoiceNr.Mask = "0000000000"
        Me.MaskedTextBoxInvoiceNr.Name = "MaskedTextBoxInvoiceNr"
        Me.MaskedTextBoxInvoiceNr.Size = New System.Drawing.Size(98, 20)
        Me.MaskedTextBoxInvoiceNr.TabIndex = 59
        Me.MaskedTextBoxInvoiceNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxInvoiceNr.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'ButtonFind
        '
        Me.ButtonFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFind.Location = New System.Drawing.Point(771, 14)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFind.TabIndex = 7
        Me.ButtonFind.Text = "Find"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'ComboBoxCustomer
        '
        Me.ComboBoxCustomer.DataSource = Me.CustomerBindingSource
        Me.ComboBoxCustomer.DisplayMember = "name"
        Me.ComboBoxCustomer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCustomer.FormattingEnabled = True
        Me.ComboBoxCustomer.Location = New System.Drawing.Point(228, 15)
        Me.ComboBoxCustomer.Name = "ComboBoxCustomer"
        Me.ComboBoxCustomer.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxCustomer.TabIndex = 6
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "customer"
        Me.CustomerBindingSource.DataSource = Me.DsMain
        '
        'DsMain
        '
        Me.DsMain.DataSetName = "dsMain"
        Me.DsMain.Locale = New System.Globalization.CultureInfo("es-AR")
        Me.DsMain.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(172, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Customer"
        '
        'DateTimePickerTo
        '
        Me.DateTimePickerTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerTo.Location = New System.Drawing.Point(538, 15)
        Me.DateTimePickerTo.Name = "DateTimePickerTo"
        Me.DateTimePickerTo.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePickerTo.TabIndex = 4
        '
        'DateTimePickerFrom
        '
        Me.DateTimePickerFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerFrom.Location = New System.Drawing.Point(445, 15)
        Me.DateTimePickerFrom.Name = "DateTimePickerFrom"
        Me.DateTimePickerFrom.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePickerFrom.TabIndex = 3
        '
        'CheckBoxDateRange
        '
        Me.CheckBoxDateRange.AutoSize = True
        Me.CheckBoxDateRange.Location = New System.Drawing.Point(355, 18)
        Me.CheckBoxDateRange.Name = "CheckBoxDateRange"
        Me.CheckBoxDateRange.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxDateRange.Size = New System.Drawing.Size(84, 17)
        Me.CheckBoxDateRange.TabIndex = 2
        Me.CheckBoxDateRange.Text = "Date Range"
        Me.CheckBoxDateRange.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Invoice #"
        '
        'DataGridViewInvoices
        '
        Me.DataGridViewInvoices.AllowUserToAddRows = False
        Me.DataGridViewInvoices.AllowUserToDeleteRows = False
        Me.DataGridViewInvoices.AllowUserToResizeRows = False
        Me.DataGridViewInvoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewInvoices.AutoGenerateColumns = False
        Me.DataGridViewInvoices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewInvoices.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceidDataGridViewTextBoxColumn, Me.CustidDataGridViewTextBoxColumn, Me.InvoicenrDataGridViewTextBoxColumn, Me.InvoicedtDataGridViewTextBoxColumn, Me.DuedtDataGridViewTextBoxColumn, Me.PurchaseorderDataGridViewTextBoxColumn, Me.totalNoTax, Me.Total, Me.is_paid, Me.NotesDataGridViewTextBoxColumn, Me.Isshowtax1DataGridViewCheckBoxColumn, Me.Tax1nameDataGridViewTextBoxColumn, Me.Tax1percDataGridViewTextBoxColumn, Me.Isshowtax2DataGridViewCheckBoxColumn, Me.Tax2nameDataGridViewTextBoxColumn, Me.Tax2percDataGridViewTextBoxColumn})
        Me.DataGridViewInvoices.DataSource = Me.InvoiceBindingSource
        Me.DataGridViewInvoices.Location = New System.Drawing.Point(12, 63)
        Me.DataGridViewInvoices.MultiSelect = False
        Me.DataGridViewInvoices.Name = "DataGridViewInvoices"
        Me.DataGridViewInvoices.ReadOnly = True
        Me.DataGridViewInvoices.RowHeadersVisible = False
        Me.DataGridViewInvoices.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewInvoices.Size = New System.Drawing.Size(933, 356)
        Me.DataGridViewInvoices.TabIndex = 1
        '
        'InvoiceidDataGridViewTextBoxColumn
        '
        Me.InvoiceidDataGridViewTextBoxColumn.DataPropertyName = "invoice_id"
        Me.InvoiceidDataGridViewTextBoxColumn.HeaderText = "invoice_id"
        Me.InvoiceidDataGridViewTextBoxColumn.Name = "InvoiceidDataGridViewTextBoxColumn"
        Me.InvoiceidDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvoiceidDataGridViewTextBoxColumn.Visible = False
        '
        'CustidDataGridViewTextBoxColumn
        '
        Me.CustidDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.CustidDataGridViewTextBoxColumn.DataPropertyName = "cust_id"
        Me.CustidDataGridViewTextBoxColumn.DataSource = Me.CustomerBindingSource
        Me.CustidDataGridViewTextBoxColumn.DisplayMember = "name"
        Me.CustidDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.CustidDataGridViewTextBoxColumn.HeaderText = "Customer"
        Me.CustidDataGridViewTextBoxColumn.Name = "CustidDataGridViewTextBoxColumn"
        Me.CustidDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustidDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustidDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CustidDataGridViewTextBoxColumn.ValueMember = "cust_id"
        Me.CustidDataGridViewTextBoxColumn.Width = 5
        '
        'InvoicenrDataGridViewTextBoxColumn
        '
        Me.InvoicenrDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.InvoicenrDataGridViewTextBoxColumn.DataPropertyName = "invoice_nr"
        Me.InvoicenrDataGridViewTextBoxColumn.HeaderText = "Invoice Nr"
        Me.InvoicenrDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.InvoicenrDataGridViewTextBoxColumn.Name = "InvoicenrDataGridViewTextBoxColumn"
        Me.InvoicenrDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvoicenrDataGridViewTextBoxColumn.Width = 80
        '
        'InvoicedtDataGridViewTextBoxColumn
        '
        Me.InvoicedtDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.InvoicedtDataGridViewTextBoxColumn.DataPropertyName = "invoice_dt"
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.InvoicedtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.InvoicedtDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.InvoicedtDataGridViewTextBoxColumn.Name = "InvoicedtDataGridViewTextBoxColumn"
        Me.InvoicedtDataGridViewTextBoxColumn.ReadOnly = True
        Me.InvoicedtDataGridViewTextBoxColumn.Width = 55
        '
        'DuedtDataGridViewTextBoxColumn
        '
        Me.DuedtDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DuedtDataGridViewTextBoxColumn.DataPropertyName = "due_dt"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DuedtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.DuedtDataGridViewTextBoxColumn.HeaderText = "Due"
        Me.DuedtDataGridViewTextBoxColumn.Name = "DuedtDataGridViewTextBoxColumn"
        Me.DuedtDataGridViewTextBoxColumn.ReadOnly = True
        Me.DuedtDataGridViewTextBoxColumn.Width = 52
        '
        'PurchaseorderDataGridViewTextBoxColumn
        '
        Me.PurchaseorderDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PurchaseorderDataGridViewTextBoxColumn.DataPropertyName = "purchase_order"
        Me.PurchaseorderDataGridViewTextBoxColumn.HeaderText = "PO"
        Me.PurchaseorderDataGridViewTextBoxColumn.Name = "PurchaseorderDataGridViewTextBoxColumn"
        Me.PurchaseorderDataGridViewTextBoxColumn.ReadOnly = True
        Me.PurchaseorderDataGridViewTextBoxColumn.Width = 47
        '
        'totalNoTax
        '
        Me.totalNoTax.DataPropertyName = "totalNoTax"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.totalNoTax.DefaultCellStyle = DataGridViewCellStyle7
        Me.totalNoTax.HeaderText = "Total"
        Me.totalNoTax.Name = "totalNoTax"
        Me.totalNoTax.ReadOnly = True
        '
        'Total
        '
        Me.Total.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Total.DataPropertyName = "total"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Total.DefaultCellStyle = DataGridViewCellStyle8
        Me.Total.HeaderText = "Total With Tax"
        Me.Total.Name = "Total"
        Me.Total.ReadOnly = True
        Me.Total.Width = 102
        '
        'is_paid
        '
        Me.is_paid.DataPropertyName = "is_paid"
        Me.is_paid.HeaderText = "Paid"
        Me.is_paid.Name = "is_paid"
        Me.is_paid.ReadOnly = True
        Me.is_paid.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.is_paid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.is_paid.TrueValue = "true"
        Me.is_paid.Width = 50
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "notes"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        Me.NotesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Isshowtax1DataGridViewCheckBoxColumn
        '
        Me.Isshowtax1DataGridViewCheckBoxColumn.DataPropertyName = "is_show_tax1"
        Me.Isshowtax1DataGridViewCheckBoxColumn.HeaderText = "is_show_tax1"
        Me.Isshowtax1DataGridViewCheckBoxColumn.Name = "Isshowtax1DataGridViewCheckBoxColumn"
        Me.Isshowtax1DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Isshowtax1DataGridViewCheckBoxColumn.Visible = False
        '
        'Tax1nameDataGridViewTextBoxColumn
        '
        Me.Tax1nameDataGridViewTextBoxColumn.DataPropertyName = "tax1_name"
        Me.Tax1nameDataGridViewTextBoxColumn.HeaderText = "tax1_name"
        Me.Tax1nameDataGridViewTextBoxColumn.Name = "Tax1nameDataGridViewTextBoxColumn"
        Me.Tax1nameDataGridViewTextBoxColumn.ReadOnly = True
        Me.Tax1nameDataGridViewTextBoxColumn.Visible = False
        '
        'Tax1percDataGridViewTextBoxColumn
        '
        Me.Tax1percDataGridViewTextBoxColumn.DataPropertyName = "tax1_perc"
        Me.Tax1percDataGridViewTextBoxColumn.HeaderText = "tax1_perc"
        Me.Tax1percDataGridViewTextBoxColumn.Name = "Tax1percDataGridViewTextBoxColumn"
        Me.Tax1percDataGridViewTextBoxColumn.ReadOnly = True
        Me.Tax1percDataGridViewTextBoxColumn.Visible = False
        '
        'Isshowtax2DataGridViewCheckBoxColumn
        '
        Me.Isshowtax2DataGridViewCheckBoxColumn.DataPropertyName = "is_show_tax2"
        Me.Isshowtax2DataGridViewCheckBoxColumn.HeaderText = "is_show_tax2"
        Me.Isshowtax2DataGridViewCheckBoxColumn.Name = "Isshowtax2DataGridViewCheckBoxColumn"
        Me.Isshowtax2DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Isshowtax2DataGridViewCheckBoxColumn.Visible = False
        '
        'Tax2nameDataGridViewTextBoxColumn
        '
        Me.Tax2nameDataGridViewTextBoxColumn.DataPropertyName = "tax2_name"
        Me.Tax2nameDataGridViewTextBoxColumn.HeaderText = "tax2_name"
        Me.Tax2nameDataGridViewTextBoxColumn.Name = "Tax2nameDataGridViewTextBoxColumn"
        Me.Tax2nameDataGridViewTextBoxColumn.ReadOnly = True
        Me.Tax2nameDataGridViewTextBoxColumn.Visible = False
        '
        'Tax2percDataGridViewTextBoxColumn
        '
        Me.Tax2percDataGridViewTextBoxColumn.DataPropertyName = "tax2_perc"
        Me.Tax2percDataGridViewTextBoxColumn.HeaderText = "tax2_perc"
        Me.Tax2percDataGridViewTextBoxColumn.Name = "Tax2percDataGridViewTextBoxColumn"
        Me.Tax2percDataGridViewTextBoxColumn.ReadOnly = True
        Me.Tax2percDataGridViewTextBoxColumn.Visible = False
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "invoice"
        Me.InvoiceBindingSource.DataSource = Me.DsMain
        Me.InvoiceBindingSource.Sort = ""
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.CheckFileExists = False
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'fFindInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(957, 431)
        Me.Controls.Add(Me.DataGridViewInvoices)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fFindInvoice"
        Me.Text = "Find Invoice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

        Me.CustomerBindingSource.Sort = "name"
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents ComboBoxCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBoxDateRange As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewInvoices As stt.ucDataGridView
    Friend WithEvents MaskedTextBoxInvoiceNr As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DsMain As stt.dsMain
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As stt.dsMainTableAdapters.customerTableAdapter
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As stt.dsMainTableAdapters.invoiceTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStatus As System.Windows.Forms.ComboBox
    Friend WithEvents InvoiceidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents InvoicenrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoicedtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DuedtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchaseorderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalNoTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents is_paid As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Isshowtax1DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Tax1nameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax1percDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Isshowtax2DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Tax2nameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax2percDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
