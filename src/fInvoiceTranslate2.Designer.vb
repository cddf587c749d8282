<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInvoiceTranslate2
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
        Me.components = New System.ComponentModel.Container()
        Dim Trans_inv_invoiceLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_nrLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_dtLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_poLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_termsLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_bill_toLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_itemsLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_qtyLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_unit_priceLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_amountLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_subtotalLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_totalLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_notesLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_pageofLabel As System.Windows.Forms.Label
        Dim Trans_inv_invoice_pageLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DsMain = New stt.dsMain()
        Me.App_configBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.App_configTableAdapter = New stt.dsMainTableAdapters.app_configTableAdapter()
        Me.Trans_inv_invoiceTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_nrTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_dtTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_poTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_termsTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_bill_toTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_itemsTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_qtyTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_unit_priceTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_amountTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_totalTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_notesTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_pageofTextBox = New System.Windows.Forms.TextBox()
        Me.Trans_inv_invoice_pageTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Trans_inv_invoiceLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_nrLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_dtLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_poLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_termsLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_bill_toLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_itemsLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_qtyLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_unit_priceLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_amountLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_subtotalLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_totalLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_notesLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_pageofLabel = New System.Windows.Forms.Label()
        Trans_inv_invoice_pageLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_configBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Trans_inv_invoiceLabel
        '
        Trans_inv_invoiceLabel.AutoSize = True
        Trans_inv_invoiceLabel.Location = New System.Drawing.Point(35, 60)
        Trans_inv_invoiceLabel.Name = "Trans_inv_invoiceLabel"
        Trans_inv_invoiceLabel.Size = New System.Drawing.Size(45, 13)
        Trans_inv_invoiceLabel.TabIndex = 29
        Trans_inv_invoiceLabel.Text = "Invoice:"
        '
        'Trans_inv_invoice_nrLabel
        '
        Trans_inv_invoice_nrLabel.AutoSize = True
        Trans_inv_invoice_nrLabel.Location = New System.Drawing.Point(35, 92)
        Trans_inv_invoice_nrLabel.Name = "Trans_inv_invoice_nrLabel"
        Trans_inv_invoice_nrLabel.Size = New System.Drawing.Size(59, 13)
        Trans_inv_invoice_nrLabel.TabIndex = 30
        Trans_inv_invoice_nrLabel.Text = "Invoice Nr:"
        '
        'Trans_inv_invoice_dtLabel
        '
        Trans_inv_invoice_dtLabel.AutoSize = True
        Trans_inv_invoice_dtLabel.Location = New System.Drawing.Point(35, 124)
        Trans_inv_invoice_dtLabel.Name = "Trans_inv_invoice_dtLabel"
        Trans_inv_invoice_dtLabel.Size = New System.Drawing.Size(71, 13)
        Trans_inv_invoice_dtLabel.TabIndex = 31
        Trans_inv_invoice_dtLabel.Text = "Invoice Date:"
        '
        'Trans_inv_invoice_poLabel
        '
        Trans_inv_invoice_poLabel.AutoSize = True
        Trans_inv_invoice_poLabel.Location = New System.Drawing.Point(35, 156)
        Trans_inv_invoice_poLabel.Name = "Trans_inv_invoice_poLabel"
        Trans_inv_invoice_poLabel.Size = New System.Drawing.Size(84, 13)
        Trans_inv_invoice_poLabel.TabIndex = 32
        Trans_inv_invoice_poLabel.Text = "Purchase Order:"
        '
        'Trans_inv_invoice_termsLabel
        '
        Trans_inv_invoice_termsLabel.AutoSize = True
        Trans_inv_invoice_termsLabel.Location = New System.Drawing.Point(264, 220)
        Trans_inv_invoice_termsLabel.Name = "Trans_inv_invoice_termsLabel"
        Trans_inv_invoice_termsLabel.Size = New System.Drawing.Size(39, 13)
        Trans_inv_invoice_termsLabel.TabIndex = 33
        Trans_inv_invoice_termsLabel.Text = "Terms:"
        '
        'Trans_inv_invoice_bill_toLabel
        '
        Trans_inv_invoice_bill_toLabel.AutoSize = True
        Trans_inv_invoice_bill_toLabel.Location = New System.Drawing.Point(35, 188)
        Trans_inv_invoice_bill_toLabel.Name = "Trans_inv_invoice_bill_toLabel"
        Trans_inv_invoice_bill_toLabel.Size = New System.Drawing.Size(39, 13)
        Trans_inv_invoice_bill_toLabel.TabIndex = 34
        Trans_inv_invoice_bill_toLabel.Text = "Bill To:"
        '
        'Trans_inv_invoice_itemsLabel
        '
        Trans_inv_invoice_itemsLabel.AutoSize = True
        Trans_inv_invoice_itemsLabel.Location = New System.Drawing.Point(264, 60)
        Trans_inv_invoice_itemsLabel.Name = "Trans_inv_invoice_itemsLabel"
        Trans_inv_invoice_itemsLabel.Size = New System.Drawing.Size(35, 13)
        Trans_inv_invoice_itemsLabel.TabIndex = 35
        Trans_inv_invoice_itemsLabel.Text = "Items:"
        '
        'Trans_inv_invoice_qtyLabel
        '
        Trans_inv_invoice_qtyLabel.AutoSize = True
        Trans_inv_invoice_qtyLabel.Location = New System.Drawing.Point(264, 92)
        Trans_inv_invoice_qtyLabel.Name = "Trans_inv_invoice_qtyLabel"
        Trans_inv_invoice_qtyLabel.Size = New System.Drawing.Size(72, 13)
        Trans_inv_invoice_qtyLabel.TabIndex = 36
        Trans_inv_invoice_qtyLabel.Text = "Item Quantity:"
        '
        'Trans_inv_invoice_unit_priceLabel
        '
        Trans_inv_invoice_unit_priceLabel.AutoSize = True
        Trans_inv_invoice_unit_priceLabel.Location = New System.Drawing.Point(264, 124)
        Trans_inv_invoice_unit_priceLabel.Name = "Trans_inv_invoice_unit_priceLabel"
        Trans_inv_invoice_unit_priceLabel.Size = New System.Drawing.Size(79, 13)
        Trans_inv_invoice_unit_priceLabel.TabIndex = 37
        Trans_inv_invoice_unit_priceLabel.Text = "Item Unit Price:"
        '
        'Trans_inv_invoice_amountLabel
        '
        Trans_inv_invoice_amountLabel.AutoSize = True
        Trans_inv_invoice_amountLabel.Location = New System.Drawing.Point(264, 156)
        Trans_inv_invoice_amountLabel.Name = "Trans_inv_invoice_amountLabel"
        Trans_inv_invoice_amountLabel.Size = New System.Drawing.Size(69, 13)
        Trans_inv_invoice_amountLabel.TabIndex = 38
        Trans_inv_invoice_amountLabel.Text = "Item Amount:"
        '
        'Trans_inv_invoice_subtotalLabel
        '
        Trans_inv_invoice_subtotalLabel.AutoSize = True
        Trans_inv_invoice_subtotalLabel.Location = New System.Drawing.Point(35, 220)
        Trans_inv_invoice_subtotalLabel.Name = "Trans_inv_invoice_subtotalLabel"
        Trans_inv_invoice_subtotalLabel.Size = New System.Drawing.Size(49, 13)
        Trans_inv_invoice_subtotalLabel.TabIndex = 39
        Trans_inv_invoice_subtotalLabel.Text = "Subtotal:"
        '
        'Trans_inv_invoice_totalLabel
        '
        Trans_inv_invoice_totalLabel.AutoSize = True
        Trans_inv_invoice_totalLabel.Location = New System.Drawing.Point(35, 252)
        Trans_inv_invoice_totalLabel.Name = "Trans_inv_invoice_totalLabel"
        Trans_inv_invoice_totalLabel.Size = New System.Drawing.Size(34, 13)
        Trans_inv_invoice_totalLabel.TabIndex = 40
        Trans_inv_invoice_totalLabel.Text = "Total:"
        '
        'Trans_inv_invoice_notesLabel
        '
        Trans_inv_invoice_notesLabel.AutoSize = True
        Trans_inv_invoice_notesLabel.Location = New System.Drawing.Point(35, 284)
        Trans_inv_invoice_notesLabel.Name = "Trans_inv_invoice_notesLabel"
        Trans_inv_invoice_notesLabel.Size = New System.Drawing.Size(38, 13)
        Trans_inv_invoice_notesLabel.TabIndex = 41
        Trans_inv_invoice_notesLabel.Text = "Notes:"
        '
        'Trans_inv_invoice_pageofLabel
        '
        Trans_inv_invoice_pageofLabel.AutoSize = True
        Trans_inv_invoice_pageofLabel.Location = New System.Drawing.Point(427, 188)
        Trans_inv_invoice_pageofLabel.Name = "Trans_inv_invoice_pageofLabel"
        Trans_inv_invoice_pageofLabel.Size = New System.Drawing.Size(19, 13)
        Trans_inv_invoice_pageofLabel.TabIndex = 42
        Trans_inv_invoice_pageofLabel.Text = "of:"
        '
        'Trans_inv_invoice_pageLabel
        '
        Trans_inv_invoice_pageLabel.AutoSize = True
        Trans_inv_invoice_pageLabel.Location = New System.Drawing.Point(264, 188)
        Trans_inv_invoice_pageLabel.Name = "Trans_inv_invoice_pageLabel"
        Trans_inv_invoice_pageLabel.Size = New System.Drawing.Size(35, 13)
        Trans_inv_invoice_pageLabel.TabIndex = 44
        Trans_inv_invoice_pageLabel.Text = "Page:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(264, 252)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(70, 13)
        Label1.TabIndex = 46
        Label1.Text = "Terms (days):"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(264, 284)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(93, 13)
        Label2.TabIndex = 48
        Label2.Text = "Terms (zero days):"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonSave)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Location = New System.Drawing.Point(-1, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 30)
        Me.Panel1.TabIndex = 28
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.BackgroundImage = My.Resources.Resources.Save
        Me.ButtonSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSave.Location = New System.Drawing.Point(488, -1)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(30, 30)
        Me.ButtonSave.TabIndex = 46
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(384, 13)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Translate each field name of the invoice to match your language or preferences."
        '
        'DsMain
        '
        Me.DsMain.DataSetName = "dsMain"
        Me.DsMain.Locale = New System.Globalization.CultureInfo("es-AR")
        Me.DsMain.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'App_configBindingSource
        '
        Me.App_configBindingSource.DataMember = "app_config"
        Me.App_configBindingSource.DataSource = Me.DsMain
        '
        'App_configTableAdapter
        '
        Me.App_configTableAdapter.ClearBeforeFill = True
        '
        'Trans_inv_invoiceTextBox
        '
        Me.Trans_inv_invoiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice", True))
        Me.Trans_inv_invoiceTextBox.Location = New System.Drawing.Point(125, 56)
        Me.Trans_inv_invoiceTextBox.Name = "Trans_inv_invoiceTextBox"
        Me.Trans_inv_invoiceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoiceTextBox.TabIndex = 30
        '
        'Trans_inv_invoice_nrTextBox
        '
        Me.Trans_inv_invoice_nrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_nr", True))
        Me.Trans_inv_invoice_nrTextBox.Location = New System.Drawing.Point(125, 88)
        Me.Trans_inv_invoice_nrTextBox.Name = "Trans_inv_invoice_nrTextBox"
        Me.Trans_inv_invoice_nrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoice_nrTextBox.TabIndex = 31
        '
        'Trans_inv_invoice_dtTextBox
        '
        Me.Trans_inv_invoice_dtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_dt", True))
        Me.Trans_inv_invoice_dtTextBox.Location = New System.Drawing.Point(125, 120)
        Me.Trans_inv_invoice_dtTextBox.Name = "Trans_inv_invoice_dtTextBox"
        Me.Trans_inv_invoice_dtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoice_dtTextBox.TabIndex = 32
        '
        'Trans_inv_invoice_poTextBox
        '
        Me.Trans_inv_invoice_poTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_po", True))
        Me.Trans_inv_invoice_poTextBox.Location = New System.Drawing.Point(125, 152)
        Me.Trans_inv_invoice_poTextBox.Name = "Trans_inv_invoice_poTextBox"
        Me.Trans_inv_invoice_poTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoice_poTextBox.TabIndex = 33
        '
        'Trans_inv_invoice_termsTextBox
        '
        Me.Trans_inv_invoice_termsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_terms", True))
        Me.Trans_inv_invoice_termsTextBox.Location = New System.Drawing.Point(360, 216)
        Me.Trans_inv_invoice_termsTextBox.Name = "Trans_inv_invoice_termsTextBox"
        Me.Trans_inv_invoice_termsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoice_termsTextBox.TabIndex = 34
        '
        'Trans_inv_invoice_bill_toTextBox
        '
        Me.Trans_inv_invoice_bill_toTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_bill_to", True))
        Me.Trans_inv_invoice_bill_toTextBox.Location = New System.Drawing.Point(125, 184)
        Me.Trans_inv_invoice_bill_toTextBox.Name = "Trans_inv_invoice_bill_toTextBox"
        Me.Trans_inv_invoice_bill_toTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoice_bill_toTextBox.TabIndex = 35
        '
        'Trans_inv_invoice_itemsTextBox
        '
        Me.Trans_inv_invoice_itemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_items", True))
        Me.Trans_inv_invoice_itemsTextBox.Location = New System.Drawing.Point(360, 56)
        Me.Trans_inv_invoice_itemsTextBox.Name = "Trans_inv_invoice_itemsTextBox"
        Me.Trans_inv_invoice_itemsTextBox.Size = New System.Drawing.Size(149, 20)
        Me.Trans_inv_invoice_itemsTextBox.TabIndex = 36
        '
        'Trans_inv_invoice_qtyTextBox
        '
        Me.Trans_inv_invoice_qtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_qty", True))
        Me.Trans_inv_invoice_qtyTextBox.Location = New System.Drawing.Point(360, 88)
        Me.Trans_inv_invoice_qtyTextBox.Name = "Trans_inv_invoice_qtyTextBox"
        Me.Trans_inv_invoice_qtyTextBox.Size = New System.Drawing.Size(149, 20)
        Me.Trans_inv_invoice_qtyTextBox.TabIndex = 37
        '
        'Trans_inv_invoice_unit_priceTextBox
        '
        Me.Trans_inv_invoice_unit_priceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_unit_price", True))
        Me.Trans_inv_invoice_unit_priceTextBox.Location = New System.Drawing.Point(360, 120)
        Me.Trans_inv_invoice_unit_priceTextBox.Name = "Trans_inv_invoice_unit_priceTextBox"
        Me.Trans_inv_invoice_unit_priceTextBox.Size = New System.Drawing.Size(149, 20)
        Me.Trans_inv_invoice_unit_priceTextBox.TabIndex = 38
        '
        'Trans_inv_invoice_amountTextBox
        '
        Me.Trans_inv_invoice_amountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_amount", True))
        Me.Trans_inv_invoice_amountTextBox.Location = New System.Drawing.Point(360, 152)
        Me.Trans_inv_invoice_amountTextBox.Name = "Trans_inv_invoice_amountTextBox"
        Me.Trans_inv_invoice_amountTextBox.Size = New System.Drawing.Size(149, 20)
        Me.Trans_inv_invoice_amountTextBox.TabIndex = 39
        '
        'Trans_inv_invoice_subtotalTextBox
        '
        Me.Trans_inv_invoice_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_subtotal", True))
        Me.Trans_inv_invoice_subtotalTextBox.Location = New System.Drawing.Point(125, 216)
        Me.Trans_inv_invoice_subtotalTextBox.Name = "Trans_inv_invoice_subtotalTextBox"
        Me.Trans_inv_invoice_subtotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoice_subtotalTextBox.TabIndex = 40
        '
        'Trans_inv_invoice_totalTextBox
        '
        Me.Trans_inv_invoice_totalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_total", True))
        Me.Trans_inv_invoice_totalTextBox.Location = New System.Drawing.Point(125, 248)
        Me.Trans_inv_invoice_totalTextBox.Name = "Trans_inv_invoice_totalTextBox"
        Me.Trans_inv_invoice_totalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoice_totalTextBox.TabIndex = 41
        '
        'Trans_inv_invoice_notesTextBox
        '
        Me.Trans_inv_invoice_notesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_notes", True))
        Me.Trans_inv_invoice_notesTextBox.Location = New System.Drawing.Point(125, 280)
        Me.Trans_inv_invoice_notesTextBox.Name = "Trans_inv_invoice_notesTextBox"
        Me.Trans_inv_invoice_notesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trans_inv_invoice_notesTextBox.TabIndex = 42
        '
        'Trans_inv_invoice_pageofTextBox
        '
        Me.Trans_inv_invoice_pageofTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_pageof", True))
        Me.Trans_inv_invoice_pageofTextBox.Location = New System.Drawing.Point(452, 184)
        Me.Trans_inv_invoice_pageofTextBox.Name = "Trans_inv_invoice_pageofTextBox"
        Me.Trans_inv_invoice_pageofTextBox.Size = New System.Drawing.Size(54, 20)
        Me.Trans_inv_invoice_pageofTextBox.TabIndex = 43
        '
        'Trans_inv_invoice_pageTextBox
        '
        Me.Trans_inv_invoice_pageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_page", True))
        Me.Trans_inv_invoice_pageTextBox.Location = New System.Drawing.Point(360, 184)
        Me.Trans_inv_invoice_pageTextBox.Name = "Trans_inv_invoice_pageTextBox"
        Me.Trans_inv_invoice_pageTextBox.Size = New System.Drawing.Size(57, 20)
        Me.Trans_inv_invoice_pageTextBox.TabIndex = 45
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_days", True))
        Me.TextBox1.Location = New System.Drawing.Point(360, 248)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(79, 20)
        Me.TextBox1.TabIndex = 47
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "trans_inv_invoice_due_receipt", True))
        Me.TextBox2.Location = New System.Drawing.Point(360, 280)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(79, 20)
        Me.TextBox2.TabIndex = 49
        '
        'fInvoiceTranslate2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(530, 343)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Trans_inv_invoice_pageLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_pageTextBox)
        Me.Controls.Add(Trans_inv_invoice_pageofLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_pageofTextBox)
        Me.Controls.Add(Trans_inv_invoice_notesLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_notesTextBox)
        Me.Controls.Add(Trans_inv_invoice_totalLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_totalTextBox)
        Me.Controls.Add(Trans_inv_invoice_subtotalLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_subtotalTextBox)
        Me.Controls.Add(Trans_inv_invoice_amountLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_amountTextBox)
        Me.Controls.Add(Trans_inv_invoice_unit_priceLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_unit_priceTextBox)
        Me.Controls.Add(Trans_inv_invoice_qtyLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_qtyTextBox)
        Me.Controls.Add(Trans_inv_invoice_itemsLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_itemsTextBox)
        Me.Controls.Add(Trans_inv_invoice_bill_toLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_bill_toTextBox)
        Me.Controls.Add(Trans_inv_invoice_termsLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_termsTextBox)
        Me.Controls.Add(Trans_inv_invoice_poLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_poTextBox)
        Me.Controls.Add(Trans_inv_invoice_dtLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_dtTextBox)
        Me.Controls.Add(Trans_inv_invoice_nrLabel)
        Me.Controls.Add(Me.Trans_inv_invoice_nrTextBox)
        Me.Controls.Add(Trans_inv_invoiceLabel)
        Me.Controls.Add(Me.Trans_inv_invoiceTextBox)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fInvoiceTranslate2"
        Me.Text = "Translate Invoice Fields"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_configBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DsMain As stt.dsMain
    Friend WithEvents App_configBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents App_configTableAdapter As stt.dsMainTableAdapters.app_configTableAdapter
    Friend WithEvents Trans_inv_invoiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_nrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_dtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_poTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_termsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_bill_toTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_itemsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_qtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_unit_priceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_amountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_subtotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_notesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_pageofTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Trans_inv_invoice_pageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
