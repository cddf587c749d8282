Public Class fExportActivity

    Private Sub fExportActivity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CustomerTableAdapter.Connection = gGetConn()
        Me.CustomerTableAdapter.Fill(Me.DsMain.customer)
        ' Placeholder row with cust_id -1 lets the user choose all customers; that id reaches
        ' ExportActivity through SelectedValue.
        Dim drv As DataRowView = gAddNew(Me.CustomerBindingSource)
        drv.Item("cust_id") = -1
        drv.Item("name") = " (All) "
        drv.Item("is_active") = 1
        ' Committed so that the sort places it now; left pending, the user's first choice committed it
        ' and the sort moved it above the chosen row.
        drv.EndEdit()
        Me.CustomerBindingSource.Sort = "name"
        ' The sort moved the row to the top: the position (and the combo) follow it there.
        Me.CustomerBindingSource.Position = Me.CustomerBindingSource.IndexOf(drv)
        Me.ComboBoxDateRange.SetDateTimePickers(Me.DateTimePickerFrom, Me.DateTimePickerTo)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim ex As New stt.cExportData
        Dim timeFormat As cExportData.TimeFormat
        ' Both buttons share GroupBox1 and the decimal one starts checked, so exactly one is
        ' checked and timeFormat is always set.
        If Me.RadioButtonDecimalFormat.Checked = True Then
            timeFormat = cExportData.TimeFormat.DecimalFraction
        End If
        If Me.RadioButtonTimerFormat.Checked = True Then
            timeFormat = cExportData.TimeFormat.TimerFraction
        End If
        If Me.OpenFileDialogExport.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            If ex.ExportActivity(Me.OpenFileDialogExport.FileName, CLng(Me.ComboBoxCustomer.SelectedValue), timeFormat, Me.DateTimePickerFrom.Value, Me.DateTimePickerTo.Value) = True Then
                ' The file is opened only when ExportActivity returns True.
                mGlobal.gRun(OpenFileDialogExport.FileName)
            End If
        End If
    End Sub
End Class
