''' <summary>
''' Edits task types in a grid with detail controls. On load, each table adapter gets a connection
''' from gGetConn, the icon, rounding and rate lookup tables are filled, then the task rows, and
''' inactive tasks are greyed. Adding, deleting, reordering and icon changes all work on the
''' in-memory DsMain.task rows through TaskBindingSource. They reach the database only when Save
''' calls the adapter's Update. A task still used by any project cannot be deleted, and closing the
''' form with pending changes asks whether to save, with an option to stay open.
''' </summary>
Public Class fTask

#Region "Form Events"
    Private Sub fTask_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Project_taskTableAdapter.Connection = gGetConn()

        Me.IconTableAdapter.Connection = gGetConn()
        Me.Round_timeTableAdapter.Connection = gGetConn()
        Me.Rate_typeTableAdapter.Connection = gGetConn()
        Me.TaskTableAdapter.Connection = gGetConn()
        gShowTextBesideArrows(NumericUpDownIdle, NumericUpDownDefaultRate)

        ' The lookup tables are filled before the task rows, so the combo boxes and icon lookups
        ' bound to them already have their rows when the tasks bind.
        Me.IconTableAdapter.Fill(Me.DsMain.icon)
        Me.Round_timeTableAdapter.Fill(Me.DsMain.round_time)
        Me.Rate_typeTableAdapter.Fill(Me.DsMain.rate_type)

        Me.TaskTableAdapter.Fill(Me.DsMain.task)
        ' Runs after the task fill so that every grid row exists when its colour is set.
        FlagAllTasksActiveInactive()
        LoadToolTips()
    End Sub
    Private Sub fTask_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Setting Cancel to True keeps the form open, which happens only when the user picks
        ' Cancel in the save prompt.
        e.Cancel = CheckPendingChanges()
    End Sub
    Private Sub fTask_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub LoadToolTips()
        ToolTip1.SetToolTip(ButtonAdd, "New Task Type")
        ToolTip1.SetToolTip(ButtonRemove, "Delete Task Type")
        ToolTip1.SetToolTip(ButtonSave, "Save")

        ToolTip1.SetToolTip(TextBoxName, "Name of task type")

        ToolTip1.SetToolTip(NumericUpDownIdle, "Minutes without user ativity (keyboard or mouse) " & gNL & _
                                              "before automatically stopping all running tasks with this task-type" & gNL & _
                                              "Set to zero minutes to ignore idle time.")

        ToolTip1.SetToolTip(CheckBoxActive, "Flag the task-type as active or inactive." & gNL & _
                            "Useful to hide the task-type from menus when is no loneger used")

        ToolTip1.SetToolTip(IconPictureBox, "Image attached to the task-type")

        ToolTip1.SetToolTip(NumericUpDownDefaultRate, "Default rate for the task-type. It can be overridden on each project")

        ToolTip1.SetToolTip(ComboBoxDefaultRounding, "Default time rounding by day for the task-type. It can be overridden on each project")
        ToolTip1.SetToolTip(ComboDefaultBoxBillingMode, "Default billing mode. It can be overridden on each project")
    End Sub
#End Region

