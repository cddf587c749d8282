''' <summary>
''' Manages the projects of one customer at a time, each project's tasks and each task's timed
''' activity records, all held in a shared dataset that SQLite table adapters fill and write.
''' Choosing a customer fills the project list. Moving to a project loads its activity and tasks and
''' works out each task's rounded hours and amount. Choosing a task builds a per-day summary list,
''' and selecting a day there filters the activity grid. Edits stay in the dataset until Save writes
''' projects, then tasks, then activity; leaving a project or closing the form first asks whether to
''' keep pending changes. New rows take ids counted up from the table maxima read at load.
''' </summary>
Public Class fProject
    Inherits fBase
    ''' <summary>
    ''' Counts every project in the database, not only the current customer's; add compares this
    ''' count with the trial limit.
    ''' </summary>
    Private mCMDCountProjects As SQLite.SQLiteCommand
    Private mCMDTaskActivityDailySum As SQLite.SQLiteCommand
    ''' <summary>
    ''' Customer and project to select once the projects are filled. A customer id of -1 makes
    ''' CheckGoToDialogProject do nothing. SetDialogParameters sets these before load, and Save sets
    ''' them briefly to reselect the project it just saved.
    ''' </summary>
    Private mDialogCustId As Long = -1
    Private mDialogProjectId As Long = -1
    ''' <summary>
    ''' Each counter holds the last id used, not the next one. SetMaxIds loads the table maximum and
    ''' every add increments before assigning, so an empty table gives 1 as its first id.
    ''' </summary>
    Private mNextProjectId As Long = -1
    Private mNextProjectTaskId As Long = -1
    Private mNextActivityId As Long = -1
    ''' <summary>
    ''' Set only while remove deletes and saves. It stops PositionChanged from prompting or loading
    ''' a project, and it makes Save skip its name and status checks.
    ''' </summary>
    Private mFlagRemovingProject As Boolean = False
    ''' <summary>
    ''' Set while add inserts and positions the new row, so moving to it does not prompt about the
    ''' new row itself.
    ''' </summary>
    Private mFlagAddingProject As Boolean = False
    ''' <summary>
    ''' Compared with the project's status_id in Save; any other status marks the project's tasks as
    ''' done.
    ''' </summary>
    Private mProjectStatusWorking As Integer = 1
    ''' <summary>
    ''' Position of the project that was current before the latest move. PositionChanged updates it
    ''' only after calling CheckPendingChanges, so a save started from that prompt checks the
    ''' project being left, not the one moved to.
    ''' </summary>
    Private mProjectCurrPosToSave As Integer = -1

    Private Sub fProject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CreateSQL()

        ' Every adapter and the status combo share the single connection returned by gGetConn.
        ComboBoxStatus.Connection = gGetConn()
        ProjectTableAdapter.Connection = gGetConn()
        Project_statusTableAdapter.Connection = gGetConn()
        Project_taskTableAdapter.Connection = gGetConn()
        Project_activityTableAdapter.Connection = gGetConn()
        CustomerTableAdapter.Connection = gGetConn()
        Rate_typeTableAdapter.Connection = gGetConn()
        TaskTableAdapter.Connection = gGetConn()
        Round_timeTableAdapter.Connection = gGetConn()
        Task_progressTableAdapter.Connection = gGetConn()

        ' Lookup tables for rounding, billing, status, active task types and progress are filled
        ' once per opening; adds and grid combos pick from these copies.
        Round_timeTableAdapter.Fill(DsMain.round_time)
        Rate_typeTableAdapter.Fill(DsMain.rate_type)
        Project_statusTableAdapter.FillOpenClose(DsMain.project_status)
        TaskTableAdapter.FillByActive(DsMain.task)
        Task_progressTableAdapter.Fill(DsMain.task_progress)

        ' Sorting by task and then by start time keeps each task's records in time order.
        ' RefreshTaskActivityListView relies on this when it compares a row's date with the next
        ' row's.
        ProjectActivityBindingSource.Sort = "project_task_id, start_dt"

        ' LoadCustomers fills the projects for the remembered customer; CheckGoToDialogProject
        ' then replaces that choice with the requested customer and project, if any were set.
        LoadCustomers()
        CheckGoToDialogProject()

        ' The counters take the database maxima, not those of the rows loaded for this customer.
        SetMaxIds()

        ' Mono maximizes the window only after Load, and a split container with no fixed panel
        ' scaled the distances set here as it grew, so each opening saved larger ones. Panel 1 of each
        ' is fixed in the designer. The task grid's distance is set before the details', which
        ' shrinks its container.
        SplitContainer1.SplitterDistance = My.Settings.fProjectSplit1Distance
        SplitContainer3.SplitterDistance = My.Settings.fProjectSplit3Distance
        SplitContainer2.SplitterDistance = My.Settings.fProjectSplit2Distance
        SplitContainer4.SplitterDistance = My.Settings.fProjectSplit4Distance

        ' NotCustomersYet and NoTaskTypesYet only prompt here; their results are ignored and the
        ' form opens either way.
        LoadToolTips()
        NotCustomersYet()
        NoTaskTypesYet()
    End Sub

    Private Sub LoadToolTips()
        ToolTip1.SetToolTip(ButtonViewCustomers, "Update Customers")
        ToolTip1.SetToolTip(ButtonAddProject, "New Project")
        ToolTip1.SetToolTip(ButtonRemoveProject, "Delete Project")
        ToolTip1.SetToolTip(ButtonSaveProoject, "Save")
        ToolTip1.SetToolTip(ButtonAddTask, "New Task")
        ToolTip1.SetToolTip(ButtonRemoveTask, "Detele Task")
        ToolTip1.SetToolTip(ButtonEditActivity, "Edit Selected Activity Record")
        ToolTip1.SetToolTip(ButtonAddActivity, "Add Activity Manualy")
        ToolTip1.SetToolTip(ButtonRemoveActivity, "Delete Activity")

        ToolTip1.SetToolTip(ComboBoxStatus, "Project's status." & gNL & "Only projects with " & Chr(34) & "Working" & Chr(34) & " status are visible on the main counter window")
        ' Columns are looked up by their designer names, so renaming a column in the designer
        ' needs the same change here.
        DataGridViewTasks.Columns("taskName").ToolTipText = "Name of the task or file to start working on. It can be left blank"
        DataGridViewTasks.Columns("TaskIdDataGridViewTextBox").ToolTipText = "The task-type attached to the task"
        DataGridViewTasks.Columns("RoundidDataGridViewTextBoxColumn").ToolTipText = "Time and money calculations will round the time spent using the selected option." & gNL & _
        "Rounding calculation are on PER DAY basis." & gNL & _
        "Example: " & gNL & _
        "Task " & Chr(34) & "A" & Chr(34) & " is setup with rounding mode " & Chr(34) & "Upper 30 min" & Chr(34) & "." & gNL & _
        "On DAY 1 you spend 10 minutes. Total calculated = 30 minutes (rounded up from 10 minutes)" & gNL & _
        "Later, on the SAME DAY you spend 25 minutes. Total calculated = 60 minutes. (rounded up from 35 minutes (10+25))" & gNL & _
        "The NEXT DAY you spend 5 minutes. Total calculated = 90 minutes. (rounded up from 5 minutes + 60 minutes from DAY 1)"

        DataGridViewTasks.Columns("RateDataGridViewTextBoxColumn").ToolTipText = "Amount to charge for the task." & gNL & "If the billing mode is " & Chr(34) & "houry" & Chr(34) & " this is the hourly rate" & gNL & "If the billing mode is " & Chr(34) & "fixed" & Chr(34) & " this is the total amount regardles of the time spent on this task."

        DataGridViewTasks.Columns("RatetypeidDataGridViewTextBoxColumn").ToolTipText = "Fixed: the amount to charge will be what's on task's " & Chr(34) & "rate" & Chr(34) & ". Reports will be able to show the average houry rate." & gNL & "Hourly: the amount to charge will be the " & Chr(34) & "rate" & Chr(34) & " multiplied by the hours spent on the task (rounded if apply)"
        DataGridViewTasks.Columns("time_spent").ToolTipText = "Summarized time spent (rounded if applies) based on the activity"
        DataGridViewTasks.Columns("amt").ToolTipText = "Calculated amount to charge for the task (so far)"
        DataGridViewTasks.Columns("progress").ToolTipText = "Task's progress." & gNL & "The tasks marked as finished (100%) will not be visible on the main counter window." & gNL & "When the project's status is set to " & Chr(34) & "closed" & Chr(34) & " each task's progress is automatically set to 100%"

        DataGridViewActivity.Columns("StartdtDataGridViewTextBoxColumn").ToolTipText = "Date and time each activity record started"
        DataGridViewActivity.Columns("DurationDataGridViewTextBoxColumn").ToolTipText = "Duration of each activity record. It cannot be more than 23 hours 59 minutes and 59 seconds." & gNL & "IMPORTANT: the system lets you create more than 24 hours for one day if you split the activity in more than one record"
        DataGridViewActivity.Columns("notes").ToolTipText = "Activity notes. Useful for activities created manually."

    End Sub

    Private Sub fProject_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Splitter distances are stored before the pending-changes prompt, so they are saved even
        ' when the close is cancelled.
        My.Settings.fProjectSplit1Distance = SplitContainer1.SplitterDistance
        My.Settings.fProjectSplit2Distance = SplitContainer2.SplitterDistance
        My.Settings.fProjectSplit3Distance = SplitContainer3.SplitterDistance
        My.Settings.fProjectSplit4Distance = SplitContainer4.SplitterDistance
        My.Settings.Save()

        ' CheckPendingChanges returns True on Cancel or a failed save, which keeps the form open.
        e.Cancel = CheckPendingChanges()
    End Sub

    Private Sub SetMaxIds()
        Dim cmd As New SQLite.SQLiteCommand(gGetConn())
        Dim dr As SQLite.SQLiteDataReader

        ' coalesce turns the maximum of an empty table from NULL into 0, so CLng never receives
        ' DBNull and the first new id is 1.
        cmd.CommandText = "select coalesce(max(project_id),0) as maxId from project"
        dr = cmd.ExecuteReader
        If dr.Read Then
            mNextProjectId = CLng(dr("maxId"))
        End If
        dr.Close()

        cmd.CommandText = "select coalesce(max(project_task_id),0) as maxId from project_task"
        dr = cmd.ExecuteReader
        If dr.Read Then
            mNextProjectTaskId = CLng(dr("maxId"))
        End If
        dr.Close()

        cmd.CommandText = "select coalesce(max(activity_id),0) as maxId from project_activity"
        dr = cmd.ExecuteReader
        If dr.Read Then
            mNextActivityId = CLng(dr("maxId"))
        End If
        dr.Close()
        cmd.Dispose()
    End Sub

    Private Sub ButtonAddProject_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddProject.Click
        add()
    End Sub

    Private Sub add()
        ' The trial check comes before anything else. For example, with a limit of 3 and 3
        ' projects already in the database, no project is added.
        If Not gLicense.WorkAsFullVersion Then
            If CLng(mCMDCountProjects.ExecuteScalar) >= gLicense.getMaxProjectsForTrial Then
                gNeedFullVerMsg("Need a license to create more than " & gLicense.getMaxProjectsForTrial & " projects")
                Return
            End If
        End If

        If CustomerBindingSource.Current Is Nothing Then
            MsgBox("Please, select a customer before creating a new project", MsgBoxStyle.Information)
            Return
        Else
            ' Pending edits on the current project are resolved first; Cancel or a failed save
            ' stops the add.
            If CheckPendingChanges() Then Return
            mFlagAddingProject = True
            Dim dv As DataRowView = CustomerBindingSource.Current

            mNextProjectId = mNextProjectId + 1

            ' The new row exists only in the dataset until the next Save. It belongs to the
            ' selected customer, and its non-empty default name passes Save's name check.
            Dim newProject As dsMain.projectRow = DsMain.project.AddprojectRow(mNextProjectId, 1, dv.Item("cust_id"), "New Project", Nothing, Nothing, Nothing, gGetNow, False, Nothing, Nothing, "")
            ' Find locates the row in the name-sorted view. Setting Position, when it changes,
            ' raises PositionChanged, which loads the empty project while mFlagAddingProject holds
            ' off the prompt.
            ProjectBindingSource.Position = ProjectBindingSource.Find("project_id", mNextProjectId)

            ' FillProjects disables the panel when a customer has no projects, so the panel is
            ' enabled again for that customer's first project.
            If Not PanelProjectDetails.Enabled Then
                PanelProjectDetails.Enabled = True
            End If
            mFlagAddingProject = False
        End If
    End Sub

    Private Sub ButtonSaveProoject_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSaveProoject.Click
        Save()
    End Sub

    Private Function Save() As Boolean
        Try
            Dim statusChanged As Boolean = False

            ' EndEdit on all three sources pushes values still held in bound controls into the
            ' tables before they are checked and written.
            ProjectBindingSource.EndEdit()
            ProjecttaskBindingSource.EndEdit()
            ProjectActivityBindingSource.EndEdit()

            Dim projectRow As DataRowView = Nothing
            Dim rowProjectTask As DataRow

            ' The range check covers -1 and a position left stale after rows vanished. In both
            ' cases the name and status checks are skipped, but the tables are still written.
            If mProjectCurrPosToSave >= 0 And mProjectCurrPosToSave < ProjectBindingSource.Count Then
                projectRow = ProjectBindingSource.Item(mProjectCurrPosToSave)
            End If

            If projectRow IsNot Nothing And mFlagRemovingProject = False Then

                ' A blank or all-space name stops the save before any table is written.
                If CStr(projectRow.Item("name")).Trim.Length = 0 Then
                    MsgBox("Please, enter a valid name for the project", MsgBoxStyle.Exclamation)
                    Exit Function
                End If

                ' SetProject fills project_task with the current project's tasks only, so any
                ' status other than Working raises each of those tasks to 100%. For example, tasks
                ' at 40 and 100 become 100 and 100, and the message below is shown.
                If CInt(projectRow.Item("status_id")) <> mProjectStatusWorking Then
                    For Each rowProjectTask In DsMain.project_task
                        If CInt(rowProjectTask.Item("progress")) <> 100 Then
                            rowProjectTask.Item("progress") = 100
                            statusChanged = True
                        End If
                    Next
                End If
            End If

            ' The order matters for inserts: a new project must exist before its tasks, and a task
            ' before its activity.
            ProjectTableAdapter.Update(DsMain.project)
            Project_taskTableAdapter.Update(DsMain.project_task)
            Project_activityTableAdapter.Update(DsMain.project_activity)

            ' Refilling re-sorts the list and can move the saved project. Its customer and project
            ' ids go into the dialog fields so CheckGoToDialogProject reselects it, and they are
            ' cleared afterwards so later calls do nothing.
            If ProjectBindingSource.Current IsNot Nothing Then
                mDialogCustId = CType(CType(CustomerBindingSource.Current, DataRowView).Item("cust_id"), Long)
                mDialogProjectId = CType(CType(ProjectBindingSource.Current, DataRowView).Item("project_id"), Long)

                FillProjects()
                CheckGoToDialogProject()

                mDialogCustId = -1
                mDialogProjectId = -1
            End If
            If statusChanged Then MsgBox("Since the project's status is " & Chr(34) & "Close" & Chr(34) & ", all its were marked as " & Chr(34) & "Done" & Chr(34), MsgBoxStyle.Exclamation)

        Catch ex As Exception
            MsgBox("There was a problem saving the data" & gNL & "Error:" & ex.Message, MsgBoxStyle.Critical)
            ' Only an exception sets True; a normal finish leaves the Function's default of False.
            Save = True
        End Try

    End Function

    Private Sub ButtonRemoveProject_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRemoveProject.Click
        remove()
    End Sub

    Private Sub remove()
        Dim dvProject As DataRowView = ProjectBindingSource.Current
        If dvProject Is Nothing Then
            Return
        Else
            ' project_activity holds only the current project's activity, so any record, saved or
            ' not, blocks the removal.
            If DsMain.project_activity.Rows.Count > 0 Then
                MsgBox("The project cannot be removed because there is activity attached to it")
                Return
            End If
            If MsgBox("Are you sure you want to delete the project " & Chr(34) & dvProject.Item("name") & Chr(34) & gNL & "This operation cannot be undone", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                ' The grid leaves its cell first, as RemoveTask does.
                DataGridViewTasks.CurrentCell = Nothing
                ' Tasks are removed from the end so the remaining indices stay valid. Each removal
                ' deletes a dataset row, and the Save below then deletes it from the database.
                While ProjecttaskBindingSource.Count > 0
                    ProjecttaskBindingSource.RemoveAt(ProjecttaskBindingSource.Count - 1)
                End While

                ' The flag keeps Save from checking the deleted row's name and status, and keeps
                ' PositionChanged from prompting while the list shrinks.
                mFlagRemovingProject = True
                dvProject.Row.Delete()
                Save()
                mFlagRemovingProject = False

                ProjectBindingSource.MoveFirst()
                ' MoveFirst raises no PositionChanged when the first row is already current, so the
                ' project now current is loaded as choosing it does.
                ProjectBindingSource_PositionChanged(ProjectBindingSource, EventArgs.Empty)
            End If
        End If
    End Sub

    Private Sub ProjectBindingSource_PositionChanged(sender As Object, e As System.EventArgs) Handles ProjectBindingSource.PositionChanged
        If Not mFlagRemovingProject Then
            If Not mFlagAddingProject Then
                ' During an add, the new row is itself a pending change, so no prompt is shown.
                CheckPendingChanges()
            End If
            ' Mono raises this at position -1 while the list resets, where Current throws.
            Dim dvProject As DataRowView = If(ProjectBindingSource.Position < 0, Nothing, ProjectBindingSource.Current)
            If dvProject IsNot Nothing Then
                SetProject(CLng(dvProject.Item("project_id")), CStr(dvProject.Item("name")))
            End If
        End If
        ' Recorded last, after any prompt and load, so during the prompt Save still sees the
        ' position being left.
        mProjectCurrPosToSave = ProjectBindingSource.Position
    End Sub

    Private Sub ProjectBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles ProjectBindingSource.ListChanged
        ' A new name moves the project in the name sort. Mono's currency manager stays at the old
        ' index, where the next edits landed on another project; the position follows the row as
        ' .NET's does, with no prompt or reload, since the same project stays shown.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved AndAlso e.OldIndex = ProjectBindingSource.Position Then
            RemoveHandler ProjectBindingSource.PositionChanged, AddressOf ProjectBindingSource_PositionChanged
            ProjectBindingSource.Position = e.NewIndex
            AddHandler ProjectBindingSource.PositionChanged, AddressOf ProjectBindingSource_PositionChanged
            ' Kept equal to the new index so a later save checks this same project.
            mProjectCurrPosToSave = e.NewIndex
        End If
    End Sub

    Private Sub SetProject(ByVal prId As Long, ByVal prName As String)
        ' Activity is filled before tasks because CalcTaskTimeAndAmount reads the activity table
        ' while the task rows are walked.
        Project_activityTableAdapter.FillByProject(DsMain.project_activity, prId)
        PopulateDuration()
        ' Mono's grid keeps editing (EditOnEnter) a task row that the refill removes; committing
        ' it later throws, so the edit ends first.
        DataGridViewTasks.EndEdit()
        Project_taskTableAdapter.FillByProject(DsMain.project_task, prId)

        Dim projectTotalAmt As Double = 0
        Dim projectTotalTime As New TimeSpan

        ' Each task's hours and amount are written into its grid cells and then added to the
        ' project totals; time_spent is in hours.
        For Each row As DataGridViewRow In DataGridViewTasks.Rows
            CalcTaskTimeAndAmount(row)
            projectTotalTime += TimeSpan.FromHours(CType(row.Cells("time_spent").Value, Double))
            projectTotalAmt += CType(row.Cells("amt").Value, Double)
            StrikeOutFinishedTask(row)
        Next

        ' Zero hours are replaced by 1 so there is no division by zero, and the average then
        ' equals the total amount. For example, 5.5 hours and 440 in total give 80 per hour.
        Dim hourlyAvg As Double = projectTotalTime.TotalHours
        If hourlyAvg = 0 Then hourlyAvg = 1
        hourlyAvg = projectTotalAmt / hourlyAvg

        LabelTitle.Text = prName
        LabelProjectDetInfo.Text = "Total Amount: " & FormatCurrency(projectTotalAmt, 2) & "  --  Total Rounded Hours: " & projectTotalTime.TotalHours & "  --  Hourly Average: " & FormatCurrency(hourlyAvg, 2)

    End Sub

    Private Function CheckPendingChanges() As Boolean
        Dim cancel As Boolean = False
        If HasPendingChanges() Then
            ' The two style flags add up to the Yes/No/Cancel button set (1 + 2 = 3), which is why
            ' the cases test Yes, No and Cancel.
            Select Case MsgBox("Save changes?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore)
                Case MsgBoxResult.Yes
                    ' A failed save keeps the changes and counts as Cancel.
                    cancel = Save()
                Case MsgBoxResult.No
                    ' No discards every unsaved change in all three tables, not only those of the
                    ' current project.
                    DsMain.project.RejectChanges()
                    DsMain.project_task.RejectChanges()
                    DsMain.project_activity.RejectChanges()
                Case MsgBoxResult.Cancel
                    cancel = True
            End Select
        End If
        Return cancel
    End Function

    Private Function HasPendingChanges() As Boolean
        ' Grid and binding-source edits are ended first, so values still being typed count as
        ' changes.
        DataGridViewTasks.EndEdit()
        DataGridViewActivity.EndEdit()
        ProjectBindingSource.EndEdit()
        ProjecttaskBindingSource.EndEdit()
        ProjectActivityBindingSource.EndEdit()
        gAcceptUnchangedRows(DsMain.project)
        gAcceptUnchangedRows(DsMain.project_activity)
        gAcceptUnchangedRows(DsMain.project_task)

        ' GetChanges returns Nothing when a table has no added, modified or deleted rows.
        If DsMain.project.GetChanges IsNot Nothing Or DsMain.project_activity.GetChanges IsNot Nothing Or DsMain.project_task.GetChanges IsNot Nothing Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub SetDialogParameters(ByVal custId As Long, ByVal projectId As Long)
        ' These values are acted on when Load reaches CheckGoToDialogProject.
        mDialogCustId = custId
        mDialogProjectId = projectId
    End Sub

    Private Sub CheckGoToDialogProject()
        If mDialogCustId = -1 Then Return
        Dim found As Integer
        ' When the selection changes, setting the customer refills the projects through the
        ' combo's SelectedIndexChanged. The project is then searched in that list, and if its id
        ' is not found the position stays where the fill left it.
        ComboBoxCustomer.SelectedValue = mDialogCustId

        found = ProjectBindingSource.Find("project_id", mDialogProjectId)
        If found >= 0 Then ProjectBindingSource.Position = found
    End Sub

    Private Sub fProject_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub ButtonViewCustomers_Click(sender As Object, e As EventArgs) Handles ButtonViewCustomers.Click
        ' After the customer dialog closes, the customers and their projects are reloaded.
        fCustomers.ShowDialog()
        LoadCustomers()
        FillProjects()
    End Sub

    Private Sub LoadCustomers()
        ' The filter index comes from settings; -1 falls back to index 2.
        ComboBoxStatusFilter.SelectedIndex = My.Settings.fProjectStatusFilter
        If ComboBoxStatusFilter.SelectedIndex = -1 Then ComboBoxStatusFilter.SelectedIndex = 2

        CustomerTableAdapter.FillActiveOnly(DsMain.customer)

        CustomerBindingSource.Sort = "name"
        ' The remembered customer is reselected; when the selection ends at index 0, the projects
        ' are filled here directly.
        ComboBoxCustomer.SelectedValue = My.Settings.fProjectLastCustomer
        If ComboBoxCustomer.SelectedIndex = 0 Then
            FillProjects()
        End If
    End Sub

    Private Sub ComboBoxStatusFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStatusFilter.SelectedIndexChanged
        My.Settings.fProjectStatusFilter = ComboBoxStatusFilter.SelectedIndex
        My.Settings.Save()
        FillProjects()
    End Sub

    Private Sub ComboBoxCustomer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxCustomer.SelectedIndexChanged
        FillProjects()
    End Sub

    Private Sub FillProjects()
        If ComboBoxCustomer.SelectedItem Is Nothing Then
            ' With no customer, every dependent table is emptied so no project, task or activity
            ' from before stays shown.
            DsMain.project.Clear()
            DsMain.project_task.Clear()
            DsMain.project_activity.Clear()
            Return
        End If

        Dim custId As Long = CType(ComboBoxCustomer.SelectedItem, DataRowView).Item("cust_id")

        ' The filter's index is passed as it is to the adapter, so the combo's item order must
        ' match what that query expects. The name sort is applied after the fill.
        ProjectTableAdapter.FillByCustIdStatusFlag(DsMain.project, custId, ComboBoxStatusFilter.SelectedIndex)
        ProjectBindingSource.Sort = "name"

        ' With no projects, the details panel is disabled and the previous customer's tasks and
        ' activity are cleared.
        If DsMain.project.Count = 0 Then
            PanelProjectDetails.Enabled = False
            DsMain.project_task.Clear()
            DsMain.project_activity.Clear()
        Else
            PanelProjectDetails.Enabled = True
        End If
        ' Remembered so LoadCustomers reselects this customer on the next opening.
        My.Settings.fProjectLastCustomer = custId
        My.Settings.Save()
    End Sub

    Private Sub DataGridViewTasks_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewTasks.CellValueChanged
        If DataGridViewTasks.Rows.Count <= 0 Then Return

        ' The column indices below count the hidden id columns in designer order: 3 task type, 5
        ' rounding, 6 rate, 7 billing, 11 done. Reordering the columns breaks these checks.
        Dim row As DataGridViewRow = DataGridViewTasks.Rows(e.RowIndex)

        ' if the value is on the "rate", "rateType" or "RoundidDataGrid" columns, recalculate
        If e.ColumnIndex = 5 Or e.ColumnIndex = 6 Or e.ColumnIndex = 7 Then
            CalcTaskTimeAndAmount(row)
            RefreshTaskActivityListView()
        End If

        If e.ColumnIndex = 3 Then
            ' A new task type brings its icon into the row. The other defaults are copied only by
            ' SetDefaultTaskData, when the task is added.
            Dim taskId As Long = CType(row.Cells("TaskIdDataGridViewTextBox").Value, Long)
            Dim taskRow As dsMain.taskRow = DsMain.task.FindBytask_id(taskId)
            row.Cells("icon").Value = taskRow.icon
        End If

        If e.ColumnIndex = 11 Then
            StrikeOutFinishedTask(row)
        End If
    End Sub

    Private Sub StrikeOutFinishedTask(rowGridViewRow As DataGridViewRow)
        Dim progress As Integer = CType(rowGridViewRow.Cells("progress").Value, Integer)
        Dim style As DataGridViewCellStyle = rowGridViewRow.Cells("taskName").InheritedStyle
        Dim fontNew As Font

        If progress = 100 Then
            ' The font comes from the name cell's inherited style and is applied to every cell, so
            ' the whole row is either struck through or plain.
            fontNew = New Font(style.Font, FontStyle.Strikeout)
        Else
            fontNew = New Font(style.Font, FontStyle.Regular)
        End If

        For Each cell As DataGridViewCell In rowGridViewRow.Cells
            cell.Style.Font = fontNew
        Next
    End Sub

    Private Sub CalcTaskTimeAndAmount(ByVal taskDataGridViewRow As DataGridViewRow)
        ' Id, billing type, rounding mode and rate are read from the grid cells, so values edited
        ' in the grid are used even before Save.
        Dim taskId As Integer = CType(taskDataGridViewRow.Cells("DataGridViewProjectTaskId").Value, Integer)
        Dim rateType As String = CType(taskDataGridViewRow.Cells("RatetypeidDataGridViewTextBoxColumn").Value, String)
        Dim roundType As String = CType(taskDataGridViewRow.Cells("RoundidDataGridViewTextBoxColumn").Value, String)
        Dim rateAmount As Double = CType(taskDataGridViewRow.Cells("RateDataGridViewTextBoxColumn").Value, Double)

        ' The rounding row supplies the minutes that gRoundToMinutes uses along with the mode.
        Dim taskRound As dsMain.round_timeRow = DsMain.round_time.FindByround_id(roundType)

        Dim dayCurr, dayLast As Date
        Dim sumForTRoundDay, taskDuration As TimeSpan

        ' dayLast starts at a marker value that the test below uses to recognise the first
        ' matching row, which never triggers rounding.
        dayLast = New Date(432000000000L)
        taskDuration = New TimeSpan(0)

        ' All activity rows of the loaded project are scanned in start order, and rows of other
        ' tasks are skipped.
        For Each rowProjectActivity As DataRow In DsMain.project_activity.Select("", "start_dt")
            If CInt(rowProjectActivity.Item("project_task_id")) = taskId Then
                dayCurr = CType(rowProjectActivity.Item("start_dt"), Date)

                ' Rounding runs on the running total when the day changes, not on each day alone.
                ' With a mode that rounds up to 30 minutes: day 1 has 10 + 25 = 35 minutes, giving
                ' 60; day 2 adds 5, giving 65, which becomes 90. The rows are taken in start order,
                ' so each day's rows come together, whatever order they were loaded or added in.
                If dayLast = New Date(432000000000L) Or (dayLast.Day = dayCurr.Day And dayLast.Month = dayCurr.Month And dayLast.Year = dayCurr.Year) Then
                    ' nothing
                Else
                    sumForTRoundDay = TimeSpan.FromSeconds(gRoundToMinutes(sumForTRoundDay.TotalSeconds, roundType, taskRound.Item(("minutes"))))
                End If

                taskDuration = CType(rowProjectActivity.Item("duration"), TimeSpan)
                sumForTRoundDay += taskDuration

                dayLast = dayCurr
            End If
        Next

        ' The last day's rows are rounded after the loop, since no later change of day triggers
        ' it.
        sumForTRoundDay = TimeSpan.FromSeconds(gRoundToMinutes(sumForTRoundDay.TotalSeconds, roundType, taskRound.Item(("minutes"))))

        ' Total hours are kept to two decimals for display and billing: 100 minutes are 1.6667
        ' hours, stored as 1.67.
        sumForTRoundDay = TimeSpan.FromHours(Math.Round(sumForTRoundDay.TotalHours, 2))

        taskDataGridViewRow.Cells("time_spent").Value = sumForTRoundDay.TotalHours
        ' gCalcJobAmount works out the amount from the rate, the billing type and the rounded
        ' seconds.
        taskDataGridViewRow.Cells("amt").Value = gCalcJobAmount(rateAmount, rateType, sumForTRoundDay.TotalSeconds, sumForTRoundDay.TotalSeconds)

    End Sub

    Private Sub ButtonAddTask_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddTask.Click
        AddTask()
    End Sub

    Private Sub AddTask()
        If ProjectBindingSource.Current Is Nothing Then
            MsgBox("Please, create a project before adding a task." & gNL & "To create a project click on the green plus button at the very to p of this screen", MsgBoxStyle.Information)
            Return
        End If

        ' NoTaskTypesYet returns True when a task type exists or has just been created; False
        ' stops the add.
        If Not NoTaskTypesYet() Then Return

        If Not gLicense.WorkAsFullVersion Then
            ' The trial limit counts only the tasks on the current project.
            If Me.ProjecttaskBindingSource.Count >= gLicense.getMaxTaskOnProjectsForTrial Then
                gNeedFullVerMsg("Need a license to create more than " & gLicense.getMaxTaskOnProjectsForTrial & " task on a project")
                Return
            End If
        End If

        Dim rowProject As DataRowView = ProjectBindingSource.Current

        mNextProjectTaskId = mNextProjectTaskId + 1
        ' The new task takes the task type currently selected in TaskBindingSource.
        Dim taskRow As dsMain.taskRow = CType(TaskBindingSource.Current, DataRowView).Row
        Dim newTask As dsMain.project_taskRow = DsMain.project_task.Addproject_taskRow(mNextProjectTaskId, rowProject.Item("project_id"), taskRow.task_id, "", "", 0, Nothing, "", Nothing, "")
        ' Find locates the new row in the task view, so the task type's rate, billing, rounding
        ' and icon defaults can be copied into it.
        Dim rowProjTask As DataRowView = ProjecttaskBindingSource.Item(ProjecttaskBindingSource.Find("project_task_id", mNextProjectTaskId))
        SetDefaultTaskData(rowProjTask)
    End Sub

    Private Function NoTaskTypesYet() As Boolean
        ' True means a task type is available. The user may open the task-type dialog; after it
        ' closes the active types are refilled, and the row count decides the result.
        If TaskBindingSource.Current Is Nothing Then
            If MsgBox("In order to add tasks to a project there must be at least one active task-type." & gNL & "Do you want to create task-types now?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Return False
            End If

            fTask.ShowDialog()
            If TaskTableAdapter.FillByActive(DsMain.task) <= 0 Then
                Return False
            End If
        End If
        Return True
    End Function

    Private Function NotCustomersYet() As Boolean
        ' True means at least one active customer is listed, either already or after the customer
        ' dialog and a reload.
        If DsMain.customer.Count = 0 Then
            If MsgBox("In order to create a project you must have at least one active customer." & gNL & "Do you want to create a customer now?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Return False
            End If

            fCustomers.ShowDialog()
            LoadCustomers()
            If DsMain.customer.Count = 0 Then
                Return False
            End If
        End If

        Return True
    End Function

    Private Sub ButtonRemoveTask_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRemoveTask.Click
        RemoveTask()
    End Sub

    Private Sub RemoveTask()
        If ProjecttaskBindingSource.Current Is Nothing Then
            Return
        End If

        ' The grid leaves its cell first: under Mono it went on editing the next row with the removed
        ' row's editing control, as fInvoicer2's Remove item found.
        DataGridViewTasks.CurrentCell = Nothing
        Dim rowProjTask As DataRowView = ProjecttaskBindingSource.Current
        ' The filter is set to all of the task's activity, whatever day is selected, and the loop
        ' runs backwards so indices stay valid.
        ProjectActivityBindingSource.Filter = "project_task_id='" & rowProjTask.Item("project_task_id") & "'"
        For c As Integer = ProjectActivityBindingSource.Count - 1 To 0 Step -1
            ProjectActivityBindingSource.RemoveAt(c)
        Next

        ' The task row is deleted after its activity, and both deletions reach the database on the
        ' next Save.
        rowProjTask.Delete()
    End Sub

    Private Sub SetDefaultTaskData(ByVal rowProjTask As DataRowView)
        If rowProjTask Is Nothing Then Return
        If IsDBNull(rowProjTask.Item("task_id")) Then Return

        Dim taskId As Long = CType(rowProjTask.Item("task_id"), Long)
        Dim taskRow As dsMain.taskRow = DsMain.task.FindBytask_id(taskId)
        If taskRow Is Nothing Then Return

        rowProjTask.Item("rate") = taskRow.default_rate
        rowProjTask.Item("rate_type_id") = taskRow.default_rate_type_id
        rowProjTask.Item("round_id") = taskRow.default_round_id
        rowProjTask.Item("icon") = taskRow.icon

        ' EndEdit commits the four copied values to the row, and Refresh redraws the grid to show
        ' them.
        rowProjTask.EndEdit()
        DataGridViewTasks.Refresh()

    End Sub

    Private Sub ProjecttaskBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProjecttaskBindingSource.CurrentChanged
        ' The day list is rebuilt first, which also switches the activity filter to the new task.
        RefreshTaskActivityListView()

        Dim rowProjTask As DataRowView = ProjecttaskBindingSource.Current
        If rowProjTask Is Nothing Then Return

        If rowProjTask.Row.Item("icon") IsNot DBNull.Value Then
            ' Stored icon bytes become the picture; a task without an icon gets a blank 10x10
            ' bitmap that replaces the previous picture.
            PictureBoxSelectedTaskIcon.Image = cImageManger.ByteToImage(rowProjTask.Row.Item("icon"))
        Else
            PictureBoxSelectedTaskIcon.Image = New Bitmap(10, 10)
        End If

        Dim taskName As String = CStr(rowProjTask.Item("name")).Trim
        If taskName.Length <= 0 Then
            taskName = "Selected Task"
        Else
            taskName = Chr(34) & taskName & Chr(34)
        End If

        LabelActivityTitle.Text = "Activity Details For " & taskName
    End Sub

    Private Sub RefreshTaskActivityListView()
        ListViewActivityDaySum.Items.Clear()
        ListViewActivityDaySum.Groups.Clear()

        Dim currDate As DateTime

        Dim group As New ListViewGroup("")
        Dim projTaskRow As DataRowView = ProjecttaskBindingSource.Current
        If projTaskRow Is Nothing Then Return

        Dim projectTaskId As Long = projTaskRow.Item("project_task_id")
        Dim roundID As String = projTaskRow.Item("round_id")
        Dim rowTRound As dsMain.round_timeRow = DsMain.round_time.FindByround_id(roundID)

        ' The filter keeps only this task's records, and the sort set in Load gives them in start
        ' order.
        ProjectActivityBindingSource.Filter = "project_task_id='" & projectTaskId & "'"

        Dim acualTime As New TimeSpan(0)
        Dim sumUnrounded As New TimeSpan(0)
        Dim totalCalcedTime As TimeSpan
        Dim rowProjectActivity As DataRowView, NextrowProjectActivity As DataRowView
        Dim itemActivityDay As ListViewItem
        Dim startDateTime As Date
        Dim TotalTime As TimeSpan
        Dim curInt As Integer = 0
        Dim nextValue, groupDate As String

        ' Records form runs by day. Each duration is added to a running sum until the next record
        ' starts on another date or there is none, then the day's item is added and the sum reset.
        ' For example, records on the 5th of 30 and 20 minutes and on the 6th of 10 minutes give
        ' items 5 with 50 minutes and 6 with 10 minutes.
        For Each rowProjectActivity In ProjectActivityBindingSource.List
            startDateTime = CType(rowProjectActivity.Item("start_dt"), Date)
            currDate = CType(startDateTime.ToShortDateString, Date)
            ' it needs to check for the final calc in the last day of activity
            acualTime = CType(rowProjectActivity.Item("end_dt"), Date) - startDateTime

            nextValue = ""
            ' Looks one row ahead; for the last row nextValue stays empty, which never equals a
            ' date, so the final day is always added.
            If ProjectActivityBindingSource.Count > (curInt + 1) Then
                NextrowProjectActivity = ProjectActivityBindingSource.Item(curInt + 1)
                nextValue = CType(NextrowProjectActivity.Item("start_dt"), Date).ToShortDateString
            End If

            If nextValue <> currDate.ToShortDateString Then
                ' new "day", therefore new item on list view

                groupDate = startDateTime.ToString("MMMM, yyyy")
                ' A new month group starts whenever the month and year change; since rows come in
                ' start order, each month's days are contiguous.
                If group.Header = "" Or group.Header <> groupDate Then
                    group = New ListViewGroup(groupDate)
                    ListViewActivityDaySum.Groups.Add(group)
                End If

                itemActivityDay = New ListViewItem(startDateTime.Day.ToString)

                TotalTime = acualTime + sumUnrounded

                itemActivityDay.Group = group
                ' The sub-items are the day total, that total rounded with the task's mode, the
                ' total again, and the yyyy-MM-dd date that FilterActivity and UpdateActivity
                ' parse from index 4.
                itemActivityDay.SubItems.Add(gFormatSecondsToString(TotalTime.TotalSeconds))
                itemActivityDay.SubItems.Add(gFormatSecondsToString(TimeSpan.FromSeconds(gRoundToMinutes(TotalTime.TotalSeconds, roundID, rowTRound.Item(("minutes")))).TotalSeconds))
                itemActivityDay.SubItems.Add(gFormatSecondsToString(TotalTime.TotalSeconds))
                itemActivityDay.SubItems.Add(startDateTime.ToString("yyyy-MM-dd"))
                ListViewActivityDaySum.Items.Add(itemActivityDay)

                sumUnrounded = New TimeSpan(0)
            Else
                sumUnrounded += acualTime
            End If
            curInt += 1
        Next

        ' The rebuilt list has nothing selected, so FilterActivity empties the activity grid until
        ' a day is chosen.
        FilterActivity()

    End Sub

    Private Sub ListViewActivityDaySum_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewActivityDaySum.SelectedIndexChanged
        FilterActivity()
    End Sub

    Private Sub FilterActivity()

        Dim filterString As String = ""
        ' Anything but exactly one selected day gives a filter on task id -10, which ids counted
        ' up from the table maximum never take, so the grid shows no rows.
        If ListViewActivityDaySum.SelectedItems.Count <> 1 Then
            filterString = "project_task_id='-10'"
        Else
            If ProjecttaskBindingSource.Current Is Nothing Then
                Return
            End If
            Dim projectTaskid As Long = CType(ProjecttaskBindingSource.Current, DataRowView).Item("project_task_id")
            Dim currDate As Date
            Dim itemActivityDay As ListViewItem = ListViewActivityDaySum.SelectedItems(0)

            Date.TryParse(itemActivityDay.SubItems(4).Text, currDate)
            ' DataColumn expressions take dates between # signs in month/day/year form, so
            ' invariant formatting keeps the filter working under any regional setting. The range
            ' runs from midnight of the chosen day to the next midnight.
            filterString = "project_task_id= '" & projectTaskid & "'  and start_dt >= #" & currDate.ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture) & "# and start_dt < #" & currDate.AddDays(1).ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        End If

        ProjectActivityBindingSource.Filter = filterString

    End Sub

    Private Sub DataGridViewTasks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewTasks.DataError
        MsgBox(e.Exception.Message, MsgBoxStyle.Critical)
    End Sub

    Private Sub DataGridViewActivity_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridViewActivity.CellFormatting
        ' Column 1 of the activity grid holds the duration as a TimeSpan, shown in
        ' gTimeSpanToString's format.
        If e.ColumnIndex = 1 And Not IsDBNull(e.Value) Then
            Dim durationValue As TimeSpan = CType(e.Value, System.TimeSpan)
            e.Value = gTimeSpanToString(durationValue)
            e.FormattingApplied = True
        End If

    End Sub

    Private Sub ProjectDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles ProjectDataGridView.CellFormatting, DataGridViewTasks.CellFormatting
        ' A new project has no status icon until it is saved, and Mono's task grid keeps a row
        ' without values while the tasks are refilled. Mono's image cell cannot format the null
        ' and stops painting the grid, so no image is shown instead.
        If e.Value Is Nothing OrElse IsDBNull(e.Value) Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub PopulateDuration()
        ' Duration is derived as end minus start for each freshly filled row. AcceptChanges then
        ' marks the row unchanged, so the derived value neither counts as a pending edit nor is
        ' written on save.
        For Each rowProjectActivity As DataRow In DsMain.project_activity
            Dim duration As TimeSpan = CType(rowProjectActivity.Item("end_dt"), Date) - CType(rowProjectActivity.Item("start_dt"), Date)
            rowProjectActivity.Item("duration") = duration
            rowProjectActivity.AcceptChanges()
        Next
    End Sub

    Private Sub ButtonEditActivity_Click(sender As Object, e As EventArgs) Handles ButtonEditActivity.Click
        UpdateSelectedActivity()
    End Sub

    Private Sub ButtonAddActivity_Click(sender As Object, e As EventArgs) Handles ButtonAddActivity.Click
        UpdateActivity(Nothing)

    End Sub

    Private Sub UpdateSelectedActivity()
        If ProjectActivityBindingSource.Current Is Nothing Then
            Return
        End If

        Dim rowSelectedActivity As DataRowView = CType(ProjectActivityBindingSource.Current, DataRowView)

        UpdateActivity(rowSelectedActivity)
    End Sub

    Private Sub UpdateActivity(ByVal row As DataRowView)
        If ProjecttaskBindingSource.Current Is Nothing Then Return

        Dim newDuration As TimeSpan
        Dim endDate As Date
        ' The start date defaults to today, or to the day selected in the day list.
        Dim startDate As Date = CType(Today, Date)
        If ListViewActivityDaySum.SelectedItems.Count = 1 Then
            Dim itemActivityDay As ListViewItem = ListViewActivityDaySum.SelectedItems(0)
            Date.TryParse(itemActivityDay.SubItems(4).Text, startDate)
        End If

        fActivityUpdate.DateTimePickerDate.Value = startDate

        Dim durationLast As New TimeSpan(0)
        Dim StartTimeLast As Date

        ' Adding starts from the current time and a zero duration; editing starts from the
        ' record's own values.
        If row Is Nothing Then
            StartTimeLast = Now
        Else
            StartTimeLast = CType(row.Item("start_dt"), Date)
            durationLast = CType(row.Item("duration"), TimeSpan)
        End If
        fActivityUpdate.DateTimePickerTime.Value = StartTimeLast
        fActivityUpdate.NumericUpDownHours.Value = durationLast.Hours
        fActivityUpdate.NumericUpDownMin.Value = durationLast.Minutes
        fActivityUpdate.NumericUpDownSec.Value = durationLast.Seconds

        If fActivityUpdate.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Return

        ' The duration comes from the three spinners; the start is the picked date plus the time
        ' picker's time of day, added as seconds.
        newDuration = New TimeSpan(fActivityUpdate.NumericUpDownHours.Value, fActivityUpdate.NumericUpDownMin.Value, fActivityUpdate.NumericUpDownSec.Value)
        startDate = fActivityUpdate.DateTimePickerDate.Value
        startDate = startDate.AddSeconds(CType(fActivityUpdate.DateTimePickerTime.Value.TimeOfDay, TimeSpan).TotalSeconds)
        endDate = startDate + newDuration

        ' For example, a start at 23:30 with one hour ends at 00:30 the next day and is rejected
        ' without any change.
        If endDate.ToShortDateString <> startDate.ToShortDateString Then
            MsgBox("The activity record cannot span through the following day." & gNL & "Please, change the start time or amount of time to match this criteria", MsgBoxStyle.Critical)
            Return
        End If

        If row Is Nothing Then
            ' A new row gets the next activity id; an edited row keeps its own id.
            row = gAddNew(ProjectActivityBindingSource)
            mNextActivityId += 1
            row.Item("activity_id") = mNextActivityId
        End If

        row.Item("project_task_id") = CType(ProjecttaskBindingSource.Current, DataRowView).Item("project_task_id")
        row.Item("duration") = newDuration
        row.Item("start_dt") = startDate
        row.Item("end_dt") = endDate
        ' EndEdit commits the values to the row, which stays pending until Save.
        ProjectActivityBindingSource.EndEdit()

        RefreshTaskActivityListView()
        ' The day list is rebuilt and the record's day reselected, which filters the grid to that
        ' day again.
        SelectListViewDate(startDate)
    End Sub

    Private Sub ButtonRemoveActivity_Click(sender As Object, e As EventArgs) Handles ButtonRemoveActivity.Click
        RemoveActivity()

    End Sub

    Private Sub RemoveActivity()
        If DataGridViewActivity.SelectedRows.Count <= 0 Then Return

        ' The day is read before deleting, while Current still points at a live row, so the same
        ' day can be reselected afterwards.
        Dim day As Date = CType(CType(ProjectActivityBindingSource.Current, DataRowView).Item("start_dt"), Date)
        Dim row As DataGridViewRow
        Dim rowView As DataRowView

        For Each row In DataGridViewActivity.SelectedRows
            rowView = CType(row.DataBoundItem, DataRowView)
            rowView.Delete()
        Next

        RefreshTaskActivityListView()
        SelectListViewDate(day)

    End Sub

    Private Sub DataGridViewActivity_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridViewActivity.DataError
        MsgBox(e.Exception.Message, MsgBoxStyle.Critical)
    End Sub

    Private Sub SelectListViewDate(ByVal day As DateTime)
        ' Day number and month header are formatted the way RefreshTaskActivityListView writes
        ' them, so a day is found by its group header and item text.
        Dim dayStr As String = day.Day
        Dim monthYearStr As String = day.ToString("MMMM, yyyy")

        For Each item As ListViewItem In ListViewActivityDaySum.Items
            If item.Group.Header = monthYearStr AndAlso item.Text = dayStr Then
                item.Selected = True
                Exit For
            End If
        Next
    End Sub

    Private Sub CreateSQL()
        Dim SQL As String
        ' count projects
        SQL = " select count(*) from project "
        mCMDCountProjects = New SQLite.SQLiteCommand(SQL, gGetConn())

        ' Per-day activity seconds for one task: strftime('%s') turns each timestamp into Unix
        ' seconds, and grouping by the date part sums each day's records.
        SQL = " SELECT " & _
              "       SUM(strftime('%s', end_dt) - strftime('%s', start_dt)) AS TimeSpanSeconds " & _
              " , project_task_id " & _
              " , strftime('%Y-%m-%d', start_dt) AS day " & _
              " FROM " & _
              "     project_activity " & _
              " WHERE " & _
              "     project_task_id = @projectTaskId " & _
              " GROUP BY " & _
              "     strftime('%Y-%m-%d', start_dt) " & _
              " , project_task_id " & _
              " ORDER BY start_dt "
        mCMDTaskActivityDailySum = New SQLite.SQLiteCommand(SQL, gGetConn())

    End Sub


End Class
