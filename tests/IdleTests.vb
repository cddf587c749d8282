Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' cTask's idle pause and auto resume, with user32.dll's GetLastInputInfo served by the stand-in
''' stubs/user32 (the X server's idle time). Needs an X display with no other input (Xvfb).
''' </summary>
Public Class IdleTests

    ' A task of a type that stops after 1 idle minute pauses by itself and input resumes it.
    <Fact>
    Public Sub RunningTaskPausesAfterAnIdleMinuteAndInputResumesIt()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Dim cmd As New SQLiteCommand("update task set stop_if_idle_min = 1, auto_resume_from_idle = @resume", conn)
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

End Class
