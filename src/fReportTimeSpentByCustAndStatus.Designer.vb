<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fReportTimeSpentByCustAndStatus
    Inherits fBase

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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TimeSpentByCustAndStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New stt.dsReports()
        Me.ReportViewerMain = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ComboBoxCustomer = New System.Windows.Forms.ComboBox()
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxProjStatus = New System.Windows.Forms.ComboBox()
        Me.ProjectStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxHideTasks = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonGo = New System.Windows.Forms.Button()
        Me.CustomerTableAdapter = New stt.dsReportsTableAdapters.CustomerTableAdapter()
        Me.ProjectStatusTableAdapter = New stt.dsReportsTableAdapters.ProjectStatusTableAdapter()
        Me.TimeSpentByCustAndStatusTableAdapter = New stt.dsReportsTableAdapters.TimeSpentByCustAndStatusTableAdapter()
        CType(Me.TimeSpentByCustAndStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TimeSpentByCustAndStatusBindingSource
        '
        Me.TimeSpentByCustAndStatusBindingSource.DataMember = "TimeSpentByCustAndStatus"
        Me.TimeSpentByCustAndStatusBindingSource.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewerMain
        '
        Me.ReportViewerMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsReports_TimeSpentByCustAndStatus"
        ReportDataSource1.Value = Me.TimeSpentByCustAndStatusBindingSource
        Me.ReportViewerMain.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewerMain.LocalReport.ReportEmbeddedResource = "stt.rTimeSpentByCustAndStatus.rdlc"
        Me.ReportViewerMain.Location = New System.Drawing.Point(12, 72)
        Me.ReportViewerMain.Name = "ReportViewerMain"
        Me.ReportViewerMain.ShowBackButton = False
        Me.ReportViewerMain.ShowDocumentMapButton = False
        Me.ReportViewerMain.ShowPromptAreaButton = False
        Me.ReportViewerMain.ShowRefreshButton = False
        Me.ReportViewerMain.ShowStopButton = False
        Me.ReportViewerMain.Size = New System.Drawing.Size(686, 372)
        Me.ReportViewerMain.TabIndex = 0
        '
        'ComboBoxCustomer
        '
        Me.ComboBoxCustomer.DataSource = Me.CustomerBindingSource
        Me.ComboBoxCustomer.DisplayMember = "name"
        Me.ComboBoxCustomer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCustomer.FormattingEnabled = True
        Me.ComboBoxCustomer.Location = New System.Drawing.Point(106, 21)
        Me.ComboBoxCustomer.Name = "ComboBoxCustomer"
        Me.ComboBoxCustomer.Size = New System.Drawing.Size(109, 21)
        Me.ComboBoxCustomer.TabIndex = 1
        Me.ComboBoxCustomer.ValueMember = "cust_id"
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "Customer"
        Me.CustomerBindingSource.DataSource = Me.DsReports
        '
        'ComboBoxProjStatus
        '
        Me.ComboBoxProjStatus.DataSource = Me.ProjectStatusBindingSource
        Me.ComboBoxProjStatus.DisplayMember = "name"
        Me.ComboBoxProjStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxProjStatus.FormattingEnabled = True
        Me.ComboBoxProjStatus.Location = New System.Drawing.Point(325, 21)
        Me.ComboBoxProjStatus.Name = "ComboBoxProjStatus"
        Me.ComboBoxProjStatus.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxProjStatus.TabIndex = 2
        Me.ComboBoxProjStatus.ValueMember = "status_id"
        '
        'ProjectStatusBindingSource
        '
        Me.ProjectStatusBindingSource.DataMember = "ProjectStatus"
        Me.ProjectStatusBindingSource.DataSource = Me.DsReports
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxHideTasks)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ButtonGo)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCustomer)
        Me.GroupBox1.Controls.Add(Me.ComboBoxProjStatus)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(686, 54)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filter"
        '
        'CheckBoxHideTasks
        '
        Me.CheckBoxHideTasks.AutoSize = True
        Me.CheckBoxHideTasks.Location = New System.Drawing.Point(479, 23)
        Me.CheckBoxHideTasks.Name = "CheckBoxHideTasks"
        Me.CheckBoxHideTasks.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxHideTasks.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxHideTasks.TabIndex = 6
        Me.CheckBoxHideTasks.Text = "Hide Tasks"
        Me.CheckBoxHideTasks.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(236, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Project's Status:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(46, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Customer:"
        '
        'ButtonGo
        '
        Me.ButtonGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGo.Location = New System.Drawing.Point(630, 19)
        Me.ButtonGo.Name = "ButtonGo"
        Me.ButtonGo.Size = New System.Drawing.Size(50, 23)
        Me.ButtonGo.TabIndex = 3
        Me.ButtonGo.Text = "Go"
        Me.ButtonGo.UseVisualStyleBackColor = True
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'ProjectStatusTableAdapter
        '
        Me.ProjectStatusTableAdapter.ClearBeforeFill = True
        '
        'TimeSpentByCustAndStatusTableAdapter
        '
        Me.TimeSpentByCustAndStatusTableAdapter.ClearBeforeFill = True
        '
        'fReportTimeSpentByCustAndStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(710, 456)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ReportViewerMain)
        Me.Name = "fReportTimeSpentByCustAndStatus"
        Me.Text = "Project Summary"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TimeSpentByCustAndStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewerMain As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ComboBoxCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxProjStatus As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonGo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DsReports As stt.dsReports
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As stt.dsReportsTableAdapters.CustomerTableAdapter
    Friend WithEvents ProjectStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectStatusTableAdapter As stt.dsReportsTableAdapters.ProjectStatusTableAdapter
    Friend WithEvents CheckBoxHideTasks As System.Windows.Forms.CheckBox
    Friend WithEvents TimeSpentByCustAndStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TimeSpentByCustAndStatusTableAdapter As stt.dsReportsTableAdapters.TimeSpentByCustAndStatusTableAdapter
End Class
