Public Class fCustomers

    Private Sub fCustomers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerTableAdapter.Connection = gGetConn()
        Me.ProjectTableAdapter.Connection = gGetConn()
        Me.CustomerTableAdapter.Fill(Me.DsMain.customer)
        LoadToolTips()

    End Sub
    Private Sub LoadToolTips()
        Me.ToolTip1.SetToolTip(Me.ButtonAdd, "Create a new customer")
        Me.ToolTip1.SetToolTip(Me.ButtonRemove, "Delete selected customer")
        Me.ToolTip1.SetToolTip(Me.ButtonSave, "Save changes")

    End Sub


    Private Sub fCustomers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Commits the cell being edited first, so GetChanges also sees an unfinished edit.
        Me.DataGridViewCustomers.EndEdit()
        Try
            Me.CustomerBindingSource.EndEdit()
        Catch ex As System.Data.NoNullAllowedException
            ' A blank name is refused as Save refuses it; uncaught here, Mono lost every window.
            MsgBox("Please, enter a valid name for the customer", MsgBoxStyle.Critical)
            e.Cancel = True
            Exit Sub
        End Try
        gAcceptUnchangedRows(Me.DsMain.customer)
        Dim myChanges As DataTable = Me.DsMain.customer.GetChanges
        ' GetChanges returns Nothing when no row changed, so the form closes without a prompt.
        If myChanges Is Nothing Then Exit Sub
        If Me.DsMain.customer.GetChanges.Rows.Count > 0 Then
            Select Case MsgBox("Save changes?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore)
                Case MsgBoxResult.Yes
                    ' A failed save cancels the close and keeps the edits on screen.
                    e.Cancel = Save()
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                Case MsgBoxResult.No

            End Select
        End If


    End Sub


    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        Dim xrow As System.Data.DataRowView
        Try
            xrow = gAddNew(Me.CustomerBindingSource)
            xrow("desc") = ""
            xrow("is_active") = 1
            xrow("name") = "New Customer"
            ' Committed here; Mono's grid doubles the committed row until the bindings are reset.
            Me.CustomerBindingSource.EndEdit()
            Me.CustomerBindingSource.ResetBindings(False)

        Catch ex As Exception
            'Nothing

        End Try

    End Sub


    Private Sub DataGridViewCustomers_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewCustomers.CellValidated, DataGridViewCustomers.CellValueChanged
        If e.ColumnIndex = 0 Then 'column name
            ' Mono's grid raises CellValidated before it stores the cell, and stores each value at
            ' once. The row is kept in edit, as .NET's grid keeps it, so the null set on
            ' CellValueChanged waits for EndEdit; a refused EndEdit there restores the old name.
            CType(Me.CustomerBindingSource.Current, DataRowView).BeginEdit()

            Dim cellValue As Object = Me.DataGridViewCustomers.Rows(e.RowIndex).Cells(0).Value
            If IsDBNull(cellValue) Then Exit Sub
            ' A blank or whitespace-only name becomes null, which Save reports with the name
            ' prompt.
            If CType(cellValue, String).Trim.Length = 0 Then
                Dim xrow As DataRowView
                xrow = Me.CustomerBindingSource.Current
                xrow("name") = Nothing
            End If

        End If

    End Sub

    ''' <summary>
    ''' Handling this event stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub DataGridViewCustomers_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewCustomers.DataError

    End Sub

    Private Sub DataGridViewCustomers_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewCustomers.RowLeave
        ' Mono's grid commits the row it leaves with no DataError, so a refused blank name lost
        ' every window; committed here first, the refusal restores the old name.
        Try
            Me.CustomerBindingSource.EndEdit()
        Catch ex As System.Data.NoNullAllowedException
        End Try
    End Sub

    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        Dim xrow As DataRowView
        Dim custId As Long
        Dim projectAttachedTable As dsMain.projectDataTable

        If Me.CustomerBindingSource.Current Is Nothing Then Exit Sub

        xrow = Me.CustomerBindingSource.Current
        custId = xrow("cust_id")
        projectAttachedTable = Me.ProjectTableAdapter.GetDataByCustIdStatusFlag(custId, 2)
        If projectAttachedTable.Count > 0 Then
            MsgBox("Cannot delete the customer because it has project/s attached." + gNL + "To make the customer not visible try making it inactive", MsgBoxStyle.Critical)
        Else
            ' Only marks the row; the database row is removed by the next Save.
            xrow.Delete()
        End If


    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Save()

    End Sub

    Private Function Save() As Boolean
        Dim cmd As System.Data.SQLite.SQLiteCommand = Nothing
        Dim sql1 As String
        Dim myRow As dsMain.customerRow
        Dim count As Long

        ' The result means "keep the form open": True when nothing was written, False after a
        ' successful update.
        Save = False
        sql1 = "select count(*) from project where  cust_id = @custId  and status_id <> 5 "
        Try
            Me.CustomerBindingSource.EndEdit()

            cmd = New System.Data.SQLite.SQLiteCommand(sql1, gGetConn)

            ' Every inactive row is checked, not only edited ones (Select leaves out deleted rows,
            ' whose values cannot be read). The first one with counted
            ' projects ends the save before Update, so no row is written.
            For Each myRow In Me.DsMain.customer.Select()
                If myRow.is_active = 0 Then
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add(New SQLite.SQLiteParameter("@custId", myRow.cust_id))
                    count = cmd.ExecuteScalar
                    If count > 0 Then
                        MsgBox("Customer """ & myRow.name & """ cannot become inactive because it has " & count & " project/s with status NOT close." & gNL & "Please, change all its projects' status to ""close"" before making it inactive", MsgBoxStyle.Critical)
                        Save = True
                        Exit Function

                    End If

                End If

            Next
            ' Writes added, edited and deleted rows in a single call.
            Me.CustomerTableAdapter.Update(Me.DsMain.customer)

        Catch ex As System.Data.NoNullAllowedException
            MsgBox("Please, enter a valid name for the customer", MsgBoxStyle.Critical)
            Save = True

        Catch ex As Exception
            MsgBox("There was a problem saving the data", MsgBoxStyle.Critical)
            Save = True

        Finally
            ' cmd is still Nothing if the failure came before it was created; the inner Try
            ' absorbs that.
            Try
                cmd.Dispose()
            Catch ex As Exception
                'NOTHING
            End Try
        End Try

    End Function

    Private Sub fCustomers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

End Class
