' Loads customer and project-status lists into the combo boxes when the form opens. On each button
' click, it fills the time-spent table using the two selected IDs. It then passes a filter summary
' and a hide-details flag to the local report and redraws it. The load handler must run first so
' both combo boxes have selections.
Imports Microsoft.Reporting.WinForms

Public Class fReportTimeSpentByCustAndStatus

    Private Sub fReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each adapter gets its connection from gGetConn before any Fill runs.
        TimeSpentByCustAndStatusTableAdapter.Connection = gGetConn()
        ProjectStatusTableAdapter.Connection = gGetConn()
        CustomerTableAdapter.Connection = gGetConn()

        '.. fill comboboxes with list and set them to "All"
        ProjectStatusTableAdapter.FillByOpenCloseAll(DsReports.ProjectStatus)
        CustomerTableAdapter.Fill(DsReports.Customer)

        ' Sorting comes before the index is set, so the status default is the first row in name
        ' order.
        ProjectStatusBindingSource.Sort = "name"

        ComboBoxCustomer.SelectedIndex = 0
        ComboBoxProjStatus.SelectedIndex = 0

    End Sub

    Private Sub ButtonGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGo.Click

        ' CLng converts each combo box's SelectedValue into the ID that filters the rows.
        TimeSpentByCustAndStatusTableAdapter.FillByCustAndStatus( _
                DsReports.TimeSpentByCustAndStatus, _
                CLng(ComboBoxCustomer.SelectedValue), CLng(ComboBoxProjStatus.SelectedValue))

        '.. let user know what is filtered 
        Dim rpFilter As String = _
            "Customer: " & CStr(CType(CustomerBindingSource.Current, DataRowView)!name) & gNL & _
            "Project Status: " & CStr(CType(ProjectStatusBindingSource.Current, DataRowView)!name)

        Dim pReportInfo As New ReportParameter("rp_report_info", rpFilter)
        ' The checkbox value is sent as the string "True" or "False".
        Dim pHide_details As New ReportParameter("rp_hide_details", CheckBoxHideTasks.Checked.ToString)

        Dim rp() As ReportParameter = {pReportInfo, pHide_details}
        ' The parameters are set before RefreshReport so the redraw uses the new values.
        ReportViewerMain.LocalReport.SetParameters(rp)

        ReportViewerMain.RefreshReport()

    End Sub

    Private Sub fReportTimeSpentByCustAndStatus_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Settings are saved before the form is disposed.
        My.Settings.Save()
        Me.Dispose()
    End Sub


End Class
