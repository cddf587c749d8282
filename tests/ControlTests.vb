Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' The date range combo, a task panel's counters over a date range, and fProject's activity
''' dialog. Friend members of stt (mGlobal, designer controls, default form instances) are reached
''' by reflection.
''' </summary>
Public Class ControlTests

    <Fact>
    Public Sub DateRangeLastMonthSetsThePickersFromItsFirstDayToTheEndOfItsLastDay()
        Dim combo As New ucComboBoxDateRange
        Dim fromPicker As New DateTimePicker
        Dim toPicker As New DateTimePicker
        combo.SetDateTimePickers(fromPicker, toPicker)

        combo.SelectedItem = "Last month"

        Dim firstOfThisMonth As New Date(Today.Year, Today.Month, 1)
        Assert.Equal(firstOfThisMonth.AddMonths(-1), fromPicker.Value)
        Assert.Equal(firstOfThisMonth.AddSeconds(-1), toPicker.Value)
        Assert.False(combo.IsAll)
    End Sub

    <Fact>
    Public Sub TaskPanelWithDatesCountsOnlyUnbilledActivityOfTheRange()
        Dim conn As SQLiteConnection = StartProgram()
        Dim cmd As New SQLiteCommand( _
            "insert into project (project_id, status_id, cust_id, name, created_dt) values (@id, 1, 1, 'Site', @d1); " & _
            "insert into task (task_id, icon_id, name, default_rate, default_rate_type_id, default_round_id, is_active, stop_if_idle_min, order_nr) " & _
            "  values (@id, 1, 'Design', 10, 'HR', 'N', 1, 0, 1); " & _
            "insert into project_task (project_task_id, project_id, task_id, round_id, rate_type_id, rate, name, progress) " & _
            "  values (@id, @id, @id, 'N', 'HR', 10, '', 0); " & _
            "insert into project_activity (project_task_id, start_dt, end_dt) values (@id, @d1, @e1); " & _
            "insert into project_activity (project_task_id, start_dt, end_dt, invoice_detail_id) values (@id, @d2, @e2, 1); " & _
            "insert into project_activity (project_task_id, start_dt, end_dt) values (@id, @d3, @e3);", conn)
        ' In March: 2 h unbilled and 5 h billed; in April: 3 h unbilled.
        cmd.Parameters.Add(New SQLiteParameter("@id", 1))
        cmd.Parameters.Add(New SQLiteParameter("@d1", New Date(2020, 3, 10, 9, 0, 0)))
        cmd.Parameters.Add(New SQLiteParameter("@e1", New Date(2020, 3, 10, 11, 0, 0)))
        cmd.Parameters.Add(New SQLiteParameter("@d2", New Date(2020, 3, 11, 9, 0, 0)))
        cmd.Parameters.Add(New SQLiteParameter("@e2", New Date(2020, 3, 11, 14, 0, 0)))
        cmd.Parameters.Add(New SQLiteParameter("@d3", New Date(2020, 4, 10, 9, 0, 0)))
        cmd.Parameters.Add(New SQLiteParameter("@e3", New Date(2020, 4, 10, 12, 0, 0)))
        cmd.ExecuteNonQuery()

        Dim panel As New ucTaskPanel(New cTask(1), True, True, New Date(2020, 3, 1), New Date(2020, 3, 31))

        Assert.Equal(TimeSpan.FromHours(2), panel.CurrentCounter)
        Assert.Equal("02:00:00", panel.Counter)
        Assert.Equal(20.0, panel.CurrentAmt)
    End Sub

    <Fact>
    Public Sub ActivityEnteredInTheDialogIsAddedToTheTaskAndListedOnItsDay()
        Dim f As New fProject
        Dim ds As dsMain = Friendly(f, "DsMain")
        ds.round_time.Addround_timeRow("N", 0, "No rounding", "")
        ds.project_task.Addproject_taskRow(7, 1, 1, "N", "HR", 10, Nothing, "", 0, "")

        Dim forms As Object = GetType(fProject).Assembly.GetType("stt.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim dialog As fActivityUpdate = forms.GetType().GetProperty("fActivityUpdate").GetValue(forms)
        Dim enter As EventHandler = Sub(s, e)
                                        Friendly(dialog, "DateTimePickerTime").Value = Today.AddHours(9).AddMinutes(15)
                                        Friendly(dialog, "NumericUpDownHours").Value = 1
                                        Friendly(dialog, "NumericUpDownMin").Value = 30
                                        Friendly(dialog, "ButtonOk").PerformClick()
                                    End Sub
        AddHandler dialog.Shown, enter
        ' Half an hour already logged that day. Under Mono, AddNew beside an existing row left that
        ' row current, so the new one was never committed.
        Dim existing As DataRow = ds.project_activity.NewRow()
        existing("activity_id") = 100
        existing("project_task_id") = 7
        existing("start_dt") = Today.AddHours(8)
        existing("end_dt") = Today.AddHours(8).AddMinutes(30)
        existing("duration") = TimeSpan.FromMinutes(30)
        ds.project_activity.Rows.Add(existing)
        ' Add activity: fProject fills the dialog, shows it and keeps what it returns.
        GetType(fProject).GetMethod("UpdateActivity", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {Nothing})
        RemoveHandler dialog.Shown, enter
        ' Shown is raised once per form: the next test that opens the dialog gets a new one.
        dialog.Dispose()

        Assert.Equal(2, ds.project_activity.Rows.Count)
        Dim row As DataRow = ds.project_activity.Rows(1)
        Assert.Equal(7L, row("project_task_id"))
        Assert.Equal(Today.AddHours(9).AddMinutes(15), row("start_dt"))
        Assert.Equal(Today.AddHours(10).AddMinutes(45), row("end_dt"))
        Dim days As ListView = Friendly(f, "ListViewActivityDaySum")
        Assert.Equal("02:00:00", days.Items(0).SubItems(1).Text)
    End Sub

    ''' <summary>
    ''' A designer control or component, which the designer declares Friend.
    ''' </summary>
    ' Mono's check box cell matched only Boolean values: the projects' Done (100 over
    ' progress) showed unticked and stored 1, the customers' Active ("1") and the invoice's Linked
    ' Item (a task id) never showed ticked. ucDataGridView's cell maps them as .NET's does.
    <Fact>
    Public Sub CheckBoxColumnsShowAndStoreTheirNumberValues()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim customers As New fCustomers
        customers.Show()
        Dim active As Object = customers.DataGridViewCustomers.Rows(0).Cells("IsactiveDataGridViewTextBoxColumn").FormattedValue
        customers.Dispose()
        Dim f As New fProject
        UpdaterTests.CloseNextMessageBox()
        f.Show()
        Dim done As DataGridViewCheckBoxCell = f.DataGridViewTasks.Rows(0).Cells("DataGridViewButtonColumn1")
        Dim before As Object = done.FormattedValue

        f.DataGridViewTasks.CurrentCell = done
        f.DataGridViewTasks.BeginEdit(False)
        done.EditingCellFormattedValue = True
        f.DataGridViewTasks.EndEdit()
        Dim stored As Long = f.DsMain.project_task(0).progress
        Dim after As Object = done.FormattedValue
        f.Dispose()

        Assert.Equal(True, active)
        Assert.Equal(False, before)
        Assert.Equal(100L, stored)
        Assert.Equal(True, after)
    End Sub

    ' Mono's NumericUpDown took the first change of its text after it had set the text
    ' itself for its own, so an idle time typed in one keystroke was lost when the box was left.
    <Fact>
    Public Sub IdleMinutesTypedInOneKeystrokeAreStored()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim f As New fTask
        f.Show()
        f.NumericUpDownIdle.Focus()
        f.NumericUpDownIdle.Text = "3"
        f.TextBoxName.Focus()
        f.ButtonSave.PerformClick()
        f.Dispose()

        Assert.Equal(3L, New SQLiteCommand("select stop_if_idle_min from task", conn).ExecuteScalar())
    End Sub

    Private Shared Function Friendly(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

End Class
