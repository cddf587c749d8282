''' <summary>
''' The report windows as the user drives them: the window fills its adapter and sets the report's
''' parameters, and the viewer (the ReportViewer stand-in) shows both as text.
''' </summary>
Public Class ReportWindowTests

    ' Go shows the chosen customer's tasks with their amounts, and the filter as text.
    <Fact>
    Public Sub TimeSpentReport_ShowsTheChosenCustomersTasks()
        AddActivity(StartProgram())
        Dim form As New fReportTimeSpentByCustAndStatus
        form.Show()
        form.ComboBoxCustomer.SelectedValue = 1L
        form.CheckBoxHideTasks.Checked = True
        form.ButtonGo.PerformClick()
        Dim report As String = form.ReportViewerMain.Controls(0).Text
        form.Close()

        Assert.Contains("rp_report_info: Customer: Acme", report)
        Assert.Contains("rp_hide_details: True", report)
        ' Two hours at 40.
        Assert.Contains("taskAmt: 80.00", report)
        Assert.DoesNotContain("Backend", report)
    End Sub

    ' A custom range reaches the query and the report's parameter; February is left out.
    <Fact>
    Public Sub TasksBetweenDatesReport_SumsTheChosenRange()
        AddActivity(StartProgram())
        Dim form As New fReportTasksBetweenDates
        form.Show()
        form.UcComboBoxDateRange1.SelectedIndex = 8
        form.DateTimePickerFrom.Value = New Date(2024, 1, 1)
        form.DateTimePickerTo.Value = New Date(2024, 1, 31)
        form.ComboBoxReport.SelectedIndex = 1
        form.ButtonGo.PerformClick()
        Dim report As String = form.ReportViewer1.Controls(0).Text
        form.Close()

        Assert.Contains("Report: stt.rPieTimeByCustomer.rdlc", report)
        Assert.Contains("From: " & New Date(2024, 1, 1).ToShortDateString, report)
        ' January: 1.5 hours at 40, and the fixed 500.
        Assert.Contains(" 60.00 ", report)
        Assert.Contains(" 500.00 ", report)
        Assert.DoesNotContain("2024-02", report)
    End Sub

End Class
