Imports System.Data.SQLite
Imports Xunit
Imports stt

''' <summary>
''' Checks how cTask splits a run that crosses midnight into one project_activity row per day, and
''' what GetActualElapsedTime counts. Each step starts the task, backdates both the stored row and
''' StartPoint so they agree, then pauses. All steps share one task and connection, and each works
''' on the rows the previous step left.
''' </summary>
Public Class TimerTests

    ' A run that started before midnight is split into one row per day when it pauses, and
    ' the part before midnight is counted once.
    <Fact>
    Public Sub RunPastMidnightIsSplitAtTheDayBoundary()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)

        Dim task As New cTask(1)
        task.Start()
        Dim yesterday As Date = Today.AddDays(-1)
        ' The fresh database holds only the row Start just wrote, so this unfiltered update moves
        ' that row to 23:00 yesterday.
        Dim cmd As New SQLiteCommand("update project_activity set start_dt = @startDt", conn)
        cmd.Parameters.Add(New SQLiteParameter("@startDt", yesterday.AddHours(23)))
        cmd.ExecuteNonQuery()
        task.StartPoint = yesterday.AddHours(23)
        task.Pause()
        ' The first day ends at 23:59:59 and the next begins at 00:00, so one second falls in
        ' neither row: pausing at 00:10 gives 70 minutes less one second.
        Assert.Equal(task.EndPoint - yesterday.AddHours(23) - TimeSpan.FromSeconds(1), task.GetActualElapsedTime())

        cmd = New SQLiteCommand("select start_dt, end_dt from project_activity order by start_dt", conn)
        Dim dr As SQLiteDataReader = cmd.ExecuteReader()
        Assert.True(dr.Read())
        Assert.Equal(yesterday.AddHours(23), dr.GetDateTime(0))
        Assert.Equal(yesterday.AddHours(23).AddMinutes(59).AddSeconds(59), dr.GetDateTime(1))
        Assert.True(dr.Read())
        Assert.Equal(Today, dr.GetDateTime(0))
        Assert.Equal(task.EndPoint, dr.GetDateTime(1))
        Assert.False(dr.Read())
        dr.Close()

        ' A run paused yesterday is counted once the next day, not again as today's time.
        cmd = New SQLiteCommand("delete from project_activity where start_dt = @today", conn)
        cmd.Parameters.Add(New SQLiteParameter("@today", Today))
        cmd.ExecuteNonQuery()
        ' Sets the end to yesterday 23:59:59, as if the task paused then; only yesterday's row is
        ' left, so elapsed runs from 23:00 to 23:59:59, which is 3599 seconds.
        GetType(cTask).GetField("mEndPoint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(task, yesterday.AddHours(23).AddMinutes(59).AddSeconds(59))
        task.StartPoint = yesterday.AddHours(23)
        Assert.Equal(TimeSpan.FromSeconds(3599), task.GetActualElapsedTime())

        ' A run over two midnights also keeps the whole day between them.
        task.Start()
        cmd = New SQLiteCommand("update project_activity set start_dt = @startDt where start_dt >= @today", conn)
        cmd.Parameters.Add(New SQLiteParameter("@startDt", yesterday.AddDays(-1).AddHours(23)))
        cmd.Parameters.Add(New SQLiteParameter("@today", Today))
        cmd.ExecuteNonQuery()
        task.StartPoint = yesterday.AddDays(-1).AddHours(23)
        task.Pause()
        ' Exactly one row spans the whole of yesterday.
        cmd = New SQLiteCommand("select count(*) from project_activity where start_dt = @dayStart and end_dt = @dayEnd", conn)
        cmd.Parameters.Add(New SQLiteParameter("@dayStart", yesterday))
        cmd.Parameters.Add(New SQLiteParameter("@dayEnd", yesterday.AddHours(23).AddMinutes(59).AddSeconds(59)))
        Assert.Equal(1L, cmd.ExecuteScalar())
    End Sub

End Class
