<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInvoicer2
    Inherits stt.fBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ComboBoxCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxProject As System.Windows.Forms.ComboBox
    Friend WithEvents UcComboBoxDateRange1 As stt.ucComboBoxDateRange
    Friend WithEvents DateTimePickerFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonShowActivity As System.Windows.Forms.Button
    Friend WithEvents DataGridViewInvoiceDetails As stt.ucDataGridView
    Friend WithEvents TextBoxNotes As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanelTasks As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ButtonAddActivty As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ComboBoxCustomer = New System.Windows.Forms.ComboBox
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMain = New stt.dsMain
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxProject = New System.Windows.Forms.ComboBox
        Me.ProjectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UcComboBoxDateRange1 = New stt.ucComboBoxDateRange
        Me.DateTimePickerFrom = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerTo = New System.Windows.Forms.DateTimePicker
        Me.ButtonShowActivity = New System.Windows.Forms.Button
        Me.DataGridViewInvoiceDetails = New stt.ucDataGridView
        Me.InvoicedetailidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.from_dt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.to_dt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoiceidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrdernrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tasktypereferenceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLinkedItem = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ItemdescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitpriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvoicedetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBoxNotes = New System.Windows.Forms.TextBox
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FlowLayoutPanelTasks = New System.Windows.Forms.FlowLayoutPanel
        Me.ButtonAddActivty = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelCustomerInfo = New System.Windows.Forms.Label
        Me.DateTimePickerInvoiceDate = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Invoice = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxPO = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBoxTerms = New System.Windows.Forms.ComboBox
        Me.NumericUpDownTax1 = New System.Windows.Forms.NumericUpDown
        Me.TextBoxTax1 = New System.Windows.Forms.TextBox
        Me.CheckBoxTax1 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabelTax1 = New System.Windows.Forms.Label
        Me.LabelTax2 = New System.Windows.Forms.Label
        Me.NumericUpDownTax2 = New System.Windows.Forms.NumericUpDown
        Me.TextBoxTax2 = New System.Windows.Forms.TextBox
        Me.CheckBoxTax2 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.ButtonAddEmpty = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBoxIncludeDailyTime = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ButtonRemove = New System.Windows.Forms.Button
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonFind = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.CheckBoxPaid = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelSubTotal = New System.Windows.Forms.Label
        Me.ButtonRemoveItem = New System.Windows.Forms.Button
        Me.MaskedTextBoxInvoiceNr = New System.Windows.Forms.MaskedTextBox
        Me.ButtonUp = New System.Windows.Forms.Button
        Me.ButtonDown = New System.Windows.Forms.Button
        Me.CustomerTableAdapter = New stt.dsMainTableAdapters.customerTableAdapter
        Me.ProjectTableAdapter = New stt.dsMainTableAdapters.projectTableAdapter
        Me.Invoice_detailTableAdapter = New stt.dsMainTableAdapters.invoice_detailTableAdapter
        Me.InvoiceTableAdapter = New stt.dsMainTableAdapters.invoiceTableAdapter
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewInvoiceDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTax2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBoxCustomer
        '
        Me.ComboBoxCustomer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxCustomer.DataSource = Me.CustomerBindingSource
        Me.ComboBoxCustomer.DisplayMember = "name"
        Me.ComboBoxCustomer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCustomer.FormattingEnabled = True
        Me.ComboBoxCustomer.Location = New System.Drawing.Point(66, 20)
        Me.ComboBoxCustomer.Name = "ComboBoxCustomer"
        Me.ComboBoxCustomer.Size = New System.Drawing.Size(186, 21)
        Me.ComboBoxCustomer.TabIndex = 0
        Me.ComboBoxCustomer.ValueMember = "cust_id"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Customer"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Project"
        '
        'ComboBoxProject
        '
        Me.ComboBoxProject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxProject.DataSource = Me.ProjectBindingSource
        Me.ComboBoxProject.DisplayMember = "name"
        Me.ComboBoxProject.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxProject.FormattingEnabled = True
        Me.ComboBoxProject.Location = New System.Drawing.Point(66, 47)
        Me.ComboBoxProject.Name = "ComboBoxProject"
        Me.ComboBoxProject.Size = New System.Drawing.Size(186, 21)
        Me.ComboBoxProject.TabIndex = 2
        Me.ComboBoxProject.ValueMember = "project_id"
        '
        'ProjectBindingSource
        '
        Me.ProjectBindingSource.DataMember = "project"
        Me.ProjectBindingSource.DataSource = Me.DsMain
        '
        'UcComboBoxDateRange1
        '
        Me.UcComboBoxDateRange1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcComboBoxDateRange1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBoxDateRange1.FormattingEnabled = True
        Me.UcComboBoxDateRange1.Location = New System.Drawing.Point(6, 19)
        Me.UcComboBoxDateRange1.Name = "UcComboBoxDateRange1"
        Me.UcComboBoxDateRange1.Size = New System.Drawing.Size(234, 21)
        Me.UcComboBoxDateRange1.TabIndex = 6
        '
        'DateTimePickerFrom
        '
        Me.DateTimePickerFrom.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePickerFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerFrom.Location = New System.Drawing.Point(42, 46)
        Me.DateTimePickerFrom.Name = "DateTimePickerFrom"
        Me.DateTimePickerFrom.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerFrom.TabIndex = 7
        '
        'DateTimePickerTo
        '
        Me.DateTimePickerTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerTo.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePickerTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerTo.Location = New System.Drawing.Point(155, 46)
        Me.DateTimePickerTo.Name = "DateTimePickerTo"
        Me.DateTimePickerTo.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerTo.TabIndex = 8
        '
        'ButtonShowActivity
        '
        Me.ButtonShowActivity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonShowActivity.Location = New System.Drawing.Point(6, 177)
        Me.ButtonShowActivity.Name = "ButtonShowActivity"
        Me.ButtonShowActivity.Size = New System.Drawing.Size(246, 24)
        Me.ButtonShowActivity.TabIndex = 9
        Me.ButtonShowActivity.Text = "Show Activity (not linked to invoices)"
        Me.ButtonShowActivity.UseVisualStyleBackColor = True
        '
        'DataGridViewInvoiceDetails
        '
        Me.DataGridViewInvoiceDetails.AllowUserToAddRows = False
        Me.DataGridViewInvoiceDetails.AllowUserToDeleteRows = False
        Me.DataGridViewInvoiceDetails.AllowUserToResizeRows = False
        Me.DataGridViewInvoiceDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridViewInvoiceDetails.AutoGenerateColumns = False
        Me.DataGridViewInvoiceDetails.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridViewInvoiceDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewInvoiceDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoicedetailidDataGridViewTextBoxColumn, Me.from_dt, Me.to_dt, Me.InvoiceidDataGridViewTextBoxColumn, Me.OrdernrDataGridViewTextBoxColumn, Me.tasktypereferenceDataGridViewTextBoxColumn, Me.ColumnLinkedItem, Me.ItemdescDataGridViewTextBoxColumn, Me.QtyDataGridViewTextBoxColumn, Me.UnitpriceDataGridViewTextBoxColumn, Me.ColumnTotal})
        Me.DataGridViewInvoiceDetails.DataSource = Me.InvoicedetailBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewInvoiceDetails.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewInvoiceDetails.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridViewInvoiceDetails.Location = New System.Drawing.Point(10, 188)
        Me.DataGridViewInvoiceDetails.MultiSelect = False
        Me.DataGridViewInvoiceDetails.Name = "DataGridViewInvoiceDetails"
        Me.DataGridViewInvoiceDetails.RowHeadersVisible = False
        Me.DataGridViewInvoiceDetails.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewInvoiceDetails.RowTemplate.Height = 30
        Me.DataGridViewInvoiceDetails.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewInvoiceDetails.Size = New System.Drawing.Size(639, 209)
        Me.DataGridViewInvoiceDetails.TabIndex = 11
        '
        'InvoicedetailidDataGridViewTextBoxColumn
        '
        Me.InvoicedetailidDataGridViewTextBoxColumn.DataPropertyName = "invoice_detail_id"
        Me.InvoicedetailidDataGridViewTextBoxColumn.HeaderText = "invoice_detail_id"
        Me.InvoicedetailidDataGridViewTextBoxColumn.Name = "InvoicedetailidDataGridViewTextBoxColumn"
        Me.InvoicedetailidDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.InvoicedetailidDataGridViewTextBoxColumn.Visible = False
        '
        'from_dt
        '
        Me.from_dt.DataPropertyName = "from_dt"
        Me.from_dt.HeaderText = "from_dt"
        Me.from_dt.Name = "from_dt"
        Me.from_dt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.from_dt.Visible = False
        '
        'to_dt
        '
        Me.to_dt.DataPropertyName = "to_dt"
        Me.to_dt.HeaderText = "to_dt"
        Me.to_dt.Name = "to_dt"
        Me.to_dt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.to_dt.Visible = False
        '
        'InvoiceidDataGridViewTextBoxColumn
        '
        Me.InvoiceidDataGridViewTextBoxColumn.DataPropertyName = "invoice_id"
        Me.InvoiceidDataGridViewTextBoxColumn.HeaderText = "invoice_id"
        Me.InvoiceidDataGridViewTextBoxColumn.Name = "InvoiceidDataGridViewTextBoxColumn"
        Me.InvoiceidDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.InvoiceidDataGridViewTextBoxColumn.Visible = False
        '
        'OrdernrDataGridViewTextBoxColumn
        '
        Me.OrdernrDataGridViewTextBoxColumn.DataPropertyName = "order_nr"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.OrdernrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.OrdernrDataGridViewTextBoxColumn.HeaderText = "order_nr"
        Me.OrdernrDataGridViewTextBoxColumn.Name = "OrdernrDataGridViewTextBoxColumn"
        Me.OrdernrDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.OrdernrDataGridViewTextBoxColumn.Visible = False
        '
        'tasktypereferenceDataGridViewTextBoxColumn
        '
        Me.tasktypereferenceDataGridViewTextBoxColumn.DataPropertyName = "ref_project_task_id"
        Me.tasktypereferenceDataGridViewTextBoxColumn.HeaderText = "Task Ref"
        Me.tasktypereferenceDataGridViewTextBoxColumn.Name = "tasktypereferenceDataGridViewTextBoxColumn"
        Me.tasktypereferenceDataGridViewTextBoxColumn.ReadOnly = True
        Me.tasktypereferenceDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.tasktypereferenceDataGridViewTextBoxColumn.Visible = False
        '
        'ColumnLinkedItem
        '
        Me.ColumnLinkedItem.DataPropertyName = "ref_project_task_id"
        Me.ColumnLinkedItem.HeaderText = "Linked Item"
        Me.ColumnLinkedItem.Name = "ColumnLinkedItem"
        Me.ColumnLinkedItem.ReadOnly = True
        Me.ColumnLinkedItem.Width = 50
        '
        'ItemdescDataGridViewTextBoxColumn
        '
        Me.ItemdescDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ItemdescDataGridViewTextBoxColumn.DataPropertyName = "item_desc"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemdescDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ItemdescDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.ItemdescDataGridViewTextBoxColumn.Name = "ItemdescDataGridViewTextBoxColumn"
        Me.ItemdescDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'QtyDataGridViewTextBoxColumn
        '
        Me.QtyDataGridViewTextBoxColumn.DataPropertyName = "qty"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.QtyDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.QtyDataGridViewTextBoxColumn.HeaderText = "Quantity"
        Me.QtyDataGridViewTextBoxColumn.MaxInputLength = 10
        Me.QtyDataGridViewTextBoxColumn.Name = "QtyDataGridViewTextBoxColumn"
        Me.QtyDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'UnitpriceDataGridViewTextBoxColumn
        '
        Me.UnitpriceDataGridViewTextBoxColumn.DataPropertyName = "unit_price"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        Me.UnitpriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.UnitpriceDataGridViewTextBoxColumn.HeaderText = "Unit Price"
        Me.UnitpriceDataGridViewTextBoxColumn.MaxInputLength = 15
        Me.UnitpriceDataGridViewTextBoxColumn.Name = "UnitpriceDataGridViewTextBoxColumn"
        Me.UnitpriceDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'ColumnTotal
        '
        Me.ColumnTotal.DataPropertyName = "total"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.ColumnTotal.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColumnTotal.HeaderText = "Total"
        Me.ColumnTotal.Name = "ColumnTotal"
        Me.ColumnTotal.ReadOnly = True
        Me.ColumnTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'InvoicedetailBindingSource
        '
        Me.InvoicedetailBindingSource.DataMember = "invoice_detail"
        Me.InvoicedetailBindingSource.DataSource = Me.DsMain
        '
        'TextBoxNotes
        '
        Me.TextBoxNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "notes", True))
        Me.TextBoxNotes.Location = New System.Drawing.Point(52, 406)
        Me.TextBoxNotes.Multiline = True
        Me.TextBoxNotes.Name = "TextBoxNotes"
        Me.TextBoxNotes.Size = New System.Drawing.Size(212, 75)
        Me.TextBoxNotes.TabIndex = 12
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "invoice"
        Me.InvoiceBindingSource.DataSource = Me.DsMain
        '
        'FlowLayoutPanelTasks
        '
        Me.FlowLayoutPanelTasks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelTasks.AutoScroll = True
        Me.FlowLayoutPanelTasks.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanelTasks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelTasks.Location = New System.Drawing.Point(7, 19)
        Me.FlowLayoutPanelTasks.Name = "FlowLayoutPanelTasks"
        Me.FlowLayoutPanelTasks.Size = New System.Drawing.Size(239, 271)
        Me.FlowLayoutPanelTasks.TabIndex = 13
        '
        'ButtonAddActivty
        '
        Me.ButtonAddActivty.BackgroundImage = My.Resources.Resources.clock_add
        Me.ButtonAddActivty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonAddActivty.Location = New System.Drawing.Point(130, 12)
        Me.ButtonAddActivty.Name = "ButtonAddActivty"
        Me.ButtonAddActivty.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAddActivty.TabIndex = 14
        Me.ButtonAddActivty.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.Label4.Location = New System.Drawing.Point(4, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 38)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Invoice"
        '
        'LabelCustomerInfo
        '
        Me.LabelCustomerInfo.Location = New System.Drawing.Point(8, 88)
        Me.LabelCustomerInfo.Name = "LabelCustomerInfo"
        Me.LabelCustomerInfo.Size = New System.Drawing.Size(156, 64)
        Me.LabelCustomerInfo.TabIndex = 16
        Me.LabelCustomerInfo.Text = "Customer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "street" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "state. 9999"
        '
        'DateTimePickerInvoiceDate
        '
        Me.DateTimePickerInvoiceDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerInvoiceDate.CustomFormat = ""
        Me.DateTimePickerInvoiceDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "invoice_dt", True))
        Me.DateTimePickerInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerInvoiceDate.Location = New System.Drawing.Point(453, 59)
        Me.DateTimePickerInvoiceDate.Name = "DateTimePickerInvoiceDate"
        Me.DateTimePickerInvoiceDate.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerInvoiceDate.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(453, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Date"
        '
        'Invoice
        '
        Me.Invoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Invoice.AutoSize = True
        Me.Invoice.Location = New System.Drawing.Point(548, 44)
        Me.Invoice.Name = "Invoice"
        Me.Invoice.Size = New System.Drawing.Size(44, 13)
        Me.Invoice.TabIndex = 20
        Me.Invoice.Text = "Number"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(453, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "PO"
        '
        'TextBoxPO
        '
        Me.TextBoxPO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "purchase_order", True))
        Me.TextBoxPO.Location = New System.Drawing.Point(453, 100)
        Me.TextBoxPO.Name = "TextBoxPO"
        Me.TextBoxPO.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxPO.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(548, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Terms"
        '
        'ComboBoxTerms
        '
        Me.ComboBoxTerms.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxTerms.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "fInvoicerTerms", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTerms.FormattingEnabled = True
        Me.ComboBoxTerms.Items.AddRange(New Object() {"Due on receipt", "30 Days", "45 Days", "60 Days", " "})
        Me.ComboBoxTerms.Location = New System.Drawing.Point(548, 99)
        Me.ComboBoxTerms.Name = "ComboBoxTerms"
        Me.ComboBoxTerms.Size = New System.Drawing.Size(101, 21)
        Me.ComboBoxTerms.TabIndex = 25
        Me.ComboBoxTerms.Text = My.MySettings.Default.fInvoicerTerms
        '
        'NumericUpDownTax1
        '
        Me.NumericUpDownTax1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTax1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "tax1_perc", True))
        Me.NumericUpDownTax1.DecimalPlaces = 2
        Me.NumericUpDownTax1.Location = New System.Drawing.Point(493, 437)
        Me.NumericUpDownTax1.Name = "NumericUpDownTax1"
        Me.NumericUpDownTax1.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownTax1.TabIndex = 32
        Me.NumericUpDownTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxTax1
        '
        Me.TextBoxTax1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTax1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "tax1_name", True))
        Me.TextBoxTax1.Location = New System.Drawing.Point(410, 437)
        Me.TextBoxTax1.Name = "TextBoxTax1"
        Me.TextBoxTax1.Size = New System.Drawing.Size(78, 20)
        Me.TextBoxTax1.TabIndex = 31
        '
        'CheckBoxTax1
        '
        Me.CheckBoxTax1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTax1.AutoSize = True
        Me.CheckBoxTax1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InvoiceBindingSource, "is_show_tax1", True))
        Me.CheckBoxTax1.Location = New System.Drawing.Point(289, 440)
        Me.CheckBoxTax1.Name = "CheckBoxTax1"
        Me.CheckBoxTax1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxTax1.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxTax1.TabIndex = 30
        Me.CheckBoxTax1.Text = "Add Tax 1"
        Me.CheckBoxTax1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(548, 441)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "%"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(367, 441)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Name:"
        '
        'LabelTax1
        '
        Me.LabelTax1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTax1.Location = New System.Drawing.Point(575, 440)
        Me.LabelTax1.Name = "LabelTax1"
        Me.LabelTax1.Size = New System.Drawing.Size(74, 13)
        Me.LabelTax1.TabIndex = 33
        Me.LabelTax1.Text = "Tax1"
        Me.LabelTax1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTax2
        '
        Me.LabelTax2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTax2.Location = New System.Drawing.Point(578, 467)
        Me.LabelTax2.Name = "LabelTax2"
        Me.LabelTax2.Size = New System.Drawing.Size(71, 13)
        Me.LabelTax2.TabIndex = 34
        Me.LabelTax2.Text = "Tax2"
        Me.LabelTax2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDownTax2
        '
        Me.NumericUpDownTax2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownTax2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "tax2_perc", True))
        Me.NumericUpDownTax2.DecimalPlaces = 2
        Me.NumericUpDownTax2.Location = New System.Drawing.Point(493, 463)
        Me.NumericUpDownTax2.Name = "NumericUpDownTax2"
        Me.NumericUpDownTax2.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownTax2.TabIndex = 39
        Me.NumericUpDownTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxTax2
        '
        Me.TextBoxTax2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTax2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "tax2_name", True))
        Me.TextBoxTax2.Location = New System.Drawing.Point(410, 464)
        Me.TextBoxTax2.Name = "TextBoxTax2"
        Me.TextBoxTax2.Size = New System.Drawing.Size(78, 20)
        Me.TextBoxTax2.TabIndex = 38
        '
        'CheckBoxTax2
        '
        Me.CheckBoxTax2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTax2.AutoSize = True
        Me.CheckBoxTax2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InvoiceBindingSource, "is_show_tax2", True))
        Me.CheckBoxTax2.Location = New System.Drawing.Point(289, 467)
        Me.CheckBoxTax2.Name = "CheckBoxTax2"
        Me.CheckBoxTax2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxTax2.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxTax2.TabIndex = 37
        Me.CheckBoxTax2.Text = "Add Tax 2"
        Me.CheckBoxTax2.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(548, 467)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "%"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(367, 468)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Name:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 409)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Notes:"
        '
        'LabelTotal
        '
        Me.LabelTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.Location = New System.Drawing.Point(568, 491)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(81, 22)
        Me.LabelTotal.TabIndex = 41
        Me.LabelTotal.Text = "Total"
        Me.LabelTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonAddEmpty
        '
        Me.ButtonAddEmpty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAddEmpty.BackgroundImage = My.Resources.Resources.add
        Me.ButtonAddEmpty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonAddEmpty.Location = New System.Drawing.Point(469, 147)
        Me.ButtonAddEmpty.Name = "ButtonAddEmpty"
        Me.ButtonAddEmpty.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAddEmpty.TabIndex = 44
        Me.ButtonAddEmpty.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrint.BackgroundImage = My.Resources.Resources.printer
        Me.ButtonPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonPrint.Location = New System.Drawing.Point(490, -1)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(30, 30)
        Me.ButtonPrint.TabIndex = 45
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.UcComboBoxDateRange1)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerFrom)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerTo)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(246, 78)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Activity Date Range"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(131, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 13)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "To"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "From"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel1MinSize = 272
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonHelp)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBoxPaid)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label16)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonAddEmpty)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelSubTotal)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonRemoveItem)
        Me.SplitContainer1.Panel2.Controls.Add(Me.MaskedTextBoxInvoiceNr)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonUp)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonDown)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewInvoiceDetails)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxNotes)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelCustomerInfo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DateTimePickerInvoiceDate)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelTotal)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Invoice)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxPO)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NumericUpDownTax2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxTax2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBoxTax2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ComboBoxTerms)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelTax2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBoxTax1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelTax1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxTax1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NumericUpDownTax1)
        Me.SplitContainer1.Size = New System.Drawing.Size(939, 532)
        Me.SplitContainer1.SplitterDistance = 272
        Me.SplitContainer1.TabIndex = 50
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.FlowLayoutPanelTasks)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 222)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(258, 300)
        Me.GroupBox3.TabIndex = 51
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Activity Not Linked To Any Invoice"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.ButtonShowActivity)
        Me.GroupBox2.Controls.Add(Me.ComboBoxProject)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ComboBoxCustomer)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(258, 210)
        Me.GroupBox2.TabIndex = 50
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Activity Filter"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.ButtonAddActivty)
        Me.GroupBox4.Controls.Add(Me.CheckBoxIncludeDailyTime)
        Me.GroupBox4.Location = New System.Drawing.Point(297, 135)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(166, 48)
        Me.GroupBox4.TabIndex = 69
        Me.GroupBox4.TabStop = False
        '
        'CheckBoxIncludeDailyTime
        '
        Me.CheckBoxIncludeDailyTime.AutoSize = True
        Me.CheckBoxIncludeDailyTime.Checked = My.MySettings.Default.fInvoicer2IncludeDays
        Me.CheckBoxIncludeDailyTime.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "fInvoicer2IncludeDays", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxIncludeDailyTime.Location = New System.Drawing.Point(15, 19)
        Me.CheckBoxIncludeDailyTime.Name = "CheckBoxIncludeDailyTime"
        Me.CheckBoxIncludeDailyTime.Size = New System.Drawing.Size(118, 17)
        Me.CheckBoxIncludeDailyTime.TabIndex = 68
        Me.CheckBoxIncludeDailyTime.Text = "Include Daily Hours"
        Me.CheckBoxIncludeDailyTime.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonSave)
        Me.Panel1.Controls.Add(Me.ButtonRemove)
        Me.Panel1.Controls.Add(Me.ButtonAdd)
        Me.Panel1.Controls.Add(Me.ButtonPrint)
        Me.Panel1.Controls.Add(Me.ButtonFind)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(653, 30)
        Me.Panel1.TabIndex = 67
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.BackgroundImage = My.Resources.Resources.Save
        Me.ButtonSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSave.Location = New System.Drawing.Point(607, -1)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(30, 30)
        Me.ButtonSave.TabIndex = 26
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonRemove
        '
        Me.ButtonRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRemove.BackgroundImage = My.Resources.Resources.remove
        Me.ButtonRemove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonRemove.Location = New System.Drawing.Point(574, -1)
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.Size = New System.Drawing.Size(30, 30)
        Me.ButtonRemove.TabIndex = 25
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAdd.BackgroundImage = My.Resources.Resources.add
        Me.ButtonAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonAdd.Location = New System.Drawing.Point(541, -1)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAdd.TabIndex = 24
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonFind
        '
        Me.ButtonFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFind.BackgroundImage = My.Resources.Resources.Find
        Me.ButtonFind.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonFind.Location = New System.Drawing.Point(456, -1)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(30, 30)
        Me.ButtonFind.TabIndex = 63
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonHelp.BackgroundImage = My.Resources.Resources.Help
        Me.ButtonHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonHelp.Location = New System.Drawing.Point(619, 147)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(30, 30)
        Me.ButtonHelp.TabIndex = 65
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'CheckBoxPaid
        '
        Me.CheckBoxPaid.AutoSize = True
        Me.CheckBoxPaid.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InvoiceBindingSource, "is_paid", True))
        Me.CheckBoxPaid.Location = New System.Drawing.Point(178, 155)
        Me.CheckBoxPaid.Name = "CheckBoxPaid"
        Me.CheckBoxPaid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxPaid.Size = New System.Drawing.Size(96, 17)
        Me.CheckBoxPaid.TabIndex = 64
        Me.CheckBoxPaid.Text = "Invoice Is Paid"
        Me.CheckBoxPaid.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(511, 491)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 22)
        Me.Label16.TabIndex = 62
        Me.Label16.Text = "Total"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(485, 409)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "Subtotal"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelSubTotal
        '
        Me.LabelSubTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSubTotal.Location = New System.Drawing.Point(571, 409)
        Me.LabelSubTotal.Name = "LabelSubTotal"
        Me.LabelSubTotal.Size = New System.Drawing.Size(74, 13)
        Me.LabelSubTotal.TabIndex = 60
        Me.LabelSubTotal.Text = "Subtotal"
        Me.LabelSubTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonRemoveItem
        '
        Me.ButtonRemoveItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRemoveItem.BackgroundImage = My.Resources.Resources.remove
        Me.ButtonRemoveItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonRemoveItem.Location = New System.Drawing.Point(503, 147)
        Me.ButtonRemoveItem.Name = "ButtonRemoveItem"
        Me.ButtonRemoveItem.Size = New System.Drawing.Size(30, 30)
        Me.ButtonRemoveItem.TabIndex = 59
        Me.ButtonRemoveItem.UseVisualStyleBackColor = True
        '
        'MaskedTextBoxInvoiceNr
        '
        Me.MaskedTextBoxInvoiceNr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTextBoxInvoiceNr.AsciiOnly = True
        Me.MaskedTextBoxInvoiceNr.BeepOnError = True
        Me.MaskedTextBoxInvoiceNr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "invoice_nr", True))
        Me.MaskedTextBoxInvoiceNr.HidePromptOnLeave = True
        Me.MaskedTextBoxInvoiceNr.Location = New System.Drawing.Point(548, 60)
        Me.MaskedTextBoxInvoiceNr.Mask = "0000000000"
        Me.MaskedTextBoxInvoiceNr.Name = "MaskedTextBoxInvoiceNr"
        Me.MaskedTextBoxInvoiceNr.Size = New System.Drawing.Size(101, 20)
        Me.MaskedTextBoxInvoiceNr.TabIndex = 58
        Me.MaskedTextBoxInvoiceNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaskedTextBoxInvoiceNr.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'ButtonUp
        '
        Me.ButtonUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUp.BackgroundImage = My.Resources.Resources.up
        Me.ButtonUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonUp.Location = New System.Drawing.Point(548, 147)
        Me.ButtonUp.Name = "ButtonUp"
        Me.ButtonUp.Size = New System.Drawing.Size(30, 30)
        Me.ButtonUp.TabIndex = 57
        Me.ButtonUp.UseVisualStyleBackColor = True
        '
        'ButtonDown
        '
        Me.ButtonDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDown.BackgroundImage = My.Resources.Resources.down
        Me.ButtonDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonDown.Location = New System.Drawing.Point(582, 147)
        Me.ButtonDown.Name = "ButtonDown"
        Me.ButtonDown.Size = New System.Drawing.Size(30, 30)
        Me.ButtonDown.TabIndex = 56
        Me.ButtonDown.UseVisualStyleBackColor = True
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'ProjectTableAdapter
        '
        Me.ProjectTableAdapter.ClearBeforeFill = True
        '
        'Invoice_detailTableAdapter
        '
        Me.Invoice_detailTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'fInvoicer2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(939, 532)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "fInvoicer2"
        Me.Text = " Invoicer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewInvoiceDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTax2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

        Me.ProjectBindingSource.Sort = "name"
        Me.InvoicedetailBindingSource.Sort = "order_nr"
    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelCustomerInfo As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerInvoiceDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Invoice As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPO As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTerms As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownTax1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxTax1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxTax1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelTax1 As System.Windows.Forms.Label
    Friend WithEvents LabelTax2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownTax2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxTax2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxTax2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents ButtonAddEmpty As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DsMain As stt.dsMain
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As stt.dsMainTableAdapters.customerTableAdapter
    Friend WithEvents ProjectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectTableAdapter As stt.dsMainTableAdapters.projectTableAdapter
    Friend WithEvents InvoicedetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_detailTableAdapter As stt.dsMainTableAdapters.invoice_detailTableAdapter
    Friend WithEvents ButtonUp As System.Windows.Forms.Button
    Friend WithEvents ButtonDown As System.Windows.Forms.Button
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As stt.dsMainTableAdapters.invoiceTableAdapter
    Friend WithEvents MaskedTextBoxInvoiceNr As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ButtonRemoveItem As System.Windows.Forms.Button
    Friend WithEvents LabelSubTotal As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents CheckBoxPaid As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents InvoicedetailidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents from_dt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents to_dt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrdernrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tasktypereferenceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLinkedItem As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ItemdescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitpriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxIncludeDailyTime As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
