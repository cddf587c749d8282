Imports System.Data.SQLite
Imports Xunit
Imports stt

Public Class TimerTests

    ' Job 3: a run that started before midnight is split into one row per day when it pauses, and
    ' the part before midnight is counted once.
    <Fact>
    Public Sub RunPastMidnightIsSplitAtTheDayBoundary()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)

        Dim task As New cTask(1)
        task.Start()
        Dim yesterday As Date = Today.AddDays(-1)
        Dim cmd As New SQLiteCommand("update project_activity set start_dt = @startDt", conn)
        cmd.Parameters.Add(New SQLiteParameter("@startDt", yesterday.AddHours(23)))
        cmd.ExecuteNonQuery()
        task.StartPoint = yesterday.AddHours(23)
        task.Pause()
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
    End Sub

End Class
