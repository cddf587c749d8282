Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports Xunit
Imports stt

Public Class DatabaseTests

    Private Shared ReadOnly mGlobalType As Type = GetType(cTask).Assembly.GetType("stt.mGlobal")

    ''' <summary>
    ''' Copies the stt.db built from stt.sql to a temp file, points gDBFile at it, drops the cached
    ''' connection (gConnection is WithEvents, so it is a property) and returns a new one.
    ''' </summary>
    Private Shared Function UseFreshDatabase() As SQLiteConnection
        Dim dbFile As String = Path.GetTempFileName()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stt.db"), dbFile, True)

        Dim connProp As PropertyInfo = mGlobalType.GetProperty("gConnection", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim oldConn As SQLiteConnection = CType(connProp.GetValue(Nothing), SQLiteConnection)
        If oldConn IsNot Nothing Then oldConn.Close()
        connProp.SetValue(Nothing, Nothing)

        mGlobalType.GetField("gDBFile").SetValue(Nothing, dbFile)
        Return CType(mGlobalType.GetMethod("gGetConn").Invoke(Nothing, Nothing), SQLiteConnection)
    End Function

    <Fact>
    Public Sub FreshDatabaseIsUpgradedAndSetUpOnFirstStart()
        Dim conn As SQLiteConnection = UseFreshDatabase()

        Dim check As New cSystemCheck()

        Dim cmd As New SQLiteCommand("select installation_dt, dbversion from app_config where configId = @configId", conn)
        cmd.Parameters.Add(New SQLiteParameter("@configId", 1))
        Dim dr As SQLiteDataReader = cmd.ExecuteReader()
        Assert.True(dr.Read())
        Assert.False(IsDBNull(dr("installation_dt")))
        Assert.Equal("3.0", CStr(dr("dbversion")))
        dr.Close()

        cmd = New SQLiteCommand("select count(*) from sqlite_master where type = 'table' and name in ('invoice', 'invoice_detail')", conn)
        Assert.Equal(2L, CLng(cmd.ExecuteScalar()))
    End Sub

    <Fact>
    Public Sub TimedTaskLeavesItsActivityRow()
        Dim conn As SQLiteConnection = UseFreshDatabase()
        Dim check As New cSystemCheck()
        mGlobalType.GetField("gLicense").SetValue(Nothing, New cLicense())

        Dim cmd As New SQLiteCommand( _
            "insert into customer (cust_id, name, is_active) values (@id, @name, 1); " & _
            "insert into project (project_id, status_id, cust_id, name, created_dt) values (@id, 1, @id, @name, @now); " & _
            "insert into task (task_id, icon_id, name, default_rate, default_rate_type_id, default_round_id, is_active, stop_if_idle_min, order_nr) " & _
            "  values (@id, 1, @name, 10, 'HR', 'N', 1, 0, 1); " & _
            "insert into project_task (project_task_id, project_id, task_id, round_id, rate_type_id, rate, name, progress) " & _
            "  values (@id, @id, @id, 'N', 'HR', 10, @name, 0);", conn)
        cmd.Parameters.Add(New SQLiteParameter("@id", 1))
        cmd.Parameters.Add(New SQLiteParameter("@name", "Test"))
        cmd.Parameters.Add(New SQLiteParameter("@now", Now))
        cmd.ExecuteNonQuery()

        Dim task As New cTask(1)
        task.Start()
        Threading.Thread.Sleep(1500)
        task.Pause()

        cmd = New SQLiteCommand("select start_dt, end_dt from project_activity where project_task_id = @id", conn)
        cmd.Parameters.Add(New SQLiteParameter("@id", 1))
        Dim dr As SQLiteDataReader = cmd.ExecuteReader()
        Assert.True(dr.Read())
        Dim startDt As Date = dr.GetDateTime(0)
        Dim endDt As Date = dr.GetDateTime(1)
        Assert.False(dr.Read())
        dr.Close()

        Assert.Equal(task.StartPoint, startDt)
        Assert.Equal(task.EndPoint, endDt)
        Assert.True(endDt > startDt)
        Assert.Equal(endDt - startDt, task.GetActualElapsedTime())
    End Sub

End Class
