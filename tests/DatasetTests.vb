Public Class DatasetTests

    ''' <summary>Runs sql with the values as @p0, @p1, ...</summary>
    Private Shared Sub Exec(ByVal db As SQLite.SQLiteConnection, ByVal sql As String, ByVal ParamArray values() As Object)
        Using cmd As New SQLite.SQLiteCommand(sql, db)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Sum(ByVal table As DataTable, ByVal column As String) As Double
        Return table.Rows.Cast(Of DataRow)().Sum(Function(r) CDbl(r(column)))
    End Function

    ' The report tables sum the logged time per task, rounded per day, and price it.
    <Fact>
    Public Sub ReportAdapters_FillTheReportTablesWithTheSumsOfTheActivity()
        Dim db = StartProgram()
        Exec(db, "insert into customer (cust_id, name, is_active) values (1, 'Acme', 1)")
        Exec(db, "insert into project (project_id, status_id, cust_id, name, created_dt, desc2) values (1, 1, 1, 'Site', @p0, '')", New Date(2024, 1, 1))
        Exec(db, "insert into task (task_id, icon_id, name, default_rate, default_rate_type_id, default_round_id, is_active, stop_if_idle_min, order_nr) values (1, 1, 'Design', 0, 'HR', 'N', 1, 0, 1)")
        ' Task 1: 40 an hour, each day rounded up to 15 minutes. Task 2: fixed 100.
        Exec(db, "insert into project_task (project_task_id, project_id, task_id, round_id, rate_type_id, rate, name, progress) values (1, 1, 1, 'U15', 'HR', 40, 'Layout', 0), (2, 1, 1, 'N', 'FX', 100, 'Logo', 0)")
        Dim activity As String = "insert into project_activity (project_task_id, start_dt, end_dt, invoice_detail_id) values (@p0, @p1, @p2, @p3)"
        ' 10 January: 40 + 10 minutes, 50 minutes rounded up to 60.
        Exec(db, activity, 1, New Date(2024, 1, 10, 10, 0, 0), New Date(2024, 1, 10, 10, 40, 0), DBNull.Value)
        Exec(db, activity, 1, New Date(2024, 1, 10, 11, 0, 0), New Date(2024, 1, 10, 11, 10, 0), DBNull.Value)
        ' 5 February, already billed: 20 minutes rounded up to 30.
        Exec(db, activity, 1, New Date(2024, 2, 5, 9, 0, 0), New Date(2024, 2, 5, 9, 20, 0), 1)
        Exec(db, activity, 2, New Date(2024, 1, 11, 14, 0, 0), New Date(2024, 1, 11, 15, 0, 0), DBNull.Value)
        Dim ds As New dsReports

        Dim byCust As New dsReportsTableAdapters.TimeSpentByCustAndStatusTableAdapter
        byCust.Connection = db
        byCust.FillByCustAndStatus(ds.TimeSpentByCustAndStatus, 1, -1)
        Dim byDates As New dsReportsTableAdapters.ProjectTasksTimeSumTableAdapter
        byDates.Connection = db
        byDates.FillFinishedTasks(ds.ProjectTasksTimeSum, "2024-01-01", "2024-01-31")
        Dim customers As New dsReportsTableAdapters.CustomerTableAdapter
        customers.Connection = db
        customers.Fill(ds.Customer)
        Dim statuses As New dsReportsTableAdapters.ProjectStatusTableAdapter
        statuses.Connection = db
        statuses.FillByOpenCloseAll(ds.ProjectStatus)

        ' 1.5 rounded hours at 40 plus the fixed 100; unbilled, only 10 January's hour of task 1.
        Assert.Equal(2, ds.TimeSpentByCustAndStatus.Count)
        Assert.Equal(7800.0, Sum(ds.TimeSpentByCustAndStatus, "TimeSpanSeconds"))
        Assert.Equal(9000.0, Sum(ds.TimeSpentByCustAndStatus, "roundedSeconds"))
        Assert.Equal(160.0, Sum(ds.TimeSpentByCustAndStatus, "taskAmt"))
        Assert.Equal(140.0, Sum(ds.TimeSpentByCustAndStatus, "taskAmt_not_Billed"))
        ' January only: 50 minutes (one rounded hour at 40) and the fixed 100.
        Assert.Equal(2, ds.ProjectTasksTimeSum.Count)
        Assert.Equal(6600.0, Sum(ds.ProjectTasksTimeSum, "TimeSpanSeconds"))
        Assert.Equal(7200.0, Sum(ds.ProjectTasksTimeSum, "roundedSeconds"))
        Assert.Equal(140.0, Sum(ds.ProjectTasksTimeSum, "taskAmt"))
        ' The filter combos start with the "all" row (-1), which the report query takes as no filter.
        Assert.Equal({-1L, 1L}, ds.Customer.Rows.Cast(Of DataRow)().Select(Function(r) CLng(r("cust_id"))).ToArray())
        Assert.Equal({-1L, 1L, 5L}, ds.ProjectStatus.Rows.Cast(Of DataRow)().Select(Function(r) CLng(r("status_id"))).OrderBy(Function(id) id).ToArray())
    End Sub

    ' The customer and project adapters write new and edited rows back.
    <Fact>
    Public Sub Update_WritesACustomerAndAProjectBack()
        Dim db = StartProgram()
        Dim ds As New dsMain
        Dim customers As New dsMainTableAdapters.customerTableAdapter
        customers.Connection = db
        Dim projects As New dsMainTableAdapters.projectTableAdapter
        projects.Connection = db
        customers.Fill(ds.customer)

        Dim cust = ds.customer.AddcustomerRow("Acme", "", Nothing, Nothing, "Rosario", Nothing, Nothing, Nothing, 1)
        customers.Update(ds.customer)
        cust.name = "Acme Ltd"
        customers.Update(ds.customer)
        ' As fProject adds a project.
        ds.project.AddprojectRow(7, 1, cust.cust_id, "Site", Nothing, Nothing, Nothing, New Date(2024, 3, 1), False, Nothing, Nothing, "")
        projects.Update(ds.project)

        Dim saved As New dsMain
        customers.FillByCustId(saved.customer, cust.cust_id)
        Assert.Equal("Acme Ltd", saved.customer(0).name)
        Assert.Equal("Rosario", saved.customer(0).address_city)
        Dim project = projects.GetDataByCustIdStatusFlag(cust.cust_id, 2)
        Assert.Equal(7L, project(0).project_id)
        Assert.Equal("Site", project(0).name)
    End Sub

End Class
