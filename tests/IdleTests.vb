Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' cTask's idle pause and auto resume, with user32.dll's GetLastInputInfo served by the stand-in
''' stubs/user32 (the X server's idle time). Needs an X display with no other input (Xvfb).
''' </summary>
Public Class IdleTests

    Private Shared ReadOnly mGlobalType As Type = GetType(cTask).Assembly.GetType("stt.mGlobal")

    ' Job 5: a task of a type that stops after 1 idle minute pauses by itself and input resumes it.
    <Fact>
    Public Sub RunningTaskPausesAfterAnIdleMinuteAndInputResumesIt()
        Dim conn As SQLiteConnection = UseFreshDatabase()
        Dim check As New cSystemCheck()
        mGlobalType.GetField("gLicense").SetValue(Nothing, New cLicense())
        Dim cmd As New SQLiteCommand( _
            "insert into project (project_id, status_id, cust_id, name, created_dt) values (@id, 1, 1, 'Site', @d1); " & _
            "insert into task (task_id, icon_id, name, default_rate, default_rate_type_id, default_round_id, is_active, stop_if_idle_min, order_nr, auto_resume_from_idle) " & _
            "  values (@id, 1, 'Design', 10, 'HR', 'N', 1, 1, 1, @resume); " & _
            "insert into project_task (project_task_id, project_id, task_id, round_id, rate_type_id, rate, name, progress) " & _
            "  values (@id, @id, @id, 'N', 'HR', 10, '', 0);", conn)
        cmd.Parameters.Add(New SQLiteParameter("@id", 1))
        cmd.Parameters.Add(New SQLiteParameter("@d1", Today))
        cmd.Parameters.Add(New SQLiteParameter("@resume", True))
        cmd.ExecuteNonQuery()

        Dim task As New cTask(1)
        Dim pausedIdle As Boolean = False
        AddHandler task.TaskPausedIdle, Sub(t, d) pausedIdle = True
        task.Start()
        ' The first 5 s check takes the last input tick, then a minute without input pauses.
        PumpUntil(Function() pausedIdle, 80)
        Assert.True(pausedIdle)
        Assert.False(task.IsRunning)

        Process.Start("xdotool", "mousemove_relative 5 5").WaitForExit()
        PumpUntil(Function() task.IsRunning, 5)
        Assert.True(task.IsRunning)
        task.Pause()
    End Sub

    ''' <summary>
    ''' Runs the Windows Forms timers of this thread until done or the seconds pass.
    ''' </summary>
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean), ByVal seconds As Integer)
        Dim deadline = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>
    ''' Points the program at a copy of the stt.db the build makes from stt.sql (mGlobal is not
    ''' visible here; gConnection is WithEvents, so a property).
    ''' </summary>
    Friend Shared Function UseFreshDatabase() As SQLiteConnection
        Dim dbFile As String = Path.GetTempFileName()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stt.db"), dbFile, True)
        Dim connProp As PropertyInfo = mGlobalType.GetProperty("gConnection", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim oldConn As SQLiteConnection = CType(connProp.GetValue(Nothing), SQLiteConnection)
        If oldConn IsNot Nothing Then oldConn.Close()
        connProp.SetValue(Nothing, Nothing)
        mGlobalType.GetField("gDBFile").SetValue(Nothing, dbFile)
        Return CType(mGlobalType.GetMethod("gGetConn").Invoke(Nothing, Nothing), SQLiteConnection)
    End Function

End Class
