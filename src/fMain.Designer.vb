<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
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
        Me.components = New System.ComponentModel.Container()
        Me.ComboBoxProject = New System.Windows.Forms.ComboBox()
        Me.ProjectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMain = New stt.dsMain()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RunWhenWindowsStartsUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TasksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjectsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskMatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportActivityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendUsFeedBackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlowLayoutPanelTasks = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelCounter = New System.Windows.Forms.Label()
        Me.ProjectTableAdapter = New stt.dsMainTableAdapters.projectTableAdapter()
        Me.ButtonChangeProject = New System.Windows.Forms.Button()
        Me.ButtonPlayStop = New System.Windows.Forms.Button()
        Me.LabelAmount = New System.Windows.Forms.Label()
        Me.NotifyIconMain = New System.Windows.Forms.NotifyIcon(Me.components)
        ' Mono's NotifyIcon(IContainer) does not add itself, so without this it is never disposed
        ' and its finalizer crashes or hangs the exit.
        Me.components.Add(Me.NotifyIconMain)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBoxProject
        '
        Me.ComboBoxProject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxProject.DataSource = Me.ProjectBindingSource
        Me.ComboBoxProject.DisplayMember = "name"
        Me.ComboBoxProject.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxProject.FormattingEnabled = True
        Me.ComboBoxProject.Location = New System.Drawing.Point(12, 50)
        Me.ComboBoxProject.Name = "ComboBoxProject"
        Me.ComboBoxProject.Size = New System.Drawing.Size(247, 21)
        Me.ComboBoxProject.TabIndex = 0
        Me.ComboBoxProject.ValueMember = "project_id"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Selected Project:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.AccountingToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(315, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupToolStripMenuItem, Me.ToolStripSeparator1, Me.RunWhenWindowsStartsUpToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.BackupToolStripMenuItem.Text = "&Backup..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(226, 6)
        '
        'RunWhenWindowsStartsUpToolStripMenuItem
        '
        Me.RunWhenWindowsStartsUpToolStripMenuItem.CheckOnClick = True
        Me.RunWhenWindowsStartsUpToolStripMenuItem.Name = "RunWhenWindowsStartsUpToolStripMenuItem"
        Me.RunWhenWindowsStartsUpToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.RunWhenWindowsStartsUpToolStripMenuItem.Text = "Run When Windows Starts Up"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(226, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomersToolStripMenuItem, Me.TasksToolStripMenuItem, Me.ProjectsToolStripMenuItem, Me.ToolStripSeparator3, Me.MyCompanyToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        Me.CustomersToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CustomersToolStripMenuItem.Text = "&Customers..."
        '
        'TasksToolStripMenuItem
        '
        Me.TasksToolStripMenuItem.Name = "TasksToolStripMenuItem"
        Me.TasksToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.TasksToolStripMenuItem.Text = "&Task Types..."
        '
        'ProjectsToolStripMenuItem
        '
        Me.ProjectsToolStripMenuItem.Name = "ProjectsToolStripMenuItem"
        Me.ProjectsToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ProjectsToolStripMenuItem.Text = "&Projects..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(156, 6)
        '
        'MyCompanyToolStripMenuItem
        '
        Me.MyCompanyToolStripMenuItem.Name = "MyCompanyToolStripMenuItem"
        Me.MyCompanyToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.MyCompanyToolStripMenuItem.Text = "My Company..."
        '
        'AccountingToolStripMenuItem
        '
        Me.AccountingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoicesToolStripMenuItem, Me.FindInvoiceToolStripMenuItem})
        Me.AccountingToolStripMenuItem.Name = "AccountingToolStripMenuItem"
        Me.AccountingToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.AccountingToolStripMenuItem.Text = "Invoicing"
        '
        'InvoicesToolStripMenuItem
        '
        Me.InvoicesToolStripMenuItem.Name = "InvoicesToolStripMenuItem"
        Me.InvoicesToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.InvoicesToolStripMenuItem.Text = "New Invoice..."
        '
        'FindInvoiceToolStripMenuItem
        '
        Me.FindInvoiceToolStripMenuItem.Name = "FindInvoiceToolStripMenuItem"
        Me.FindInvoiceToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.FindInvoiceToolStripMenuItem.Text = "Find Invoice..."
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectsToolStripMenuItem1, Me.TaskMatrixToolStripMenuItem, Me.ToolStripSeparator4, Me.ExportActivityToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.ReportsToolStripMenuItem.Text = "&Reports"
        '
        'ProjectsToolStripMenuItem1
        '
        Me.ProjectsToolStripMenuItem1.Name = "ProjectsToolStripMenuItem1"
        Me.ProjectsToolStripMenuItem1.Size = New System.Drawing.Size(242, 22)
        Me.ProjectsToolStripMenuItem1.Text = "Project Summary"
        '
        'TaskMatrixToolStripMenuItem
        '
        Me.TaskMatrixToolStripMenuItem.Name = "TaskMatrixToolStripMenuItem"
        Me.TaskMatrixToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.TaskMatrixToolStripMenuItem.Text = "Finished Tasks Between Dates..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(239, 6)
        '
        'ExportActivityToolStripMenuItem
        '
        Me.ExportActivityToolStripMenuItem.Name = "ExportActivityToolStripMenuItem"
        Me.ExportActivityToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.ExportActivityToolStripMenuItem.Text = "Export Activity..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LicenseToolStripMenuItem, Me.SendUsFeedBackToolStripMenuItem, Me.CheckForToolStripMenuItem, Me.ToolStripSeparator6, Me.HelpToolStripMenuItem1, Me.ToolStripSeparator2, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.LicenseToolStripMenuItem.Text = "License..."
        '
        'SendUsFeedBackToolStripMenuItem
        '
        Me.SendUsFeedBackToolStripMenuItem.Name = "SendUsFeedBackToolStripMenuItem"
        Me.SendUsFeedBackToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SendUsFeedBackToolStripMenuItem.Text = "Contact Us..."
        '
        'CheckForToolStripMenuItem
        '
        Me.CheckForToolStripMenuItem.Name = "CheckForToolStripMenuItem"
        Me.CheckForToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CheckForToolStripMenuItem.Text = "Check for Updates"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(171, 6)
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.HelpToolStripMenuItem1.Text = "Help..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'FlowLayoutPanelTasks
        '
        Me.FlowLayoutPanelTasks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanelTasks.AutoScroll = True
        Me.FlowLayoutPanelTasks.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanelTasks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanelTasks.Location = New System.Drawing.Point(12, 105)
        Me.FlowLayoutPanelTasks.Name = "FlowLayoutPanelTasks"
        Me.FlowLayoutPanelTasks.Size = New System.Drawing.Size(171, 257)
        Me.FlowLayoutPanelTasks.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Attached Tasks:"
        '
        'LabelCounter
        '
        Me.LabelCounter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCounter.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCounter.Location = New System.Drawing.Point(191, 195)
        Me.LabelCounter.Name = "LabelCounter"
        Me.LabelCounter.Size = New System.Drawing.Size(110, 25)
        Me.LabelCounter.TabIndex = 8
        Me.LabelCounter.Text = "00:00:00"
        Me.LabelCounter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProjectTableAdapter
        '
        Me.ProjectTableAdapter.ClearBeforeFill = True
        '
        'ButtonChangeProject
        '
        Me.ButtonChangeProject.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonChangeProject.BackgroundImage = My.Resources.kate
        Me.ButtonChangeProject.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonChangeProject.Location = New System.Drawing.Point(264, 48)
        Me.ButtonChangeProject.Name = "ButtonChangeProject"
        Me.ButtonChangeProject.Size = New System.Drawing.Size(25, 24)
        Me.ButtonChangeProject.TabIndex = 10
        Me.ButtonChangeProject.UseVisualStyleBackColor = True
        '
        'ButtonPlayStop
        '
        Me.ButtonPlayStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPlayStop.BackgroundImage = My.Resources.play
        Me.ButtonPlayStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonPlayStop.Location = New System.Drawing.Point(215, 120)
        Me.ButtonPlayStop.Name = "ButtonPlayStop"
        Me.ButtonPlayStop.Size = New System.Drawing.Size(60, 60)
        Me.ButtonPlayStop.TabIndex = 12
        Me.ButtonPlayStop.UseVisualStyleBackColor = True
        '
        'LabelAmount
        '
        Me.LabelAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAmount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAmount.Location = New System.Drawing.Point(191, 220)
        Me.LabelAmount.Name = "LabelAmount"
        Me.LabelAmount.Size = New System.Drawing.Size(110, 22)
        Me.LabelAmount.TabIndex = 13
        Me.LabelAmount.Text = "0.00"
        Me.LabelAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotifyIconMain
        '
        Me.NotifyIconMain.Text = "NotifyIcon1"
        Me.NotifyIconMain.Visible = True
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(315, 374)
        Me.Controls.Add(Me.LabelAmount)
        Me.Controls.Add(Me.ButtonPlayStop)
        Me.Controls.Add(Me.ButtonChangeProject)
        Me.Controls.Add(Me.LabelCounter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FlowLayoutPanelTasks)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxProject)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "fMainPos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Location = My.MySettings.Default.fMainPos
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(290, 290)
        Me.Name = "fMain"
        Me.ShowInTaskbar = True
        Me.Text = "Main"
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

        Me.ProjectBindingSource.Sort = "cust_id,created_dt"
    End Sub
    Friend WithEvents ComboBoxProject As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlowLayoutPanelTasks As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelCounter As System.Windows.Forms.Label
    Friend WithEvents DsMain As stt.dsMain
    Friend WithEvents ProjectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectTableAdapter As stt.dsMainTableAdapters.projectTableAdapter
    Friend WithEvents ButtonChangeProject As System.Windows.Forms.Button
    Friend WithEvents ButtonPlayStop As System.Windows.Forms.Button
    Friend WithEvents LabelAmount As System.Windows.Forms.Label
    Friend WithEvents TasksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIconMain As System.Windows.Forms.NotifyIcon
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendUsFeedBackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskMatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MyCompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunWhenWindowsStartsUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents AccountingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportActivityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