#Region "Buttons"
    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        AddTask()
    End Sub
    Private Sub AddTask()
        'use template-task values
        Dim rowView As DataRowView = Me.TaskBindingSource.AddNew
        Dim rowTemplateTask As DataRow
        ' The default icon is the first entry of the bound icon list, not a task row; an empty
        ' icon list makes this index fail.
        rowTemplateTask = CType(Me.IconBindingSource.List.Item(0), DataRowView).Row
        rowView.Item("name") = "New Task Type"
        rowView.Item("is_active") = 1
        rowView.Item("stop_if_idle_min") = 10
        rowView.Item("auto_resume_from_idle") = True
        rowView.Item("default_rate") = 0
        rowView.Item("default_rate_type_id") = "HR"
        rowView.Item("default_round_id") = "N"
        ' The new row gets one more than the highest order number in the list: with existing
        ' rows numbered 1 to 3 the new one gets 4 and sorts last.
        rowView.Item("order_nr") = CInt(gIfDBNull(DsMain.task.Compute("Max(order_nr)", ""), 0)) + 1
        rowView.Item("icon_id") = rowTemplateTask.Item("icon_id")
        rowView.Item("icon") = CType(rowTemplateTask.Item("icon"), Byte())
        Me.IconPictureBox.Image = cImageManger.ByteToImage(rowTemplateTask.Item("icon"))

        ' Committing the new row makes GetChanges report it and places it in the sorted view.
        ' Mono's AddNew leaves Position on the old row, and EndEdit ends only the current row.
        ' The row is made current only now (not through gAddNew): its bound controls then read
        ' the values set above rather than nulls.
        Me.TaskBindingSource.Position = Me.TaskBindingSource.Count - 1
        Me.TaskBindingSource.EndEdit()
        Me.TaskBindingSource.ResetBindings(False)

    End Sub
    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        RemoveCurrent()
    End Sub
    Private Sub RemoveCurrent()
        ' A row deleted here is only marked for deletion; the database row goes away on the next
        ' Save.
        Dim rowView As DataRowView = CType(TaskBindingSource.Current, DataRowView)
        If rowView Is Nothing Then
            Exit Sub
        End If
        ' Queries the database directly rather than the dataset, so it sees every project link,
        ' including those not loaded into this form.
        If CType(Project_taskTableAdapter.GetDataByTask(rowView.Item("task_id")), dsMain.project_taskDataTable).Count > 0 Then
            MsgBox("The task type cannot be removed because is attached to one or more projects." & gNL & _
           "If you want the system not allow the task type in new projects, you could make it inactive.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Deleting a row added since the last save drops it at once, because it has nothing in the
        ' database to delete.
        rowView.Delete()
    End Sub
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Save()
    End Sub
    Private Sub Save()
        ' Commits the edit still open on the current row first; otherwise the adapter's Update
        ' would not see it.
        TaskBindingSource.EndEdit()
        ' Sends the inserted, changed and deleted task rows to the database in one Update call.
        TaskTableAdapter.Update(DsMain.task)
    End Sub
    Private Function CheckPendingChanges() As Boolean
        TaskBindingSource.EndEdit()
        ' Runs before GetChanges, so the prompt below is skipped when it reports no changed rows.
        gAcceptUnchangedRows(DsMain.task)
        Dim userCancel As Boolean = False
        If DsMain.task.GetChanges Is Nothing Then
            Return userCancel
        End If
        ' OkCancel (1) plus AbortRetryIgnore (2) adds up to 3, the value of YesNoCancel, so the
        ' box shows Yes, No and Cancel, which match the three cases. No lets the form close
        ' without saving.
        Select Case MsgBox("Save changes?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore)
            Case vbYes
                Save()
            Case vbNo
            Case vbCancel
                userCancel = True
        End Select
        Return userCancel
    End Function
    Private Sub ButtonChangeImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeImage.Click
        Try
            If fImagePicker.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                If fImagePicker.ListViewIcons.SelectedItems.Count > 0 Then
                    Dim iconID As Long
                    ' The picker keys each list item by its icon id; the key string is converted
                    ' to a number here to find the matching icon row.
                    iconID = fImagePicker.ListViewIcons.SelectedItems(0).ImageKey
                    Dim rowView As DataRowView = CType(TaskBindingSource.Current, DataRowView)
                    rowView.Item("icon_id") = iconID
                    ' The icon bytes are copied from the icon table into the task row, so the task
                    ' keeps its own image data next to icon_id.
                    rowView.Item("icon") = DsMain.icon.FindByicon_id(iconID).icon
                    Me.IconPictureBox.Image = stt.cImageManger.ByteToImage(DsMain.icon.FindByicon_id(iconID).icon)
                    Me.TaskBindingSource.EndEdit()
                End If
            End If
        Catch ex As Exception
            ' Any failure in this handler, such as no current task row or an id missing from the
            ' icon table, ends up in this message.
            MsgBox("The image could not be changed." & gNL & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub TaskBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskBindingSource.CurrentChanged
        Dim rowView As DataRowView = CType(TaskBindingSource.Current, DataRowView)
        If IsNothing(rowView) Then
            Exit Sub
        End If
        ' A row just added is skipped because AddTask sets the picture box itself before the new
        ' row is committed.
        If rowView.IsNew Then
            Exit Sub
        End If

        Me.IconPictureBox.Image = cImageManger.ByteToImage(rowView.Item("icon"))
        ' Refreshes the colour of the current grid row so an edited active flag shows at once.
        FlagTaskActiveInactive(Me.DataGridViewTasks.CurrentRow)

    End Sub
#End Region

    Private Sub FlagAllTasksActiveInactive()
        Dim dgr As DataGridViewRow
        For Each dgr In DataGridViewTasks.Rows
            FlagTaskActiveInactive(dgr)
        Next
    End Sub
    Private Sub FlagTaskActiveInactive(ByVal rowGrid As DataGridViewRow)
        If rowGrid Is Nothing Then
            Exit Sub
        End If
        ' Works by column position: the third cell is read as the active flag, and zero greys the
        ' text of the second cell while any other value sets it to black.
        If CType(rowGrid.Cells(2).Value, Integer) = 0 Then
            rowGrid.Cells(1).Style.ForeColor = Color.LightGray
        Else
            rowGrid.Cells(1).Style.ForeColor = Color.Black
        End If
    End Sub
    Private Sub ButtonUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp.Click
        moveTask(True)
    End Sub
    Private Sub ButtonDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown.Click
        moveTask(False)
    End Sub
    Private Sub moveTask(ByVal moveUp As Boolean)
        ' Reordering needs at least two rows, and a row already first (moving up) or last (moving
        ' down) stays where it is.
        If Me.TaskBindingSource.Count <= 1 Then Exit Sub
        Dim firstPosition As Integer
        If moveUp = True Then
            firstPosition = 0
        Else
            firstPosition = Me.TaskBindingSource.Count - 1
        End If
        If Me.TaskBindingSource.Position = firstPosition Then Exit Sub

        Dim rowCurrent As DataRow
        Dim rowPrevious As DataRow
        Dim lastOrder As Integer
        Dim newOrder As Integer

        rowCurrent = CType(TaskBindingSource.Current, DataRowView).Row
        lastOrder = rowCurrent.Item("order_nr")
        ' The neighbour is the row just above or below in the binding source's current order.
        rowPrevious = CType(TaskBindingSource.Item(TaskBindingSource.Position + CInt(IIf(moveUp, -1, 1))), DataRowView).Row
        newOrder = rowPrevious.Item("order_nr")

        ' Swaps the two order numbers. If the current row has 3 and the row above has 2, moving up
        ' gives the current row 2 and the neighbour 3.
        rowCurrent.Item("order_nr") = newOrder
        rowPrevious.Item("order_nr") = lastOrder

        ' The swap stays in memory until Save writes both changed rows.
        TaskBindingSource.EndEdit()
    End Sub

    Private Sub NumericUpDownIdle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownIdle.ValueChanged
        ' Zero idle minutes turns idle stopping off, so auto-resume cannot apply; it is unchecked
        ' and locked until the value goes above zero.
        If Me.NumericUpDownIdle.Value <= 0 Then
            Me.CheckBoxAutoResume.Enabled = False
            Me.CheckBoxAutoResume.Checked = False
        Else
            Me.CheckBoxAutoResume.Enabled = True
        End If

    End Sub

    Private Sub NumericUpDown_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownIdle.Leave, NumericUpDownDefaultRate.Leave
        gTakeShownValue(sender)
    End Sub

End Class
