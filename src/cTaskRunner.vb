Imports System.Data.SQLite

Public Class cTaskRunner
    ''' <summary>
    ''' Keyed by each task's ProjectTaskId; it is cleared and refilled on every project load, so it
    ''' holds only the tasks of mCurrentProjectId.
    ''' </summary>
    Private mTasks As New Dictionary(Of Long, cTask)  '' task id / Task

#Disable Warning IDE0044 ' Add readonly modifier
    ''' <summary>
    ''' Built once by CreateSQLComands on the connection from gGetConn and reused for every load,
    ''' with its parameter list reset each time.
    ''' </summary>
    Private mCMDLoadTasks As SQLiteCommand   '' command to load all tasks
#Enable Warning IDE0044 ' Add readonly modifier
    Private mCurrentProjectId As Long

    Public Sub New()

        ' The command must exist before LoadProjectTasks runs, because loading executes it.
        createSQLComands()

        LoadProjectTasks(My.Settings.InitialProject)

    End Sub
    ''' <summary>
    ''' Switches projects by pausing and dropping the old tasks, then creating one cTask per
    ''' returned row in task.order_nr order, each hooked to TaskBeforeStart.
    ''' </summary>
    Public Sub LoadProjectTasks(ByVal projectId As Long)

        mCurrentProjectId = projectId

        ' Pausing comes before Clear so the previous project's tasks are stopped rather than
        ' discarded while running.
        PauseCurrentTasks()
        mTasks.Clear()

        '' project tasks
        mCMDLoadTasks.Parameters.Clear()
        ' The parameters are cleared first, so repeated loads do not pile up @projectId entries on
        ' the shared command.
        mCMDLoadTasks.Parameters.Add(New SQLiteParameter("@projectId", projectId))

        Dim dr As SQLiteDataReader = mCMDLoadTasks.ExecuteReader

        Do While dr.Read

            Dim p As New cTask(CLng(dr("project_task_Id")))

            ' Dictionary.Add throws if the query returns the same project_task_id twice.
            mTasks.Add(p.ProjectTaskId, p)

            AddHandler p.TaskBeforeStart, AddressOf TaskBeforeStart

        Loop

        dr.Close()

    End Sub
    ''' <summary>
    ''' Pauses every loaded task before any one of them starts; cancel is never set, so the start
    ''' always goes ahead.
    ''' </summary>
    Private Sub TaskBeforeStart(ByRef cancel As Boolean)

        PauseCurrentTasks()

    End Sub
    Public Sub StartTask(ByVal projectTaskId As Long)

        ' Unknown ids, including ids from another project, are ignored.
        If Not mTasks.ContainsKey(projectTaskId) Then Exit Sub

        Dim t As cTask = mTasks(projectTaskId)

        t.Start()

    End Sub
    Public Sub PauseTask(ByVal projectTaskId As Long)

        If Not mTasks.ContainsKey(projectTaskId) Then Exit Sub

        Dim t As cTask = mTasks(projectTaskId)

        t.Pause()

    End Sub
    Public Sub PauseCurrentTasks()

        Dim t As cTask
        For Each t In mTasks.Values

            t.Pause()

        Next

    End Sub
    ''' <summary>
    ''' Stops at the first running task; with no tasks loaded it returns False.
    ''' </summary>
    Public Function HasRunningTasks() As Boolean

        Dim t As cTask
        For Each t In mTasks.Values

            If t.IsRunning Then

                Return True

            End If

        Next

        Return False

    End Function
    ''' <summary>
    ''' Hands out the runner's own dictionary, so changes made by callers change the loaded task
    ''' set.
    ''' </summary>
    Public ReadOnly Property Tasks() As Dictionary(Of Long, cTask)
        Get
            Return mTasks
        End Get
    End Property
    Public ReadOnly Property CurrentProjectId As Long
        Get
            Return mCurrentProjectId
        End Get
    End Property

    Private Sub CreateSQLComands()

        Dim sql As String

        ' Joins project_task to task only so that rows can be ordered by task.order_nr; only the
        ' id is read, because cTask is built from it alone.
        sql = " select  project_task.project_task_id" & _
              " from project_task " & _
              " ,task " & _
              " where " & _
              " project_task.task_id = task.task_id " & _
              " and project_task.project_id = @projectId " & _
              " order by " & _
              " task.order_nr"

        mCMDLoadTasks = New SQLiteCommand(sql, gGetConn)


    End Sub
End Class
