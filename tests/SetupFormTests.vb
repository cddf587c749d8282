Imports System.Data.SQLite
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' The set-up dialogs (task types, customers, projects) driven through their own buttons, shown
''' modeless and disposed so that no closing prompt waits for an answer.
''' </summary>
Public Class SetupFormTests

    ' Reordering is not offered; shown, Up and Down left the fields on the old row.
    <Fact>
    Public Sub TaskTypesShowNoUpAndDownButtons()
        StartProgram()
        Dim f As New fTask
        f.Show()
        Dim shown As Boolean = f.ButtonUp.Visible OrElse f.ButtonDown.Visible
        f.Dispose()

        Assert.False(shown)
    End Sub

    ' Under Mono the grid stored a cleared name as '' after CellValidated had run, so Save
    ' wrote it without the name prompt; and Mono's grid commits the row it leaves with no
    ' DataError, so moving off the blank name to another row threw NoNullAllowedException and lost
    ' every window.
    <Fact>
    Public Sub BlankCustomerNameIsNotSaved()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Call New SQLiteCommand("insert into customer (cust_id, name, is_active) values (2, 'Other', 1)", conn).ExecuteNonQuery()
        Dim f As New fCustomers
        f.Show()

        Dim blank As Action = Sub()
                                  f.DataGridViewCustomers.CurrentCell = f.DataGridViewCustomers.Rows(0).Cells(0)
                                  f.DataGridViewCustomers.BeginEdit(True)
                                  f.DataGridViewCustomers.EditingControl.Text = ""
                                  f.DataGridViewCustomers.EndEdit()
                              End Sub
        blank()
        f.DataGridViewCustomers.CurrentCell = f.DataGridViewCustomers.Rows(1).Cells(0)
        blank()
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.PerformClick()
        f.Dispose()

        Assert.Equal(0L, New SQLiteCommand("select count(*) from customer where ifnull(name, '') = ''", conn).ExecuteScalar())
    End Sub

    ' Under Mono, Validate is not implemented and the binding cleared the e-mail
    ' check's e.Cancel, so Save stored an address the check refused.
    <Fact>
    Public Sub InvalidCompanyEmailIsNotSaved()
        Dim conn As SQLiteConnection = StartProgram()
        Dim f As New fMyCompany
        f.Show()

        f.TextBoxEmail.Select()
        f.TextBoxEmail.Text = "info@pixel"
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.Select()
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.PerformClick()
        f.Dispose()

        Assert.IsType(Of DBNull)(New SQLiteCommand("select user_email from app_config", conn).ExecuteScalar())
    End Sub

    ' Under Mono, AddNew left the old row current, so the new task type was not the one
    ' shown and Save did not write it.
    <Fact>
    Public Sub NewTaskTypeBecomesTheCurrentRowAndIsSaved()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fTask
        f.Show()

        f.ButtonAdd.PerformClick()
        Assert.Equal("New Task Type", f.TextBoxName.Text)
        f.ButtonSave.PerformClick()
        f.Dispose()

        Assert.Equal(2L, New SQLiteCommand("select count(*) from task", conn).ExecuteScalar())
        Assert.Equal(1L, New SQLiteCommand("select count(*) from task where auto_resume_from_idle = 1", conn).ExecuteScalar())
    End Sub

    ' Mono's text box wrote "" over a task type's NULL description, so closing Task Types
    ' asked "Save changes?" with nothing changed; and Mono docked the number boxes' text under their
    ' up/down arrows, so right-aligned numbers were hidden.
    <Fact>
    Public Sub TaskTypesShowTheirNumbersAndCloseWithNothingChanged()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fTask
        f.Show()

        Dim text As TextBox = f.NumericUpDownIdle.Controls.OfType(Of TextBox).Single()
        Dim arrows As Control = f.NumericUpDownIdle.Controls.Cast(Of Control).Single(Function(c) c IsNot text)
        Dim beside As Boolean = text.Right <= arrows.Left
        AnswerMessageBoxes(f, DialogResult.Cancel)
        f.Close()
        Dim closed As Boolean = f.IsDisposed
        f.Dispose()

        Assert.True(beside)
        Assert.True(closed)
    End Sub

    ' Save read is_active from the removed (deleted) row and failed, so no removal was
    ' ever saved.
    <Fact>
    Public Sub RemovedAndAddedCustomersAreSaved()
        Dim conn As SQLiteConnection = StartProgram()
        Call New SQLiteCommand("insert into customer (cust_id, name, is_active) values (2, 'Gone', 1)", conn).ExecuteNonQuery()
        Dim f As New fCustomers
        f.Show()

        f.CustomerBindingSource.Position = 0
        f.ButtonRemove.PerformClick()
        f.ButtonAdd.PerformClick()
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.PerformClick()
        f.Dispose()

        Assert.Equal("New Customer", New SQLiteCommand("select group_concat(name) from customer", conn).ExecuteScalar())
    End Sub

    ' A new project has no status icon until saved; Mono's image cell threw on it and the
    ' project list stopped painting.
    <Fact>
    Public Sub NewProjectIsListedWithoutAnIcon()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fProject
        UpdaterTests.CloseNextMessageBox()
        f.Show()

        f.ButtonAddProject.PerformClick()
        Dim cell As DataGridViewCell = f.ProjectDataGridView.Rows(0).Cells(0)
        Dim shown As Object = cell.FormattedValue
        f.Dispose()

        Assert.Null(shown)
    End Sub

    ' Under Mono the saved projects were not listed (PositionChanged read Current at
    ' position -1 and the exception cut the list's reset short), and opening asked to save task
    ' rows that Mono's EndEdit had marked Modified with no value changed.
    <Fact>
    Public Sub SavedProjectIsListedAndOpeningLeavesNothingToSave()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fProject
        UpdaterTests.CloseNextMessageBox()
        f.Show()

        Dim listed As Integer = f.ProjectDataGridView.Rows.Count
        Dim changes As DataTable = f.DsMain.project_task.GetChanges()
        f.Dispose()

        Assert.Equal(1, listed)
        Assert.Null(changes)
    End Sub

    ' Mono's combo box cell showed the stored id and stored the picked item's name, which
    ' the rounding column refused; ucDataGridView maps between them as .NET does.
    <Fact>
    Public Sub TaskGridShowsTheRoundingByNameAndStoresThePickedId()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        ' Activity for the 5th added after the 6th's: 10 minutes on the 5th, 20 on the 6th.
        Call New SQLiteCommand("insert into project_activity (project_task_id, start_dt, end_dt) values (1, '2026-01-06 09:00:00', '2026-01-06 09:10:00'), " & _
            "(1, '2026-01-05 09:00:00', '2026-01-05 09:10:00'), (1, '2026-01-06 10:00:00', '2026-01-06 10:10:00')", conn).ExecuteNonQuery()
        Dim f As New fProject
        UpdaterTests.CloseNextMessageBox()
        f.Show()
        Dim cell As DataGridViewCell = f.DataGridViewTasks.Rows(0).Cells("RoundidDataGridViewTextBoxColumn")
        Dim shown As Object = cell.FormattedValue

        f.DataGridViewTasks.CurrentCell = cell
        f.DataGridViewTasks.BeginEdit(False)
        CType(f.DataGridViewTasks.EditingControl, ComboBox).Text = "Nearest 30 min"
        f.DataGridViewTasks.EndEdit()
        Dim stored As String = f.DsMain.project_task(0).round_id
        Dim hours As Double = CDbl(f.DataGridViewTasks.Rows(0).Cells("time_spent").Value)
        f.Dispose()

        Assert.Equal("No rounding", shown)
        Assert.Equal("N30", stored)
        ' Each day's rows are rounded together: 10 minutes give 0, 20 give 30 minutes.
        Assert.Equal(0.5, hours)
    End Sub

    ' The strike-out of a finished task looked at column 10, the hidden progress combo,
    ' instead of Done (11).
    <Fact>
    Public Sub TaskMarkedDoneIsStruckOut()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fProject
        f.Show()

        f.DataGridViewTasks.Rows(0).Cells("DataGridViewButtonColumn1").Value = 100
        Dim struck As Boolean = f.DataGridViewTasks.Rows(0).Cells("taskName").Style.Font.Strikeout
        f.Dispose()

        Assert.True(struck)
    End Sub

    ' After a removal the project now current was not loaded: no tasks, the removed
    ' project's title.
    <Fact>
    Public Sub RemovingAProjectLoadsTheOneNowCurrent()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Call New SQLiteCommand("insert into project (project_id, status_id, cust_id, name, created_dt) values (2, 1, 1, 'Empty', '2026-01-01')", conn).ExecuteNonQuery()
        Dim f As New fProject
        f.Show()

        ' "Empty" is listed first, so it is current.
        AnswerMessageBoxes(f, DialogResult.Yes)
        f.ButtonRemoveProject.PerformClick()
        Dim title As String = f.LabelTitle.Text
        Dim tasks As Integer = f.DataGridViewTasks.Rows.Count
        f.Dispose()

        Assert.Equal("Test", title)
        Assert.Equal(1, tasks)
    End Sub

    ' Issues 15 and 19. Removing a task while its rate cell was in edit left Mono's grid editing the
    ' task that took its place with the removed row's editing control: its rate was emptied at the
    ' next click and stored as null, which stopped the program at each later start. With
    ' no day selected none of the task's activity was removed, and the next task added took it.
    <Fact>
    Public Sub RemovingATaskInEditChangesNoOtherTask()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Call New SQLiteCommand("insert into project_task (project_task_id, project_id, task_id, round_id, rate_type_id, rate, name, progress) values (2, 1, 1, 'N', 'HR', 20, 'Other', 0); " & _
            "insert into project_activity (project_task_id, start_dt, end_dt) values (1, '2026-01-05 09:00:00', '2026-01-05 10:00:00'), (1, '2026-01-06 09:00:00', '2026-01-06 09:30:00')", conn).ExecuteNonQuery()
        Dim f As New fProject
        f.Show()

        AnswerMessageBoxes(f, DialogResult.OK)
        f.DataGridViewTasks.CurrentCell = f.DataGridViewTasks.Rows(0).Cells("RateDataGridViewTextBoxColumn")
        f.DataGridViewTasks.BeginEdit(False)
        f.DataGridViewTasks.EditingControl.Text = "77"
        f.ButtonRemoveTask.PerformClick()
        f.DataGridViewTasks.EndEdit()
        Dim editing As Boolean = f.DataGridViewTasks.EditingControl IsNot Nothing
        Dim rate As Object = f.DsMain.project_task.FindByproject_task_id(2).Item("rate")
        f.ButtonSaveProoject.PerformClick()
        f.Dispose()

        Assert.False(editing)
        Assert.Equal(20.0F, rate)
        Assert.Equal(0L, New SQLiteCommand("select count(*) from project_activity", conn).ExecuteScalar())
    End Sub

    ' Leaving a task cell in edit, Mono's grid removed its editing control and the focus
    ' went to the next control instead of the one clicked: text typed in the description was lost,
    ' and a status picked was never validated, so the Save button stored the old one.
    <Fact>
    Public Sub ClickingOutOfATaskCellInEditFocusesTheClickedControl()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fProject
        f.Show()

        f.DataGridViewTasks.Select()
        f.DataGridViewTasks.CurrentCell = f.DataGridViewTasks.Rows(0).Cells("taskName")
        f.DataGridViewTasks.BeginEdit(False)
        f.DescTextBox.Select()
        Application.DoEvents()
        Dim focused As Boolean = f.DescTextBox.Focused
        f.Dispose()

        Assert.True(focused)
    End Sub

    ' Mono's grid commits a cell that was only entered, and could not parse the rate
    ' column's own currency text: entering and leaving a rate showed "... is not a valid value for
    ' Single".
    <Fact>
    Public Sub RateCellEnteredAndLeftIsCommittedUnchanged()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fProject
        f.Show()

        AnswerMessageBoxes(f, DialogResult.OK)
        f.DataGridViewTasks.CurrentCell = f.DataGridViewTasks.Rows(0).Cells("RateDataGridViewTextBoxColumn")
        f.DataGridViewTasks.BeginEdit(False)
        Dim committed As Boolean = f.DataGridViewTasks.EndEdit()
        Dim rate As Object = f.DsMain.project_task(0).Item("rate")
        f.Dispose()

        Assert.True(committed)
        Assert.Equal(10.0F, rate)
    End Sub

    ' Mono's NumericUpDown took the first change of its text after the dialog set it for
    ' its own, so hours typed in one keystroke were stored as none. The reused dialog
    ' closed with its close box returned the OK of its last use, and an activity was added.
    <Fact>
    Public Sub HoursTypedInTheActivityDialogAreStored()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fProject
        f.Show()
        Dim dialog As fActivityUpdate = Global.stt.My.MyProject.Forms.fActivityUpdate
        Dim enter As EventHandler = Sub(s, e)
                                        dialog.DateTimePickerTime.Value = Today.AddHours(9)
                                        dialog.NumericUpDownHours.Text = "2"
                                        dialog.ButtonOk.PerformClick()
                                    End Sub
        AddHandler dialog.Shown, enter

        f.ButtonAddActivity.PerformClick()
        RemoveHandler dialog.Shown, enter
        Dim closeBox As EventHandler = Sub(s, e) dialog.BeginInvoke(New MethodInvoker(AddressOf dialog.Close))
        AddHandler dialog.Load, closeBox
        f.ButtonAddActivity.PerformClick()
        RemoveHandler dialog.Load, closeBox
        f.ButtonSaveProoject.PerformClick()
        f.Dispose()
        ' Shown is raised once per form: the next test that opens the dialog gets a new one.
        dialog.Dispose()

        Assert.Equal("7200", New SQLiteCommand("select group_concat(strftime('%s', end_dt) - strftime('%s', start_dt)) from project_activity", conn).ExecuteScalar())
    End Sub

    ''' <summary>
    ''' Answers each message box shown while the form is open, on the program's thread as soon as
    ''' the box waits, before any other test's closer can close it.
    ''' </summary>
    Friend Shared Sub AnswerMessageBoxes(ByVal owner As Form, ByVal answer As DialogResult)
        Dim handler As EventHandler = Nothing
        handler = Sub(s, e)
                      If owner.IsDisposed Then
                          RemoveHandler Application.Idle, handler
                          Return
                      End If
                      For Each box As Form In Application.OpenForms
                          If box.GetType().Name = "MessageBoxForm" Then
                              box.DialogResult = answer
                              Exit For
                          End If
                      Next
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    ' The new project's name moved it in the name-sorted list and Mono's currency manager
    ' stayed at the old index, so the description typed next was stored on the project listed there.
    <Fact>
    Public Sub ANewProjectKeepsItsEditsWhenItsNameMovesIt()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fProject
        f.Show()

        f.ButtonAddProject.PerformClick()
        f.NameTextBox.Select()
        f.NameTextBox.Text = "Zulu"
        f.DescTextBox.Select()
        f.DescTextBox.Text = "zulu desc"
        f.ButtonSaveProoject.Select()
        f.ButtonSaveProoject.PerformClick()

        ' A save that fails (here task id 2 is taken in the database meanwhile) is shown, and
        ' closing with Yes keeps the window and the unsaved task.
        f.ButtonAddTask.PerformClick()
        Call New SQLiteCommand("insert into project_task (project_task_id, project_id, task_id, round_id, rate_type_id, rate, name, progress) values (2, 1, 1, 'N', 'HR', 20, 'Other', 0)", conn).ExecuteNonQuery()
        AnswerMessageBoxes(f, DialogResult.Yes)
        f.Close()
        Dim keptOpen As Boolean = Not f.IsDisposed
        Dim unsaved As DataRowState = f.DsMain.project_task.FindByproject_task_id(2).RowState
        f.Dispose()

        Assert.Equal("zulu desc", New SQLiteCommand("select desc2 from project where name = 'Zulu'", conn).ExecuteScalar())
        Assert.True(keptOpen)
        Assert.Equal(DataRowState.Added, unsaved)
    End Sub

    ' Mono maximizes the window after Load, and the split containers scaled the distances
    ' restored there, so each opening grew the details pane; the task grid's was not restored.
    <Fact>
    Public Sub SplitterDistancesOutlastTheWindowGrowingAfterLoad()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Global.stt.My.Settings.fProjectSplit2Distance = 100
        Global.stt.My.Settings.fProjectSplit3Distance = 150
        Dim f As New fProject
        f.Show()

        f.Size = New Drawing.Size(1280, 1024)
        Dim distances As Integer() = {f.SplitContainer2.SplitterDistance, f.SplitContainer3.SplitterDistance}
        f.Dispose()

        Assert.Equal({100, 150}, distances)
    End Sub

End Class
