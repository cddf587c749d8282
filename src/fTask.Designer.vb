<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTask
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim NameLabel As System.Windows.Forms.Label
        Dim DescLabel As System.Windows.Forms.Label
        Dim Default_rateLabel As System.Windows.Forms.Label
        Dim Default_rate_type_idLabel As System.Windows.Forms.Label
        Dim Default_round_idLabel As System.Windows.Forms.Label
        Dim Stop_if_idle_minLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fTask))
        Me.DataGridViewTasks = New System.Windows.Forms.DataGridView()
        Me.IconDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.is_active = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMain = New stt.dsMain()
        Me.TaskTableAdapter = New stt.dsMainTableAdapters.taskTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonRemove = New System.Windows.Forms.Button()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DescTextBox = New System.Windows.Forms.TextBox()
        Me.IconPictureBox = New System.Windows.Forms.PictureBox()
        Me.CheckBoxActive = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownIdle = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDefaultRate = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxDefaultRounding = New System.Windows.Forms.ComboBox()
        Me.RoundtimeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboDefaultBoxBillingMode = New System.Windows.Forms.ComboBox()
        Me.RatetypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Rate_typeTableAdapter = New stt.dsMainTableAdapters.rate_typeTableAdapter()
        Me.Round_timeTableAdapter = New stt.dsMainTableAdapters.round_timeTableAdapter()
        Me.ButtonChangeImage = New System.Windows.Forms.Button()
        Me.TextBoxName = New System.Windows.Forms.TextBox()
        Me.IconBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IconTableAdapter = New stt.dsMainTableAdapters.iconTableAdapter()
        Me.Project_taskTableAdapter = New stt.dsMainTableAdapters.project_taskTableAdapter()
        Me.ButtonDown = New System.Windows.Forms.Button()
        Me.ButtonUp = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxAutoResume = New System.Windows.Forms.CheckBox()
        NameLabel = New System.Windows.Forms.Label()
        DescLabel = New System.Windows.Forms.Label()
        Default_rateLabel = New System.Windows.Forms.Label()
        Default_rate_type_idLabel = New System.Windows.Forms.Label()
        Default_round_idLabel = New System.Windows.Forms.Label()
        Stop_if_idle_minLabel = New System.Windows.Forms.Label()
        CType(Me.DataGridViewTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownIdle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDefaultRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RoundtimeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RatetypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(216, 126)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(92, 13)
        NameLabel.TabIndex = 30
        NameLabel.Text = "Task Type Name:"
        '
        'DescLabel
        '
        DescLabel.AutoSize = True
        DescLabel.Location = New System.Drawing.Point(216, 220)
        DescLabel.Name = "DescLabel"
        DescLabel.Size = New System.Drawing.Size(63, 13)
        DescLabel.TabIndex = 32
        DescLabel.Text = "Description:"
        '
        'Default_rateLabel
        '
        Default_rateLabel.AutoSize = True
        Default_rateLabel.Location = New System.Drawing.Point(64, 27)
        Default_rateLabel.Name = "Default_rateLabel"
        Default_rateLabel.Size = New System.Drawing.Size(33, 13)
        Default_rateLabel.TabIndex = 34
        Default_rateLabel.Text = "Rate:"
        '
        'Default_rate_type_idLabel
        '
        Default_rate_type_idLabel.AutoSize = True
        Default_rate_type_idLabel.Location = New System.Drawing.Point(30, 54)
        Default_rate_type_idLabel.Name = "Default_rate_type_idLabel"
        Default_rate_type_idLabel.Size = New System.Drawing.Size(67, 13)
        Default_rate_type_idLabel.TabIndex = 36
        Default_rate_type_idLabel.Text = "Billing Mode:"
        '
        'Default_round_idLabel
        '
        Default_round_idLabel.AutoSize = True
        Default_round_idLabel.Location = New System.Drawing.Point(9, 81)
        Default_round_idLabel.Name = "Default_round_idLabel"
        Default_round_idLabel.Size = New System.Drawing.Size(88, 13)
        Default_round_idLabel.TabIndex = 38
        Default_round_idLabel.Text = "Rounding (Daily):"
        '
        'Stop_if_idle_minLabel
        '
        Stop_if_idle_minLabel.AutoSize = True
        Stop_if_idle_minLabel.Location = New System.Drawing.Point(216, 172)
        Stop_if_idle_minLabel.Name = "Stop_if_idle_minLabel"
        Stop_if_idle_minLabel.Size = New System.Drawing.Size(86, 13)
        Stop_if_idle_minLabel.TabIndex = 42
        Stop_if_idle_minLabel.Text = "Stop If Idle (min):"
        '
        'DataGridViewTasks
        '
        Me.DataGridViewTasks.AllowUserToAddRows = False
        Me.DataGridViewTasks.AllowUserToDeleteRows = False
        Me.DataGridViewTasks.AllowUserToResizeColumns = False
        Me.DataGridViewTasks.AllowUserToResizeRows = False
        Me.DataGridViewTasks.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewTasks.AutoGenerateColumns = False
        Me.DataGridViewTasks.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewTasks.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridViewTasks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTasks.ColumnHeadersVisible = False
        Me.DataGridViewTasks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IconDataGridViewImageColumn, Me.NameDataGridViewTextBoxColumn, Me.is_active})
        Me.DataGridViewTasks.DataSource = Me.TaskBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTasks.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTasks.Location = New System.Drawing.Point(12, 63)
        Me.DataGridViewTasks.MultiSelect = False
        Me.DataGridViewTasks.Name = "DataGridViewTasks"
        Me.DataGridViewTasks.ReadOnly = True
        Me.DataGridViewTasks.RowHeadersVisible = False
        Me.DataGridViewTasks.RowTemplate.Height = 45
        Me.DataGridViewTasks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewTasks.Size = New System.Drawing.Size(196, 412)
        Me.DataGridViewTasks.TabIndex = 0
        '
        'IconDataGridViewImageColumn
        '
        Me.IconDataGridViewImageColumn.DataPropertyName = "icon"
        Me.IconDataGridViewImageColumn.HeaderText = "icon"
        Me.IconDataGridViewImageColumn.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.IconDataGridViewImageColumn.Name = "IconDataGridViewImageColumn"
        Me.IconDataGridViewImageColumn.ReadOnly = True
        Me.IconDataGridViewImageColumn.Width = 45
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'is_active
        '
        Me.is_active.DataPropertyName = "is_active"
        Me.is_active.HeaderText = "is_active"
        Me.is_active.Name = "is_active"
        Me.is_active.ReadOnly = True
        Me.is_active.Visible = False
        '
        'TaskBindingSource
        '
        Me.TaskBindingSource.DataMember = "task"
        Me.TaskBindingSource.DataSource = Me.DsMain
        '
        'DsMain
        '
        Me.DsMain.DataSetName = "dsMain"
        Me.DsMain.Locale = New System.Globalization.CultureInfo("es-AR")
        Me.DsMain.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TaskTableAdapter
        '
        Me.TaskTableAdapter.ClearBeforeFill = True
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
        Me.Panel1.Location = New System.Drawing.Point(0, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(582, 30)
        Me.Panel1.TabIndex = 26
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.BackgroundImage = My.Resources.Resources.Save
        Me.ButtonSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSave.Location = New System.Drawing.Point(536, -1)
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
        Me.ButtonRemove.Location = New System.Drawing.Point(503, -1)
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
        Me.ButtonAdd.Location = New System.Drawing.Point(470, -1)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAdd.TabIndex = 24
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(216, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(330, 52)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'DescTextBox
        '
        Me.DescTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaskBindingSource, "desc", True))
        Me.DescTextBox.Location = New System.Drawing.Point(219, 236)
        Me.DescTextBox.MaxLength = 1024
        Me.DescTextBox.Multiline = True
        Me.DescTextBox.Name = "DescTextBox"
        Me.DescTextBox.Size = New System.Drawing.Size(268, 41)
        Me.DescTextBox.TabIndex = 33
        '
        'IconPictureBox
        '
        Me.IconPictureBox.Location = New System.Drawing.Point(221, 288)
        Me.IconPictureBox.Name = "IconPictureBox"
        Me.IconPictureBox.Size = New System.Drawing.Size(65, 65)
        Me.IconPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IconPictureBox.TabIndex = 47
        Me.IconPictureBox.TabStop = False
        '
        'CheckBoxActive
        '
        Me.CheckBoxActive.AutoSize = True
        Me.CheckBoxActive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TaskBindingSource, "is_active", True))
        Me.CheckBoxActive.Location = New System.Drawing.Point(471, 145)
        Me.CheckBoxActive.Name = "CheckBoxActive"
        Me.CheckBoxActive.Size = New System.Drawing.Size(56, 17)
        Me.CheckBoxActive.TabIndex = 48
        Me.CheckBoxActive.Text = "Active"
        Me.CheckBoxActive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxActive.UseVisualStyleBackColor = True
        '
        'NumericUpDownIdle
        '
        Me.NumericUpDownIdle.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TaskBindingSource, "stop_if_idle_min", True))
        Me.NumericUpDownIdle.Location = New System.Drawing.Point(219, 192)
        Me.NumericUpDownIdle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownIdle.Name = "NumericUpDownIdle"
        Me.NumericUpDownIdle.Size = New System.Drawing.Size(83, 20)
        Me.NumericUpDownIdle.TabIndex = 49
        Me.NumericUpDownIdle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownDefaultRate
        '
        Me.NumericUpDownDefaultRate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownDefaultRate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TaskBindingSource, "default_rate", True))
        Me.NumericUpDownDefaultRate.DecimalPlaces = 2
        Me.NumericUpDownDefaultRate.Location = New System.Drawing.Point(103, 25)
        Me.NumericUpDownDefaultRate.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NumericUpDownDefaultRate.Name = "NumericUpDownDefaultRate"
        Me.NumericUpDownDefaultRate.Size = New System.Drawing.Size(128, 20)
        Me.NumericUpDownDefaultRate.TabIndex = 50
        Me.NumericUpDownDefaultRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownDefaultRate.ThousandsSeparator = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ComboBoxDefaultRounding)
        Me.GroupBox1.Controls.Add(Me.ComboDefaultBoxBillingMode)
        Me.GroupBox1.Controls.Add(Default_round_idLabel)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownDefaultRate)
        Me.GroupBox1.Controls.Add(Default_rate_type_idLabel)
        Me.GroupBox1.Controls.Add(Default_rateLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(221, 359)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(266, 116)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Default Values (can be overridden on project setup window)"
        '
        'ComboBoxDefaultRounding
        '
        Me.ComboBoxDefaultRounding.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxDefaultRounding.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TaskBindingSource, "default_round_id", True))
        Me.ComboBoxDefaultRounding.DataSource = Me.RoundtimeBindingSource
        Me.ComboBoxDefaultRounding.DisplayMember = "name"
        Me.ComboBoxDefaultRounding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDefaultRounding.FormattingEnabled = True
        Me.ComboBoxDefaultRounding.Location = New System.Drawing.Point(103, 78)
        Me.ComboBoxDefaultRounding.Name = "ComboBoxDefaultRounding"
        Me.ComboBoxDefaultRounding.Size = New System.Drawing.Size(128, 21)
        Me.ComboBoxDefaultRounding.TabIndex = 52
        Me.ComboBoxDefaultRounding.ValueMember = "round_id"
        '
        'RoundtimeBindingSource
        '
        Me.RoundtimeBindingSource.DataMember = "round_time"
        Me.RoundtimeBindingSource.DataSource = Me.DsMain
        '
        'ComboDefaultBoxBillingMode
        '
        Me.ComboDefaultBoxBillingMode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboDefaultBoxBillingMode.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TaskBindingSource, "default_rate_type_id", True))
        Me.ComboDefaultBoxBillingMode.DataSource = Me.RatetypeBindingSource
        Me.ComboDefaultBoxBillingMode.DisplayMember = "name"
        Me.ComboDefaultBoxBillingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDefaultBoxBillingMode.FormattingEnabled = True
        Me.ComboDefaultBoxBillingMode.Location = New System.Drawing.Point(103, 51)
        Me.ComboDefaultBoxBillingMode.Name = "ComboDefaultBoxBillingMode"
        Me.ComboDefaultBoxBillingMode.Size = New System.Drawing.Size(128, 21)
        Me.ComboDefaultBoxBillingMode.TabIndex = 51
        Me.ComboDefaultBoxBillingMode.ValueMember = "rate_type_id"
        '
        'RatetypeBindingSource
        '
        Me.RatetypeBindingSource.DataMember = "rate_type"
        Me.RatetypeBindingSource.DataSource = Me.DsMain
        '
        'Rate_typeTableAdapter
        '
        Me.Rate_typeTableAdapter.ClearBeforeFill = True
        '
        'Round_timeTableAdapter
        '
        Me.Round_timeTableAdapter.ClearBeforeFill = True
        '
        'ButtonChangeImage
        '
        Me.ButtonChangeImage.Location = New System.Drawing.Point(322, 311)
        Me.ButtonChangeImage.Name = "ButtonChangeImage"
        Me.ButtonChangeImage.Size = New System.Drawing.Size(93, 23)
        Me.ButtonChangeImage.TabIndex = 53
        Me.ButtonChangeImage.Text = "Change Image"
        Me.ButtonChangeImage.UseVisualStyleBackColor = True
        '
        'TextBoxName
        '
        Me.TextBoxName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaskBindingSource, "name", True))
        Me.TextBoxName.Location = New System.Drawing.Point(219, 142)
        Me.TextBoxName.MaxLength = 25
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxName.TabIndex = 54
        '
        'IconBindingSource
        '
        Me.IconBindingSource.DataMember = "icon"
        Me.IconBindingSource.DataSource = Me.DsMain
        '
        'IconTableAdapter
        '
        Me.IconTableAdapter.ClearBeforeFill = True
        '
        'Project_taskTableAdapter
        '
        Me.Project_taskTableAdapter.ClearBeforeFill = True
        '
        'ButtonDown
        '
        Me.ButtonDown.BackgroundImage = My.Resources.Resources.down
        Me.ButtonDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonDown.Location = New System.Drawing.Point(471, 304)
        Me.ButtonDown.Name = "ButtonDown"
        Me.ButtonDown.Size = New System.Drawing.Size(30, 30)
        Me.ButtonDown.TabIndex = 27
        Me.ButtonDown.UseVisualStyleBackColor = True
        Me.ButtonDown.Visible = False
        '
        'ButtonUp
        '
        Me.ButtonUp.BackgroundImage = My.Resources.Resources.up
        Me.ButtonUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonUp.Location = New System.Drawing.Point(501, 304)
        Me.ButtonUp.Name = "ButtonUp"
        Me.ButtonUp.Size = New System.Drawing.Size(30, 30)
        Me.ButtonUp.TabIndex = 55
        Me.ButtonUp.UseVisualStyleBackColor = True
        Me.ButtonUp.Visible = False
        '
        'CheckBoxAutoResume
        '
        Me.CheckBoxAutoResume.AutoSize = True
        Me.CheckBoxAutoResume.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TaskBindingSource, "auto_resume_from_idle", True))
        Me.CheckBoxAutoResume.Location = New System.Drawing.Point(331, 193)
        Me.CheckBoxAutoResume.Name = "CheckBoxAutoResume"
        Me.CheckBoxAutoResume.Size = New System.Drawing.Size(170, 17)
        Me.CheckBoxAutoResume.TabIndex = 57
        Me.CheckBoxAutoResume.Text = "Resume When Idle Time Ends"
        Me.CheckBoxAutoResume.UseVisualStyleBackColor = True
        '
        'fTask
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(582, 487)
        Me.Controls.Add(Me.CheckBoxAutoResume)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonUp)
        Me.Controls.Add(Me.ButtonDown)
        Me.Controls.Add(Me.TextBoxName)
        Me.Controls.Add(Me.ButtonChangeImage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.NumericUpDownIdle)
        Me.Controls.Add(Me.CheckBoxActive)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(DescLabel)
        Me.Controls.Add(Me.DescTextBox)
        Me.Controls.Add(Stop_if_idle_minLabel)
        Me.Controls.Add(Me.IconPictureBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridViewTasks)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(590, 500)
        Me.Name = "fTask"
        Me.Text = "Task Types"
        CType(Me.DataGridViewTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownIdle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDefaultRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RoundtimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RatetypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

        Me.TaskBindingSource.Sort = "order_nr"
        Me.RoundtimeBindingSource.Sort = "minutes"
    End Sub
    Friend WithEvents DataGridViewTasks As System.Windows.Forms.DataGridView
    Friend WithEvents DsMain As stt.dsMain
    Friend WithEvents TaskBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaskTableAdapter As stt.dsMainTableAdapters.taskTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents DescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxActive As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownIdle As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownDefaultRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboDefaultBoxBillingMode As System.Windows.Forms.ComboBox
    Friend WithEvents RatetypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Rate_typeTableAdapter As stt.dsMainTableAdapters.rate_typeTableAdapter
    Friend WithEvents ComboBoxDefaultRounding As System.Windows.Forms.ComboBox
    Friend WithEvents RoundtimeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Round_timeTableAdapter As stt.dsMainTableAdapters.round_timeTableAdapter
    Friend WithEvents ButtonChangeImage As System.Windows.Forms.Button
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents IconBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IconTableAdapter As stt.dsMainTableAdapters.iconTableAdapter
    Friend WithEvents Project_taskTableAdapter As stt.dsMainTableAdapters.project_taskTableAdapter
    Friend WithEvents ButtonDown As System.Windows.Forms.Button
    Friend WithEvents ButtonUp As System.Windows.Forms.Button
    Friend WithEvents IconDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents is_active As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAutoResume As System.Windows.Forms.CheckBox
End Class
