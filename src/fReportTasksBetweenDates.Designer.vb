<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fReportTasksBetweenDates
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ProjectTasksTimeSumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New stt.dsReports
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePickerTo = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerFrom = New System.Windows.Forms.DateTimePicker
        Me.UcComboBoxDateRange1 = New stt.ucComboBoxDateRange
        Me.ComboBoxReport = New System.Windows.Forms.ComboBox
        Me.ButtonGo = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ProjectTasksTimeSumTableAdapter = New stt.dsReportsTableAdapters.ProjectTasksTimeSumTableAdapter
        CType(Me.ProjectTasksTimeSumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProjectTasksTimeSumBindingSource
        '
        Me.ProjectTasksTimeSumBindingSource.DataMember = "ProjectTasksTimeSum"
        Me.ProjectTasksTimeSumBindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerTo)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerFrom)
        Me.GroupBox1.Controls.Add(Me.UcComboBoxDateRange1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(354, 81)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Date Filter"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(252, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "To:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(163, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "From:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Date Range:"
        '
        'DateTimePickerTo
        '
        Me.DateTimePickerTo.CustomFormat = ""
        Me.DateTimePickerTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerTo.Location = New System.Drawing.Point(255, 40)
        Me.DateTimePickerTo.Name = "DateTimePickerTo"
        Me.DateTimePickerTo.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerTo.TabIndex = 2
        '
        'DateTimePickerFrom
        '
        Me.DateTimePickerFrom.CustomFormat = ""
        Me.DateTimePickerFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerFrom.Location = New System.Drawing.Point(166, 40)
        Me.DateTimePickerFrom.Name = "DateTimePickerFrom"
        Me.DateTimePickerFrom.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerFrom.TabIndex = 1
        '
        'UcComboBoxDateRange1
        '
        Me.UcComboBoxDateRange1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcComboBoxDateRange1.FormattingEnabled = True
        Me.UcComboBoxDateRange1.Location = New System.Drawing.Point(24, 40)
        Me.UcComboBoxDateRange1.Name = "UcComboBoxDateRange1"
        Me.UcComboBoxDateRange1.Size = New System.Drawing.Size(136, 21)
        Me.UcComboBoxDateRange1.TabIndex = 0
        '
        'ComboBoxReport
        '
        Me.ComboBoxReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxReport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxReport.FormattingEnabled = True
        Me.ComboBoxReport.Location = New System.Drawing.Point(20, 39)
        Me.ComboBoxReport.Name = "ComboBoxReport"
        Me.ComboBoxReport.Size = New System.Drawing.Size(193, 21)
        Me.ComboBoxReport.TabIndex = 4
        '
        'ButtonGo
        '
        Me.ButtonGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGo.Location = New System.Drawing.Point(613, 49)
        Me.ButtonGo.Name = "ButtonGo"
        Me.ButtonGo.Size = New System.Drawing.Size(53, 23)
        Me.ButtonGo.TabIndex = 3
        Me.ButtonGo.Text = "Go"
        Me.ButtonGo.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ComboBoxReport)
        Me.GroupBox2.Location = New System.Drawing.Point(372, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(235, 81)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Report"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsReports_ProjectTasksTimeSum"
        ReportDataSource1.Value = Me.ProjectTasksTimeSumBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "stt.rPieTimeByCustomer.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 99)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(654, 375)
        Me.ReportViewer1.TabIndex = 10
        '
        'ProjectTasksTimeSumTableAdapter
        '
        Me.ProjectTasksTimeSumTableAdapter.ClearBeforeFill = True
        '
        'fReportTasksBetweenDates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(678, 486)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonGo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fReportTasksBetweenDates"
        Me.Text = "Tasks Between Dates"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ProjectTasksTimeSumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UcComboBoxDateRange1 As stt.ucComboBoxDateRange
    Friend WithEvents DateTimePickerFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonGo As System.Windows.Forms.Button
    Friend WithEvents ComboBoxReport As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsReports As stt.dsReports
    Friend WithEvents ProjectTasksTimeSumTableAdapter As stt.dsReportsTableAdapters.ProjectTasksTimeSumTableAdapter
    Friend WithEvents ProjectTasksTimeSumBindingSource As System.Windows.Forms.BindingSource
End Class
