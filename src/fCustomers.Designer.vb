<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCustomers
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
        Me.DataGridViewCustomers = New stt.ucDataGridView()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.address_line1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.address_line2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.address_city = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.address_state_province = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.address_zipcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsactiveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMain = New stt.dsMain()
        Me.CustomerTableAdapter = New stt.dsMainTableAdapters.customerTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonRemove = New System.Windows.Forms.Button()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ProjectTableAdapter = New stt.dsMainTableAdapters.projectTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DataGridViewCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewCustomers
        '
        Me.DataGridViewCustomers.AllowUserToAddRows = False
        Me.DataGridViewCustomers.AllowUserToDeleteRows = False
        Me.DataGridViewCustomers.AllowUserToResizeRows = False
        Me.DataGridViewCustomers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewCustomers.AutoGenerateColumns = False
        Me.DataGridViewCustomers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewCustomers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.address_line1, Me.address_line2, Me.address_city, Me.address_state_province, Me.address_zipcode, Me.IsactiveDataGridViewTextBoxColumn})
        Me.DataGridViewCustomers.DataSource = Me.CustomerBindingSource
        Me.DataGridViewCustomers.Location = New System.Drawing.Point(12, 50)
        Me.DataGridViewCustomers.Name = "DataGridViewCustomers"
        Me.DataGridViewCustomers.RowHeadersVisible = False
        Me.DataGridViewCustomers.Size = New System.Drawing.Size(681, 367)
        Me.DataGridViewCustomers.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.FillWeight = 150.0!
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.MaxInputLength = 50
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'address_line1
        '
        Me.address_line1.DataPropertyName = "address_line1"
        Me.address_line1.HeaderText = "Address Line 1"
        Me.address_line1.Name = "address_line1"
        '
        'address_line2
        '
        Me.address_line2.DataPropertyName = "address_line2"
        Me.address_line2.HeaderText = "Address Line 2"
        Me.address_line2.Name = "address_line2"
        '
        'address_city
        '
        Me.address_city.DataPropertyName = "address_city"
        Me.address_city.HeaderText = "City"
        Me.address_city.Name = "address_city"
        '
        'address_state_province
        '
        Me.address_state_province.DataPropertyName = "address_state_province"
        Me.address_state_province.HeaderText = "Sstate/Province"
        Me.address_state_province.Name = "address_state_province"
        '
        'address_zipcode
        '
        Me.address_zipcode.DataPropertyName = "address_zipcode"
        Me.address_zipcode.HeaderText = "Zipcode"
        Me.address_zipcode.Name = "address_zipcode"
        '
        'IsactiveDataGridViewTextBoxColumn
        '
        Me.IsactiveDataGridViewTextBoxColumn.DataPropertyName = "is_active"
        Me.IsactiveDataGridViewTextBoxColumn.FalseValue = "0"
        Me.IsactiveDataGridViewTextBoxColumn.HeaderText = "Active"
        Me.IsactiveDataGridViewTextBoxColumn.Name = "IsactiveDataGridViewTextBoxColumn"
        Me.IsactiveDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsactiveDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IsactiveDataGridViewTextBoxColumn.TrueValue = "1"
        Me.IsactiveDataGridViewTextBoxColumn.Width = 50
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
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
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
        Me.Panel1.Location = New System.Drawing.Point(0, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(705, 30)
        Me.Panel1.TabIndex = 25
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.BackgroundImage = My.Resources.Resources.Save
        Me.ButtonSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSave.Location = New System.Drawing.Point(659, -1)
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
        Me.ButtonRemove.Location = New System.Drawing.Point(626, -1)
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
        Me.ButtonAdd.Location = New System.Drawing.Point(593, -1)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAdd.TabIndex = 24
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ProjectTableAdapter
        '
        Me.ProjectTableAdapter.ClearBeforeFill = True
        '
        'fCustomers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(705, 429)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridViewCustomers)
        Me.MinimizeBox = False
        Me.Name = "fCustomers"
        Me.Text = "Customers"
        CType(Me.DataGridViewCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewCustomers As stt.ucDataGridView
    Friend WithEvents DsMain As stt.dsMain
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As stt.dsMainTableAdapters.customerTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ProjectTableAdapter As stt.dsMainTableAdapters.projectTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents address_line1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents address_line2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents address_city As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents address_state_province As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents address_zipcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsactiveDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
