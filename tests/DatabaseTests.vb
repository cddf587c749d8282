Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports Xunit
Imports stt

Public Class DatabaseTests

    <Fact>
    Public Sub FreshDatabaseIsUpgradedAndSetUpOnFirstStart()
        Dim conn As SQLiteConnection = UseFreshDatabase()

        ' Constructing cSystemCheck is the only step before the checks, so this test expects that
        ' constructor to stamp installation_dt, set dbversion to "3.0" and create both invoice
        ' tables.
        Dim check As New cSystemCheck()

        Dim cmd As New SQLiteCommand("select installation_dt, dbversion from app_config where configId = @configId", conn)
        cmd.Parameters.Add(New SQLiteParameter("@configId", 1))
        Dim dr As SQLiteDataReader = cmd.ExecuteReader()
        Assert.True(dr.Read())
        Assert.False(IsDBNull(dr("installation_dt")))
        Assert.Equal("3.0", CStr(dr("dbversion")))
        dr.Close()

        cmd = New SQLiteCommand("select count(*) from sqlite_master where type = 'table' and name in ('invoice', 'invoice_detail')", conn)
        ' The count is 2 only when both named tables exist.
        Assert.Equal(2L, CLng(cmd.ExecuteScalar()))
    End Sub

    <Fact>
    Public Sub TimedTaskLeavesItsActivityRow()
        Dim conn As SQLiteConnection = StartProgram()

        AddProjectTask(conn)

        Dim task As New cTask(1)
        task.Start()
        ' The 1.5 s gap keeps the pause's end time clearly after the start, so the end_dt >
        ' start_dt check holds.
        Threading.Thread.Sleep(1500)
        task.Pause()

        Dim cmd As New SQLiteCommand("select start_dt, end_dt from project_activity where project_task_id = @id", conn)
        cmd.Parameters.Add(New SQLiteParameter("@id", 1))
        Dim dr As SQLiteDataReader = cmd.ExecuteReader()
        Assert.True(dr.Read())
        Dim startDt As Date = dr.GetDateTime(0)
        Dim endDt As Date = dr.GetDateTime(1)
        ' One Start and Pause must leave exactly one activity row for the task.
        Assert.False(dr.Read())
        dr.Close()

        Assert.Equal(task.StartPoint, startDt)
        Assert.Equal(task.EndPoint, endDt)
        Assert.True(endDt > startDt)
        ' The stored span must match the task's own elapsed time, so the stored times keep the
        ' task's exact values.
        Assert.Equal(endDt - startDt, task.GetActualElapsedTime())
    End Sub

End Class
