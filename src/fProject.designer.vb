<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fProject
    Inherits stt.fBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim Label6 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ButtonViewCustomers = New System.Windows.Forms.Button
        Me.ComboBoxStatusFilter = New System.Windows.Forms.ComboBox
        Me.ProjectDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.pr_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.project_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProjectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMain = New stt.dsMain
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBoxCustomer = New System.Windows.Forms.ComboBox
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.PanelProjectDetails = New System.Windows.Forms.Panel
        Me.DescTextBox = New System.Windows.Forms.TextBox
        Me.ComboBoxStatus = New stt.ucComboBoxImage
        Me.ProjectstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Created_dtDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ButtonRemoveTask = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonAddTask = New System.Windows.Forms.Button
        Me.DataGridViewTasks = New stt.ucDataGridView
        Me.DataGridViewTextBoxProjectId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewProjectTaskId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.taskName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaskIdDataGridViewTextBox = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TaskBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.icon = New System.Windows.Forms.DataGridViewImageColumn
        Me.RoundidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.RoundtimeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RatetypeidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.RatetypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.time_spent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.progress = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TaskprogressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProjecttaskBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.ButtonEditActivity = New System.Windows.Forms.Button
        Me.PictureBoxSelectedTaskIcon = New System.Windows.Forms.PictureBox
        Me.ButtonRemoveActivity = New System.Windows.Forms.Button
        Me.LabelActivityTitle = New System.Windows.Forms.Label
        Me.ButtonAddActivity = New System.Windows.Forms.Button
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.ListViewActivityDaySum = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.DataGridViewActivity = New System.Windows.Forms.DataGridView
        Me.StartdtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DurationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.notes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.activity_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.project_task_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProjectActivityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonSaveProoject = New System.Windows.Forms.Button
        Me.ButtonRemoveProject = New System.Windows.Forms.Button
        Me.ButtonAddProject = New System.Windows.Forms.Button
        Me.LabelProjectDetInfo = New System.Windows.Forms.Label
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.ProjectTableAdapter = New stt.dsMainTableAdapters.projectTableAdapter
        Me.Rate_typeTableAdapter = New stt.dsMainTableAdapters.rate_typeTableAdapter
        Me.Round_timeTableAdapter = New stt.dsMainTableAdapters.round_timeTableAdapter
        Me.Project_statusTableAdapter = New stt.dsMainTableAdapters.project_statusTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Project_activityTableAdapter = New stt.dsMainTableAdapters.project_activityTableAdapter
        Me.TaskTableAdapter = New stt.dsMainTableAdapters.taskTableAdapter
        Me.Project_taskTableAdapter = New stt.dsMainTableAdapters.project_taskTableAdapter
        Me.CustomerTableAdapter = New stt.dsMainTableAdapters.customerTableAdapter
        Me.Task_progressTableAdapter = New stt.dsMainTableAdapters.task_progressTableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Label6 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ProjectDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.PanelProjectDetails.SuspendLayout()
        CType(Me.ProjectstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.DataGridViewTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoundtimeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RatetypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskprogressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjecttaskBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBoxSelectedTaskIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.DataGridViewActivity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectActivityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(508, 14)
        Label6.Name = "Status_idLabel"
        Label6.Size = New System.Drawing.Size(40, 13)
        Label6.TabIndex = 2
        Label6.Text = "Status:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(1, 14)
        Label4.Name = "NameLabel"
        Label4.Size = New System.Drawing.Size(81, 13)
        Label4.TabIndex = 6
        Label4.Text = "Project's Name:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(19, 40)
        Label3.Name = "DescLabel"
        Label3.Size = New System.Drawing.Size(63, 13)
        Label3.TabIndex = 8
        Label3.Text = "Description:"
        '
        'Label2
        '
        Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(359, 14)
        Label2.Name = "Created_dtLabel"
        Label2.Size = New System.Drawing.Size(47, 13)
        Label2.TabIndex = 14
        Label2.Text = "Created:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonViewCustomers)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBoxStatusFilter)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ProjectDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBoxCustomer)
        Me.SplitContainer1.Panel1MinSize = 180
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(858, 581)
        Me.SplitContainer1.SplitterDistance = 183
        Me.SplitContainer1.TabIndex = 0
        '
        'ButtonViewCustomers
        '
        Me.ButtonViewCustomers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonViewCustomers.Location = New System.Drawing.Point(154, 27)
        Me.ButtonViewCustomers.Name = "ButtonViewCustomers"
        Me.ButtonViewCustomers.Size = New System.Drawing.Size(24, 22)
        Me.ButtonViewCustomers.TabIndex = 17
        Me.ButtonViewCustomers.Text = "..."
        Me.ButtonViewCustomers.UseVisualStyleBackColor = True
        '
        'ComboBoxStatusFilter
        '
        Me.ComboBoxStatusFilter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxStatusFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStatusFilter.FormattingEnabled = True
        Me.ComboBoxStatusFilter.Items.AddRange(New Object() {"Not Closed", "Closed", "All"})
        Me.ComboBoxStatusFilter.Location = New System.Drawing.Point(10, 68)
        Me.ComboBoxStatusFilter.Name = "ComboBoxStatusFilter"
        Me.ComboBoxStatusFilter.Size = New System.Drawing.Size(166, 21)
        Me.ComboBoxStatusFilter.TabIndex = 1
        '
        'ProjectDataGridView
        '
        Me.ProjectDataGridView.AllowUserToAddRows = False
        Me.ProjectDataGridView.AllowUserToDeleteRows = False
        Me.ProjectDataGridView.AllowUserToResizeColumns = False
        Me.ProjectDataGridView.AllowUserToResizeRows = False
        Me.ProjectDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProjectDataGridView.AutoGenerateColumns = False
        Me.ProjectDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProjectDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ProjectDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ProjectDataGridView.ColumnHeadersVisible = False
        Me.ProjectDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1, Me.pr_name, Me.project_id})
        Me.ProjectDataGridView.DataSource = Me.ProjectBindingSource
        Me.ProjectDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ProjectDataGridView.GridColor = System.Drawing.Color.WhiteSmoke
        Me.ProjectDataGridView.Location = New System.Drawing.Point(10, 121)
        Me.ProjectDataGridView.MultiSelect = False
        Me.ProjectDataGridView.Name = "ProjectDataGridView"
        Me.ProjectDataGridView.ReadOnly = True
        Me.ProjectDataGridView.RowHeadersVisible = False
        Me.ProjectDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ProjectDataGridView.RowTemplate.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(2)
        Me.ProjectDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.ProjectDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.ProjectDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProjectDataGridView.Size = New System.Drawing.Size(166, 453)
        Me.ProjectDataGridView.TabIndex = 2
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.[None]
        Me.DataGridViewImageColumn1.DataPropertyName = "icon"
        Me.DataGridViewImageColumn1.HeaderText = "icon"
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 30
        '
        'pr_name
        '
        Me.pr_name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.pr_name.DataPropertyName = "name"
        Me.pr_name.HeaderText = "name"
        Me.pr_name.Name = "pr_name"
        Me.pr_name.ReadOnly = True
        '
        'project_id
        '
        Me.project_id.DataPropertyName = "project_id"
        Me.project_id.HeaderText = "project_id"
        Me.project_id.Name = "project_id"
        Me.project_id.ReadOnly = True
        Me.project_id.Visible = False
        '
        'ProjectBindingSource
        '
        Me.ProjectBindingSource.DataMember = "project"
        Me.ProjectBindingSource.DataSource = Me.DsMain
        '
        'DsMain
        '
        Me.DsMain.DataSetName = "dsMain"
        Me.DsMain.Locale = New System.Globalization.CultureInfo("es-AR")
        Me.DsMain.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Show Projects With Status"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Projects:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customer"
        '
        'ComboBoxCustomer
        '
        Me.ComboBoxCustomer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxCustomer.DataSource = Me.CustomerBindingSource
        Me.ComboBoxCustomer.DisplayMember = "name"
        Me.ComboBoxCustomer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCustomer.FormattingEnabled = True
        Me.ComboBoxCustomer.Location = New System.Drawing.Point(10, 27)
        Me.ComboBoxCustomer.Name = "ComboBoxCustomer"
        Me.ComboBoxCustomer.Size = New System.Drawing.Size(139, 21)
        Me.ComboBoxCustomer.TabIndex = 0
        Me.ComboBoxCustomer.ValueMember = "cust_id"
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "customer"
        Me.CustomerBindingSource.DataSource = Me.DsMain
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 66)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.PanelProjectDetails)
        Me.SplitContainer2.Panel1MinSize = 80
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(661, 508)
        Me.SplitContainer2.SplitterDistance = 80
        Me.SplitContainer2.TabIndex = 0
        '
        'PanelProjectDetails
        '
        Me.PanelProjectDetails.Controls.Add(Label6)
        Me.PanelProjectDetails.Controls.Add(Label2)
        Me.PanelProjectDetails.Controls.Add(Me.DescTextBox)
        Me.PanelProjectDetails.Controls.Add(Me.ComboBoxStatus)
        Me.PanelProjectDetails.Controls.Add(Me.Created_dtDateTimePicker)
        Me.PanelProjectDetails.Controls.Add(Label4)
        Me.PanelProjectDetails.Controls.Add(Label3)
        Me.PanelProjectDetails.Controls.Add(Me.NameTextBox)
        Me.PanelProjectDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelProjectDetails.Location = New System.Drawing.Point(0, 0)
        Me.PanelProjectDetails.Name = "PanelProjectDetails"
        Me.PanelProjectDetails.Size = New System.Drawing.Size(657, 76)
        Me.PanelProjectDetails.TabIndex = 28
        '
        'DescTextBox
        '
        Me.DescTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectBindingSource, "desc2", True))
        Me.DescTextBox.Location = New System.Drawing.Point(88, 37)
        Me.DescTextBox.MaxLength = 1024
        Me.DescTextBox.Multiline = True
        Me.DescTextBox.Name = "DescTextBox"
        Me.DescTextBox.Size = New System.Drawing.Size(556, 36)
        Me.DescTextBox.TabIndex = 3
        '
        'ComboBoxStatus
        '
        Me.ComboBoxStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxStatus.Connection = Nothing
        Me.ComboBoxStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjectBindingSource, "status_id", True))
        Me.ComboBoxStatus.DataSource = Me.ProjectstatusBindingSource
        Me.ComboBoxStatus.DisplayMember = "name"
        Me.ComboBoxStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStatus.FormattingEnabled = True
        Me.ComboBoxStatus.Location = New System.Drawing.Point(554, 10)
        Me.ComboBoxStatus.Name = "ComboBoxStatus"
        Me.ComboBoxStatus.Size = New System.Drawing.Size(90, 21)
        Me.ComboBoxStatus.TabIndex = 16
        Me.ComboBoxStatus.ValueMember = "status_id"
        '
        'ProjectstatusBindingSource
        '
        Me.ProjectstatusBindingSource.DataMember = "project_status"
        Me.ProjectstatusBindingSource.DataSource = Me.DsMain
        '
        'Created_dtDateTimePicker
        '
        Me.Created_dtDateTimePicker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Created_dtDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjectBindingSource, "created_dt", True))
        Me.Created_dtDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Created_dtDateTimePicker.Location = New System.Drawing.Point(412, 10)
        Me.Created_dtDateTimePicker.Name = "Created_dtDateTimePicker"
        Me.Created_dtDateTimePicker.Size = New System.Drawing.Size(90, 20)
        Me.Created_dtDateTimePicker.TabIndex = 15
        '
        'NameTextBox
        '
        Me.NameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectBindingSource, "name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(88, 10)
        Me.NameTextBox.MaxLength = 100
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(265, 20)
        Me.NameTextBox.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Panel5)
        Me.SplitContainer3.Panel1.Controls.Add(Me.DataGridViewTasks)
        Me.SplitContainer3.Panel1MinSize = 120
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(661, 424)
        Me.SplitContainer3.SplitterDistance = 231
        Me.SplitContainer3.TabIndex = 31
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.ButtonRemoveTask)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.ButtonAddTask)
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(657, 30)
        Me.Panel5.TabIndex = 31
        '
        'ButtonRemoveTask
        '
        Me.ButtonRemoveTask.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRemoveTask.BackgroundImage = My.Resources.Resources.remove
        Me.ButtonRemoveTask.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonRemoveTask.Location = New System.Drawing.Point(613, -1)
        Me.ButtonRemoveTask.Name = "ButtonRemoveTask"
        Me.ButtonRemoveTask.Size = New System.Drawing.Size(30, 30)
        Me.ButtonRemoveTask.TabIndex = 25
        Me.ButtonRemoveTask.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(213, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Tasks Attached To Selected Project"
        '
        'ButtonAddTask
        '
        Me.ButtonAddTask.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAddTask.BackgroundImage = My.Resources.Resources.add
        Me.ButtonAddTask.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonAddTask.Location = New System.Drawing.Point(579, -1)
        Me.ButtonAddTask.Name = "ButtonAddTask"
        Me.ButtonAddTask.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAddTask.TabIndex = 24
        Me.ButtonAddTask.UseVisualStyleBackColor = True
        '
        'DataGridViewTasks
        '
        Me.DataGridViewTasks.AllowUserToAddRows = False
        Me.DataGridViewTasks.AllowUserToDeleteRows = False
        Me.DataGridViewTasks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewTasks.AutoGenerateColumns = False
        Me.DataGridViewTasks.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridViewTasks.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewTasks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTasks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxProjectId, Me.DataGridViewProjectTaskId, Me.taskName, Me.TaskIdDataGridViewTextBox, Me.icon, Me.RoundidDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.RatetypeidDataGridViewTextBoxColumn, Me.time_spent, Me.amt, Me.progress, Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn1})
        Me.DataGridViewTasks.DataSource = Me.ProjecttaskBindingSource
        Me.DataGridViewTasks.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridViewTasks.Location = New System.Drawing.Point(-2, 31)
        Me.DataGridViewTasks.MultiSelect = False
        Me.DataGridViewTasks.Name = "DataGridViewTasks"
        Me.DataGridViewTasks.RowHeadersVisible = False
        Me.DataGridViewTasks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewTasks.Size = New System.Drawing.Size(658, 193)
        Me.DataGridViewTasks.TabIndex = 4
        '
        'DataGridViewTextBoxProjectId
        '
        Me.DataGridViewTextBoxProjectId.DataPropertyName = "project_id"
        Me.DataGridViewTextBoxProjectId.HeaderText = "project_id"
        Me.DataGridViewTextBoxProjectId.Name = "DataGridViewTextBoxProjectId"
        Me.DataGridViewTextBoxProjectId.Visible = False
        '
        'DataGridViewProjectTaskId
        '
        Me.DataGridViewProjectTaskId.DataPropertyName = "project_task_id"
        Me.DataGridViewProjectTaskId.HeaderText = "project_task_id"
        Me.DataGridViewProjectTaskId.Name = "DataGridViewProjectTaskId"
        Me.DataGridViewProjectTaskId.Visible = False
        '
        'taskName
        '
        Me.taskName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.taskName.DataPropertyName = "name"
        DataGridViewCellStyle1.NullValue = """"""
        Me.taskName.DefaultCellStyle = DataGridViewCellStyle1
        Me.taskName.HeaderText = "Task Name"
        Me.taskName.MaxInputLength = 65
        Me.taskName.Name = "taskName"
        Me.taskName.Width = 80
        '
        'TaskIdDataGridViewTextBox
        '
        Me.TaskIdDataGridViewTextBox.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TaskIdDataGridViewTextBox.DataPropertyName = "task_id"
        Me.TaskIdDataGridViewTextBox.DataSource = Me.TaskBindingSource
        Me.TaskIdDataGridViewTextBox.DisplayMember = "name"
        Me.TaskIdDataGridViewTextBox.HeaderText = "Task Type"
        Me.TaskIdDataGridViewTextBox.Name = "TaskIdDataGridViewTextBox"
        Me.TaskIdDataGridViewTextBox.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TaskIdDataGridViewTextBox.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TaskIdDataGridViewTextBox.ValueMember = "task_id"
        Me.TaskIdDataGridViewTextBox.Width = 77
        '
        'TaskBindingSource
        '
        Me.TaskBindingSource.DataMember = "task"
        Me.TaskBindingSource.DataSource = Me.DsMain
        '
        'icon
        '
        Me.icon.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.[None]
        Me.icon.DataPropertyName = "icon"
        Me.icon.HeaderText = ""
        Me.icon.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.icon.MinimumWidth = 22
        Me.icon.Name = "icon"
        Me.icon.Width = 22
        '
        'RoundidDataGridViewTextBoxColumn
        '
        Me.RoundidDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.RoundidDataGridViewTextBoxColumn.DataPropertyName = "round_id"
        Me.RoundidDataGridViewTextBoxColumn.DataSource = Me.RoundtimeBindingSource
        Me.RoundidDataGridViewTextBoxColumn.DisplayMember = "name"
        Me.RoundidDataGridViewTextBoxColumn.HeaderText = "Daily Rounding"
        Me.RoundidDataGridViewTextBoxColumn.Name = "RoundidDataGridViewTextBoxColumn"
        Me.RoundidDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RoundidDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.RoundidDataGridViewTextBoxColumn.ValueMember = "round_id"
        Me.RoundidDataGridViewTextBoxColumn.Width = 5
        '
        'RoundtimeBindingSource
        '
        Me.RoundtimeBindingSource.DataMember = "round_time"
        Me.RoundtimeBindingSource.DataSource = Me.DsMain
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "rate"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.RateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.RateDataGridViewTextBoxColumn.HeaderText = "Rate"
        Me.RateDataGridViewTextBoxColumn.MaxInputLength = 10
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        Me.RateDataGridViewTextBoxColumn.Width = 50
        '
        'RatetypeidDataGridViewTextBoxColumn
        '
        Me.RatetypeidDataGridViewTextBoxColumn.DataPropertyName = "rate_type_id"
        Me.RatetypeidDataGridViewTextBoxColumn.DataSource = Me.RatetypeBindingSource
        Me.RatetypeidDataGridViewTextBoxColumn.DisplayMember = "name"
        Me.RatetypeidDataGridViewTextBoxColumn.HeaderText = "Billing"
        Me.RatetypeidDataGridViewTextBoxColumn.Name = "RatetypeidDataGridViewTextBoxColumn"
        Me.RatetypeidDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RatetypeidDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.RatetypeidDataGridViewTextBoxColumn.ValueMember = "rate_type_id"
        Me.RatetypeidDataGridViewTextBoxColumn.Width = 60
        '
        'RatetypeBindingSource
        '
        Me.RatetypeBindingSource.DataMember = "rate_type"
        Me.RatetypeBindingSource.DataSource = Me.DsMain
        '
        'time_spent
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.time_spent.DefaultCellStyle = DataGridViewCellStyle3
        Me.time_spent.HeaderText = "Hours Spent (rounded)"
        Me.time_spent.Name = "time_spent"
        Me.time_spent.ReadOnly = True
        Me.time_spent.Width = 90
        '
        'amt
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.amt.DefaultCellStyle = DataGridViewCellStyle4
        Me.amt.HeaderText = "Calced. Amt."
        Me.amt.Name = "amt"
        Me.amt.ReadOnly = True
        Me.amt.Width = 70
        '
        'progress
        '
        Me.progress.DataPropertyName = "progress"
        Me.progress.DataSource = Me.TaskprogressBindingSource
        Me.progress.DisplayMember = "tp_name"
        Me.progress.HeaderText = "Progress"
        Me.progress.Name = "progress"
        Me.progress.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.progress.ValueMember = "tp_id"
        Me.progress.Visible = False
        Me.progress.Width = 70
        '
        'TaskprogressBindingSource
        '
        Me.TaskprogressBindingSource.DataMember = "task_progress"
        Me.TaskprogressBindingSource.DataSource = Me.DsMain
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewButtonColumn1.DataPropertyName = "progress"
        Me.DataGridViewButtonColumn1.FalseValue = "0"
        Me.DataGridViewButtonColumn1.HeaderText = "Done"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn1.TrueValue = "100"
        Me.DataGridViewButtonColumn1.Width = 39
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "notes"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.HeaderText = "Notes"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ToolTipText = "Notes show when the mouse is over the task on the main window. Use Shift-Enter fo" & _
            "r new line"
        '
        'ProjecttaskBindingSource
        '
        Me.ProjecttaskBindingSource.DataMember = "project_task"
        Me.ProjecttaskBindingSource.DataSource = Me.DsMain
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.ButtonEditActivity)
        Me.Panel4.Controls.Add(Me.PictureBoxSelectedTaskIcon)
        Me.Panel4.Controls.Add(Me.ButtonRemoveActivity)
        Me.Panel4.Controls.Add(Me.LabelActivityTitle)
        Me.Panel4.Controls.Add(Me.ButtonAddActivity)
        Me.Panel4.Location = New System.Drawing.Point(0, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(657, 30)
        Me.Panel4.TabIndex = 30
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(36, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(464, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "The data below was created as you loged time toward this task. But, you can manual" & _
            "ly change it."
        '
        'ButtonEditActivity
        '
        Me.ButtonEditActivity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEditActivity.BackgroundImage = My.Resources.Resources.clock_write_48
        Me.ButtonEditActivity.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonEditActivity.Location = New System.Drawing.Point(544, -1)
        Me.ButtonEditActivity.Name = "ButtonEditActivity"
        Me.ButtonEditActivity.Size = New System.Drawing.Size(30, 30)
        Me.ButtonEditActivity.TabIndex = 27
        Me.ButtonEditActivity.UseVisualStyleBackColor = True
        '
        'PictureBoxSelectedTaskIcon
        '
        Me.PictureBoxSelectedTaskIcon.Location = New System.Drawing.Point(7, 1)
        Me.PictureBoxSelectedTaskIcon.Name = "PictureBoxSelectedTaskIcon"
        Me.PictureBoxSelectedTaskIcon.Size = New System.Drawing.Size(25, 25)
        Me.PictureBoxSelectedTaskIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSelectedTaskIcon.TabIndex = 26
        Me.PictureBoxSelectedTaskIcon.TabStop = False
        '
        'ButtonRemoveActivity
        '
        Me.ButtonRemoveActivity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRemoveActivity.BackgroundImage = My.Resources.Resources.remove
        Me.ButtonRemoveActivity.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonRemoveActivity.Location = New System.Drawing.Point(613, -1)
        Me.ButtonRemoveActivity.Name = "ButtonRemoveActivity"
        Me.ButtonRemoveActivity.Size = New System.Drawing.Size(30, 30)
        Me.ButtonRemoveActivity.TabIndex = 25
        Me.ButtonRemoveActivity.UseVisualStyleBackColor = True
        '
        'LabelActivityTitle
        '
        Me.LabelActivityTitle.AutoSize = True
        Me.LabelActivityTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelActivityTitle.Location = New System.Drawing.Point(35, 2)
        Me.LabelActivityTitle.Name = "LabelActivityTitle"
        Me.LabelActivityTitle.Size = New System.Drawing.Size(75, 13)
        Me.LabelActivityTitle.TabIndex = 0
        Me.LabelActivityTitle.Text = "Activity For "
        '
        'ButtonAddActivity
        '
        Me.ButtonAddActivity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAddActivity.BackgroundImage = My.Resources.Resources.add
        Me.ButtonAddActivity.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonAddActivity.Location = New System.Drawing.Point(579, -1)
        Me.ButtonAddActivity.Name = "ButtonAddActivity"
        Me.ButtonAddActivity.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAddActivity.TabIndex = 24
        Me.ButtonAddActivity.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 33)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Panel1Collapsed = True
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer4.Size = New System.Drawing.Size(659, 154)
        Me.SplitContainer4.SplitterDistance = 167
        Me.SplitContainer4.TabIndex = 30
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.ListViewActivityDaySum)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.DataGridViewActivity)
        Me.SplitContainer5.Size = New System.Drawing.Size(655, 150)
        Me.SplitContainer5.SplitterDistance = 189
        Me.SplitContainer5.TabIndex = 0
        '
        'ListViewActivityDaySum
        '
        Me.ListViewActivityDaySum.AllowColumnReorder = True
        Me.ListViewActivityDaySum.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListViewActivityDaySum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewActivityDaySum.FullRowSelect = True
        Me.ListViewActivityDaySum.HideSelection = False
        Me.ListViewActivityDaySum.LabelWrap = False
        Me.ListViewActivityDaySum.Location = New System.Drawing.Point(0, 0)
        Me.ListViewActivityDaySum.MultiSelect = False
        Me.ListViewActivityDaySum.Name = "ListViewActivityDaySum"
        Me.ListViewActivityDaySum.Size = New System.Drawing.Size(189, 150)
        Me.ListViewActivityDaySum.TabIndex = 32
        Me.ListViewActivityDaySum.UseCompatibleStateImageBehavior = False
        Me.ListViewActivityDaySum.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Day"
        Me.ColumnHeader1.Width = 38
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Actual"
        Me.ColumnHeader2.Width = 62
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Rounded"
        Me.ColumnHeader3.Width = 63
        '
        'DataGridViewActivity
        '
        Me.DataGridViewActivity.AllowUserToAddRows = False
        Me.DataGridViewActivity.AllowUserToDeleteRows = False
        Me.DataGridViewActivity.AllowUserToResizeRows = False
        Me.DataGridViewActivity.AutoGenerateColumns = False
        Me.DataGridViewActivity.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewActivity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartdtDataGridViewTextBoxColumn, Me.DurationDataGridViewTextBoxColumn, Me.notes, Me.activity_id, Me.project_task_id})
        Me.DataGridViewActivity.DataSource = Me.ProjectActivityBindingSource
        Me.DataGridViewActivity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewActivity.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewActivity.Name = "DataGridViewActivity"
        Me.DataGridViewActivity.RowHeadersVisible = False
        Me.DataGridViewActivity.RowHeadersWidth = 20
        Me.DataGridViewActivity.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewActivity.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewActivity.Size = New System.Drawing.Size(462, 150)
        Me.DataGridViewActivity.TabIndex = 28
        '
        'StartdtDataGridViewTextBoxColumn
        '
        Me.StartdtDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.StartdtDataGridViewTextBoxColumn.DataPropertyName = "start_dt"
        DataGridViewCellStyle6.Format = "T"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.StartdtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.StartdtDataGridViewTextBoxColumn.HeaderText = "Started"
        Me.StartdtDataGridViewTextBoxColumn.Name = "StartdtDataGridViewTextBoxColumn"
        Me.StartdtDataGridViewTextBoxColumn.ReadOnly = True
        Me.StartdtDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.StartdtDataGridViewTextBoxColumn.Width = 66
        '
        'DurationDataGridViewTextBoxColumn
        '
        Me.DurationDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.[None]
        Me.DurationDataGridViewTextBoxColumn.DataPropertyName = "duration"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DurationDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DurationDataGridViewTextBoxColumn.HeaderText = "Time Spent (hh:mm:ss)"
        Me.DurationDataGridViewTextBoxColumn.Name = "DurationDataGridViewTextBoxColumn"
        Me.DurationDataGridViewTextBoxColumn.ReadOnly = True
        Me.DurationDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DurationDataGridViewTextBoxColumn.Width = 150
        '
        'notes
        '
        Me.notes.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.notes.DataPropertyName = "notes"
        Me.notes.HeaderText = "Notes"
        Me.notes.Name = "notes"
        Me.notes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'activity_id
        '
        Me.activity_id.DataPropertyName = "activity_id"
        Me.activity_id.HeaderText = "activity_id"
        Me.activity_id.Name = "activity_id"
        Me.activity_id.Visible = False
        Me.activity_id.Width = 40
        '
        'project_task_id
        '
        Me.project_task_id.DataPropertyName = "project_task_id"
        Me.project_task_id.HeaderText = "project_task_id"
        Me.project_task_id.Name = "project_task_id"
        Me.project_task_id.Visible = False
        Me.project_task_id.Width = 40
        '
        'ProjectActivityBindingSource
        '
        Me.ProjectActivityBindingSource.DataMember = "project_activity"
        Me.ProjectActivityBindingSource.DataSource = Me.DsMain
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonSaveProoject)
        Me.Panel1.Controls.Add(Me.ButtonRemoveProject)
        Me.Panel1.Controls.Add(Me.ButtonAddProject)
        Me.Panel1.Controls.Add(Me.LabelProjectDetInfo)
        Me.Panel1.Controls.Add(Me.LabelTitle)
        Me.Panel1.Location = New System.Drawing.Point(3, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(658, 49)
        Me.Panel1.TabIndex = 24
        '
        'ButtonSaveProoject
        '
        Me.ButtonSaveProoject.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSaveProoject.BackgroundImage = My.Resources.Resources.Save
        Me.ButtonSaveProoject.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSaveProoject.Location = New System.Drawing.Point(613, 0)
        Me.ButtonSaveProoject.Name = "ButtonSaveProoject"
        Me.ButtonSaveProoject.Size = New System.Drawing.Size(30, 30)
        Me.ButtonSaveProoject.TabIndex = 26
        Me.ButtonSaveProoject.UseVisualStyleBackColor = True
        '
        'ButtonRemoveProject
        '
        Me.ButtonRemoveProject.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRemoveProject.BackgroundImage = My.Resources.Resources.remove
        Me.ButtonRemoveProject.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonRemoveProject.Location = New System.Drawing.Point(579, 0)
        Me.ButtonRemoveProject.Name = "ButtonRemoveProject"
        Me.ButtonRemoveProject.Size = New System.Drawing.Size(30, 30)
        Me.ButtonRemoveProject.TabIndex = 25
        Me.ButtonRemoveProject.UseVisualStyleBackColor = True
        '
        'ButtonAddProject
        '
        Me.ButtonAddProject.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAddProject.BackgroundImage = My.Resources.Resources.add
        Me.ButtonAddProject.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonAddProject.Location = New System.Drawing.Point(545, 0)
        Me.ButtonAddProject.Name = "ButtonAddProject"
        Me.ButtonAddProject.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAddProject.TabIndex = 24
        Me.ButtonAddProject.UseVisualStyleBackColor = True
        '
        'LabelProjectDetInfo
        '
        Me.LabelProjectDetInfo.AutoEllipsis = True
        Me.LabelProjectDetInfo.AutoSize = True
        Me.LabelProjectDetInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProjectDetInfo.Location = New System.Drawing.Point(3, 28)
        Me.LabelProjectDetInfo.Name = "LabelProjectDetInfo"
        Me.LabelProjectDetInfo.Size = New System.Drawing.Size(88, 13)
        Me.LabelProjectDetInfo.TabIndex = 28
        Me.LabelProjectDetInfo.Text = "Project detail info"
        '
        'LabelTitle
        '
        Me.LabelTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTitle.AutoEllipsis = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(1, 0)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(489, 25)
        Me.LabelTitle.TabIndex = 27
        Me.LabelTitle.Text = "Title (Project Name)"
        '
        'ProjectTableAdapter
        '
        Me.ProjectTableAdapter.ClearBeforeFill = True
        '
        'Rate_typeTableAdapter
        '
        Me.Rate_typeTableAdapter.ClearBeforeFill = True
        '
        'Round_timeTableAdapter
        '
        Me.Round_timeTableAdapter.ClearBeforeFill = True
        '
        'Project_statusTableAdapter
        '
        Me.Project_statusTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = My.Resources.Resources.database_accept
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(414, -1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 30)
        Me.Button1.TabIndex = 26
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackgroundImage = My.Resources.Resources.remove
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Location = New System.Drawing.Point(381, -1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 30)
        Me.Button2.TabIndex = 25
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackgroundImage = My.Resources.Resources.add
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Location = New System.Drawing.Point(348, -1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 30)
        Me.Button3.TabIndex = 24
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Project_activityTableAdapter
        '
        Me.Project_activityTableAdapter.ClearBeforeFill = True
        '
        'TaskTableAdapter
        '
        Me.TaskTableAdapter.ClearBeforeFill = True
        '
        'Project_taskTableAdapter
        '
        Me.Project_taskTableAdapter.ClearBeforeFill = True
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'Task_progressTableAdapter
        '
        Me.Task_progressTableAdapter.ClearBeforeFill = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'fProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(858, 581)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(850, 500)
        Me.Name = "fProject"
        Me.Text = "Projects"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ProjectDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.PanelProjectDetails.ResumeLayout(False)
        Me.PanelProjectDetails.PerformLayout()
        CType(Me.ProjectstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.DataGridViewTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoundtimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RatetypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskprogressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjecttaskBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBoxSelectedTaskIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.DataGridViewActivity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectActivityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

        Me.RoundtimeBindingSource.Sort = "minutes"
    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ComboBoxCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DsMain As stt.dsMain
    Friend WithEvents ProjectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectTableAdapter As stt.dsMainTableAdapters.projectTableAdapter
    Friend WithEvents ProjectDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Created_dtDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBoxStatus As ucComboBoxImage
    Friend WithEvents DataGridViewTasks As stt.ucDataGridView
    Friend WithEvents RatetypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Rate_typeTableAdapter As stt.dsMainTableAdapters.rate_typeTableAdapter
    Friend WithEvents RoundtimeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Round_timeTableAdapter As stt.dsMainTableAdapters.round_timeTableAdapter
    Friend WithEvents ProjectstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Project_statusTableAdapter As stt.dsMainTableAdapters.project_statusTableAdapter
    Friend WithEvents ButtonSaveProoject As System.Windows.Forms.Button
    Friend WithEvents ButtonAddProject As System.Windows.Forms.Button
    Friend WithEvents ButtonRemoveProject As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonRemoveTask As System.Windows.Forms.Button
    Friend WithEvents ButtonAddTask As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBoxStatusFilter As System.Windows.Forms.ComboBox
    Friend WithEvents PanelProjectDetails As System.Windows.Forms.Panel
    Friend WithEvents TaskidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ProjectidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Project_activityTableAdapter As stt.dsMainTableAdapters.project_activityTableAdapter
    Friend WithEvents ProjecttaskBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaskBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaskTableAdapter As stt.dsMainTableAdapters.taskTableAdapter
    Friend WithEvents DataGridViewActivity As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ButtonRemoveActivity As System.Windows.Forms.Button
    Friend WithEvents ButtonAddActivity As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelActivityTitle As System.Windows.Forms.Label
    Friend WithEvents ProjectActivityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents task_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Project_taskTableAdapter As stt.dsMainTableAdapters.project_taskTableAdapter
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelProjectDetInfo As System.Windows.Forms.Label
    Friend WithEvents PictureBoxSelectedTaskIcon As System.Windows.Forms.PictureBox
    Friend WithEvents CustomerTableAdapter As stt.dsMainTableAdapters.customerTableAdapter
    Friend WithEvents ButtonViewCustomers As System.Windows.Forms.Button
    Friend WithEvents TaskprogressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Task_progressTableAdapter As stt.dsMainTableAdapters.task_progressTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ListViewActivityDaySum As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents ButtonEditActivity As System.Windows.Forms.Button
    Friend WithEvents StartdtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DurationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents activity_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents project_task_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents pr_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents project_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxProjectId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewProjectTaskId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taskName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaskIdDataGridViewTextBox As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents icon As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents RoundidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RatetypeidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents time_spent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents progress As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
