' Lets the user pick one of three embedded report definitions and a date range, fills the
' ProjectTasksTimeSum table for that range and renders the chosen report in the viewer. On load,
' the adapter gets its connection and the date-range combo is tied to the two date pickers. The
' saved selections are then restored. Each combo box writes its index back to user settings
' whenever it changes, and the Go button reads the current selections.
Imports System.Data.SQLite
Imports Microsoft.Reporting.WinForms

Public Class fReportTasksBetweenDates

    Private Sub fTasksBetweenDates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProjectTasksTimeSumTableAdapter.Connection = gGetConn()
        Me.UcComboBoxDateRange1.SetDateTimePickers(Me.DateTimePickerFrom, Me.DateTimePickerTo)
        LoadComoboBoxReports()
        ' The report items must be added first so the restored index is in range. Setting the
        ' index fires the change handlers, which write the same values back to settings.
        ComboBoxReport.SelectedIndex = My.Settings.fReportBetweenDatesReport
        UcComboBoxDateRange1.SelectedIndex = My.Settings.fReportBetweenDatesDateRange
    End Sub

    Private Sub LoadComoboBoxReports()
        Me.ComboBoxReport.Items.Add(New ReportItem("stt.rMatrixTaskByMonth.rdlc", "Time & Money Matrix"))
        Me.ComboBoxReport.Items.Add(New ReportItem("stt.rPieTimeByCustomer.rdlc", "(Graphics) Time By Customer"))
        Me.ComboBoxReport.Items.Add(New ReportItem("stt.rPieTimeByTask.rdlc", "(Graphics) Time By Task Type"))
    End Sub

    Private Sub ButtonGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGo.Click
        Dim dtFrom As DateTime
        Dim dtTo As DateTime
        Dim parameters() As ReportParameter
        Dim reportInfo As String

        Cursor.Current = Cursors.WaitCursor

        dtFrom = Me.DateTimePickerFrom.Value
        dtTo = Me.DateTimePickerTo.Value
        ' Both dates are formatted as yyyy-MM-dd strings, so only the calendar day reaches the
        ' query and any time of day in the pickers is dropped.
        Me.ProjectTasksTimeSumTableAdapter.FillFinishedTasks(Me.dsReports.ProjectTasksTimeSum, Format(dtFrom, "yyyy-MM-dd"), Format(dtTo, "yyyy-MM-dd"))


        reportInfo = "From: " & dtFrom.ToShortDateString & gNL & "To: " & dtTo.ToShortDateString
        parameters = {New ReportParameter("rp_report_info", reportInfo)}

        ' Reset clears the previously loaded definition so a different embedded resource can be
        ' loaded on each click. The data source is then re-added under the name the definitions
        ' bind to.
        Me.ReportViewer1.Reset()
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("dsReports_ProjectTasksTimeSum", Me.ProjectTasksTimeSumBindingSource))

        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = CType(Me.ComboBoxReport.SelectedItem, ReportItem).ReportObj
        ' Parameters are applied after the definition is assigned, so they match the report just
        ' loaded.
        Me.ReportViewer1.LocalReport.SetParameters(parameters)
        Me.ReportViewer1.RefreshReport()

        Cursor.Current = Cursors.Default
    End Sub


    Private Sub fReportTasksBetweenDates_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub ComboBoxReport_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxReport.SelectedIndexChanged
        My.Settings.fReportBetweenDatesReport = Me.ComboBoxReport.SelectedIndex
    End Sub

    Private Sub UcComboBoxDateRange1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcComboBoxDateRange1.SelectedIndexChanged
        My.Settings.fReportBetweenDatesDateRange = Me.UcComboBoxDateRange1.SelectedIndex
    End Sub

    ''' <summary>
    ''' Pairs an embedded-resource name with display text. ToString returns the text so the combo
    ''' box shows it.
    ''' </summary>
    Private Class ReportItem
        Private report As String
        Private reportD As String

        Public Sub New(ByVal reportObj As String, ByVal reportDesc As String)
            Me.report = reportObj
            Me.reportD = reportDesc
        End Sub

        Public ReadOnly Property ReportObj() As String
            Get
                Return Me.report
            End Get
        End Property

        Public ReadOnly Property ReportDesc() As String
            Get
                Return Me.reportD
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return reportD
        End Function

    End Class


End Class
