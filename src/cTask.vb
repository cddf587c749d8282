' Wraps one project task: the constructor loads the task's settings from SQLite, and work time is
' recorded as project_activity rows. Start inserts a row whose end equals its start. A 60-second
' timer keeps moving that row's end_dt forward, and Pause writes the final end. Both then call
' SplitCheck, so a row that crosses midnight becomes one row per day. Two more timers read Windows
' input through GetLastInputInfo: one pauses the task after StopIfIdleMin minutes without input,
' and the other restarts it on the next input when auto-resume is on. Elapsed-time methods sum
' seconds per start day, with optional rounding, using commands built once in CreateSqlCommands.
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SQLite
Imports System.Drawing
Imports System.Windows.Forms

Public Class cTask

    ''' <summary>
    ''' Sentinel for "no date" in StartPoint and EndPoint. Start resets EndPoint to it, and its date
    ''' never equals today, so RetrieveTodayElapsedTime adds nothing for a task that has never been
    ''' paused today.
    ''' </summary>
    Private mNullDate As System.DateTime = #1/1/1800#
    Private mProjectTaskId As Int64
    Private mTaskId As Int64
    Private mTaskName As String
    Private mProgress As Integer
    Private mTaskTypeName As String
    Private mIcon As Bitmap
    Private mStopIfIdleMin As Integer
    Private mRate As Decimal
    Private mRateType As String
    ''' <summary>
    ''' Id of the row opened by Start. Timer ticks and Pause write its end_dt. SplitCheck can
    ''' replace it (ByRef) with the next-day row's id, and the today query excludes it so the live
    ''' span is counted only once.
    ''' </summary>
    Private mLastActivityId As Int64
    Private mIsRunning As Boolean
    Private mStartPoint As System.DateTime = mNullDate
    Private mEndPoint As System.DateTime = mNullDate
    Private mOldElapsedTime As System.TimeSpan

    Private mRoundId As String
    Private mRoundMinutes As Integer
    Private mProjectName As String
    Private mTaskNotes As String
    Private mResumeFromIdel As Boolean

    ''' <summary>
    ''' Its interval is set to 60000 ms in the constructor. It only ticks between Start and Pause.
    ''' </summary>
    WithEvents mTimerUpdateActivity As New Timer ' 60sec

    Private mCMDLoadTask As SQLiteCommand
    Private mCMDGetOldElapsedTime As SQLiteCommand
    Private mCMDAddProjectActivity As SQLiteCommand
    Private mCMDUpdateProjectActivity As SQLiteCommand
    Private mCMDSelectProjectActivity As SQLiteCommand
    Private mCMDGetTodayElapsedTime As SQLiteCommand
    Private mCMDGetNotBilledElapsedTime As SQLiteCommand

    Public Event TaskStarted()
    Public Event TaskPaused()
    Public Event TaskPausedIdle(task As cTask, pausedDt As Date)
    Public Event TaskResumedIdle(task As cTask, startDt As Date)
    ''' <summary>
    ''' Raised before anything is written; a handler that sets cancel to True stops Start with no
    ''' row inserted.
    ''' </summary>
    Public Event TaskBeforeStart(ByRef cancel As Boolean)

    'Check idle states
    WithEvents mTimerIfIdle As New Timer ' 5sec
    WithEvents mTimerResumeIfIdle As New Timer ' 1sec

    ''' <summary>
    ''' Mirrors the Win32 LASTINPUTINFO layout. structSize must hold the structure size (two
    ''' Integers) before each GetLastInputInfo call, which is why callers set it with Len. tickCount
    ''' is the system tick count at the last input.
    ''' </summary>
    Private Structure inputInfo
        Public structSize As Integer
        Public tickCount As Integer
    End Structure
    ''' <summary>
    ''' Snapshot taken at the end of each idle or resume tick. A tickCount that differs on the next
    ''' tick means input happened in between.
    ''' </summary>
    Private mLastSystemInput As inputInfo

    Private Declare Function GetLastInputInfo Lib "user32.dll" (ByRef inputStructure As inputInfo) As Boolean


    ''' <summary>
    ''' Time at which an input change was last seen. Start resets it, so idle time is counted from
    ''' the start, not from earlier inactivity.
    ''' </summary>
    Private mlastSystemInputDate As DateTime
    Private mIsWasStoppedByIdleTime As Boolean = False  'unstop after idle by user activity

    ''' <summary>
    ''' Tick counts are only compared for equality and never turned into times; the idle span is
    ''' measured with gGetNow values. Example: StopIfIdleMin = 10 with a 5 s interval pauses the
    ''' task after about 120 ticks in a row without a tickCount change.
    ''' </summary>
    Private Sub mTimerIfIdle_Tick(sender As System.Object, e As System.EventArgs) Handles mTimerIfIdle.Tick

        If Me.IsRunning = False Then
            mTimerIfIdle.Stop()
        End If

        Dim currentInput As New inputInfo
        currentInput.structSize = Len(currentInput)

        Dim timeSpanFromLastInput As System.TimeSpan
      
        Dim cTime = gGetNow()
        GetLastInputInfo(currentInput)
        ' A changed tickCount means input since the previous tick, so the idle clock restarts at
        ' this tick's time.
        If currentInput.tickCount <> mLastSystemInput.tickCount Then
            mlastSystemInputDate = cTime
        End If

        timeSpanFromLastInput = cTime - mlastSystemInputDate

        ' The idle timer is started only when StopIfIdleMin > 0, so a zero setting never reaches
        ' this test. Pause sets EndPoint to the pause time, and the event reports that time.
        If timeSpanFromLastInput.TotalMinutes >= Me.StopIfIdleMin Then
            Pause()
            ' Marks the pause as caused by idleness, so the resume timer may restart it; a pause
            ' by the user leaves this False.
            mIsWasStoppedByIdleTime = True
            RaiseEvent TaskPausedIdle(Me, Me.EndPoint)
            mTimerResumeIfIdle.Start()
        End If

        ' Refreshes the snapshot after the comparison, so the next tick compares against this
        ' tick's input state.
        GetLastInputInfo(mLastSystemInput)

    End Sub

    Private Sub mTimerResumeIfIdle_Tick(sender As Object, e As System.EventArgs) Handles mTimerResumeIfIdle.Tick
        If Me.IsRunning Then
            mTimerResumeIfIdle.Stop()
        End If

        ' With auto-resume off, polling stops at once and the task stays paused until Start is
        ' called.
        If Me.IsResumeFromIdle = False Then
            mTimerResumeIfIdle.Stop()
            Exit Sub
        End If

        Dim currentInput As New inputInfo
        currentInput.structSize = Len(currentInput)

        Dim cTime = gGetNow()
        GetLastInputInfo(currentInput)
        If currentInput.tickCount <> mLastSystemInput.tickCount Then
            mlastSystemInputDate = cTime

            ' Only an idle pause is resumed on input. Start clears the flag, so later input does
            ' not restart it again.
            If mIsWasStoppedByIdleTime Then
                Start()
                ' StartPoint now holds the start of the newly inserted activity row.
                RaiseEvent TaskResumedIdle(Me, Me.StartPoint)
                mTimerResumeIfIdle.Stop()
            End If
        End If
        GetLastInputInfo(mLastSystemInput)
    End Sub

    '########################################################################
    '########################################################################
    Sub New(projectTaskId As Int64)

        ' Must run before LoadTask, which executes mCMDLoadTask.
        Me.CreateSqlCommands()

        mTimerUpdateActivity.Interval = 60000
        mTimerIfIdle.Interval = 5000
        mTimerResumeIfIdle.Interval = 1000

        ' Set once, because this snapshot is passed to GetLastInputInfo again on every idle and
        ' resume tick.
        mLastSystemInput.structSize = Len(mLastSystemInput)

        Me.LoadTask(projectTaskId)
    End Sub

    ''' <summary>
    ''' Reads the single joined row for the id. If nothing matches, every field keeps its default
    ''' value and mIsRunning stays False.
    ''' </summary>
    Private Sub LoadTask(projectTaskId As Int64)
        mCMDLoadTask.Parameters.Clear()
        mCMDLoadTask.Parameters.Add(New SQLiteParameter("@projectTaskId", projectTaskId))

        Dim dr As SQLiteDataReader
        dr = mCMDLoadTask.ExecuteReader()

        If dr.Read Then
            mProjectTaskId = dr("project_task_id")
            mTaskId = dr("task_id")
            mTaskName = dr("task_name")
            mTaskTypeName = dr("task_type_name")
            mProgress = dr("progress")
           
            ' The stored icon bytes are turned into an image by cImageManger. Assigning the field
            ' directly skips the 45×45 resize done by the Icon setter.
            mIcon = cImageManger.ByteToImage(dr("icon"))
            mRate = dr("rate")
            mRateType = dr("rate_type_id")

            mStopIfIdleMin = dr("stop_if_idle_min")

            mRoundId = dr("round_id")
            mRoundMinutes = dr("minutes")

            mProjectName = dr("project_name")

            ' Notes may be NULL in the database and become an empty string here.
            mTaskNotes = gIfDBNull(dr("task_notes"), "")

            mResumeFromIdel = CBool(dr("auto_resume_from_idle"))

            mIsRunning = False
        End If

        dr.Close()

    End Sub
    '########################################################################
    '########################################################################

    Public Function GetActualElapsedTime() As System.TimeSpan
        ' Total time is the sum of days before today plus today, where today also includes the
        ' live span of a running task.
        Dim span As System.TimeSpan
        span = RetrieveOldElapsedTime(False) + RetrieveTodayElapsedTime(False)
        Return span
    End Function

    Public Function GetRoundedElapsedTime() As System.TimeSpan
        Dim span As System.TimeSpan
        ' Rounding is applied to each earlier day's sum separately and to today's total, so the
        ' result can differ from rounding the overall sum once.
        span = RetrieveOldElapsedTime(True) + RetrieveTodayElapsedTime(True)
        Return span
    End Function

    Public Function GetRoundedNoteBilledElapsedTime(fromDt As Date, toDt As Date) As System.TimeSpan
        Return RetrieveNotBilledElapsedTime(True, fromDt, toDt)
    End Function

    Public Function GetActualNoteBilledElapsedTime(fromDt As Date, toDt As Date) As System.TimeSpan
        Return RetrieveNotBilledElapsedTime(False, fromDt, toDt)
    End Function

    Public Function GetActualNoteBilledElapsedTimeList(fromDt As Date, toDt As Date) As List(Of Object)
        Return RetrieveNotBilledElapsedTimeList(False, fromDt, toDt)
    End Function

    ''' <summary>
    ''' Today's time is the sum of rows ending today, minus the current activity, plus the current
    ''' span worked out in memory from StartPoint and EndPoint.
    ''' </summary>
    Private Function RetrieveTodayElapsedTime(isRound As Boolean) As System.TimeSpan
        Dim span As New TimeSpan(0)
        Dim spanSeconds As Double 'seconds

        mCMDGetTodayElapsedTime.Parameters.Clear()
        mCMDGetTodayElapsedTime.Parameters.Add(New SQLiteParameter("@projectTaskId", ProjectTaskId))
        ' The current row is excluded because the timer has already written its end_dt; it is
        ' counted below instead.
        mCMDGetTodayElapsedTime.Parameters.Add(New SQLiteParameter("@actId", mLastActivityId))

        Dim dr As SQLiteDataReader
        dr = mCMDGetTodayElapsedTime.ExecuteReader()

        ' Only the first group row is read. When there are no rows, spanSeconds stays 0.
        If dr.Read Then
            spanSeconds = dr.GetDouble(0)
        End If

        dr.Close()

        'now we add actual running time
        If Me.IsRunning = True Then
            ' A running task adds the time since StartPoint. A task paused today adds StartPoint
            ' to EndPoint; for example, 09:00 to 09:30 adds 1800 s.
            spanSeconds += (Now() - StartPoint).TotalSeconds
        ElseIf EndPoint.Date = gGetNow().Date Then
            spanSeconds += (EndPoint - StartPoint).TotalSeconds
        End If

        If isRound Then
            span += TimeSpan.FromSeconds(gRoundToMinutes(spanSeconds, RoundId, mRoundMinutes))
        Else
            span += TimeSpan.FromSeconds(spanSeconds)
        End If

        Return span
    End Function

    ''' <summary>
    ''' Sums rows whose end date is not today's local date, grouped by start day. Each day's seconds
    ''' are converted (and rounded if asked) before adding; for example, days of 3600 s and 1500 s
    ''' give 5100 s unrounded.
    ''' </summary>
    Private Function RetrieveOldElapsedTime(isRound As Boolean) As System.TimeSpan
        Dim span As New TimeSpan(0)

        Dim spanSeconds As Double 'seconds

        mCMDGetOldElapsedTime.Parameters.Clear()
        mCMDGetOldElapsedTime.Parameters.Add(New SQLiteParameter("@projectTaskId", ProjectTaskId))
        Dim dr As SQLiteDataReader
        dr = mCMDGetOldElapsedTime.ExecuteReader()
        While dr.Read
            spanSeconds = dr.GetDouble(0)
            If isRound Then
                span += TimeSpan.FromSeconds(gRoundToMinutes(spanSeconds, RoundId, mRoundMinutes))
            Else
                span += TimeSpan.FromSeconds(spanSeconds)
            End If
        End While
        dr.Close()

        Return span
    End Function

    ''' <summary>
    ''' Counts only rows with no invoice_detail_id, whose end date falls between fromDt and toDt (by
    ''' date, inclusive), one group per start day.
    ''' </summary>
    Private Function RetrieveNotBilledElapsedTime(isRound As Boolean, fromDt As Date, toDt As Date) As System.TimeSpan
        Dim span As New TimeSpan(0)

        Dim spanSeconds As Double 'seconds

        mCMDGetNotBilledElapsedTime.Parameters.Clear()
        mCMDGetNotBilledElapsedTime.Parameters.Add(New SQLiteParameter("@projectTaskId", ProjectTaskId))
        ' A fromDt equal to Nothing (the default Date) is sent as NULL. The "@fromDt is null"
        ' clause then matches every date, so toDt has no effect.
        mCMDGetNotBilledElapsedTime.Parameters.Add(New SQLiteParameter("@fromDt", IIf(fromDt = Nothing, DBNull.Value, fromDt)))
        mCMDGetNotBilledElapsedTime.Parameters.Add(New SQLiteParameter("@toDt", toDt))

        Dim dr As SQLiteDataReader
        dr = mCMDGetNotBilledElapsedTime.ExecuteReader()
        While dr.Read
            spanSeconds = dr.GetDouble(0)
            If isRound Then
                span += TimeSpan.FromSeconds(gRoundToMinutes(spanSeconds, RoundId, mRoundMinutes))
            Else
                span += TimeSpan.FromSeconds(spanSeconds)
            End If
        End While
        dr.Close()

        Return span
    End Function

    ''' <summary>
    ''' Same query as RetrieveNotBilledElapsedTime, but returns one entry per start day instead of a
    ''' sum. Each entry is a three-slot Object array: the day date in slot 0, its span in slot 1,
    ''' and slot 2 left Nothing.
    ''' </summary>
    Function RetrieveNotBilledElapsedTimeList(isRound As Boolean, fromDt As Date, toDt As Date) As List(Of Object)
        Dim result As New List(Of Object)
        Dim date1 As Date
        Dim spanSeconds As Double 'seconds

        mCMDGetNotBilledElapsedTime.Parameters.Clear()
        mCMDGetNotBilledElapsedTime.Parameters.Add(New SQLiteParameter("@projectTaskId", ProjectTaskId))
        mCMDGetNotBilledElapsedTime.Parameters.Add(New SQLiteParameter("@fromDt", IIf(fromDt = Nothing, DBNull.Value, fromDt)))
        mCMDGetNotBilledElapsedTime.Parameters.Add(New SQLiteParameter("@toDt", toDt))

        Dim span As TimeSpan
        Dim dr As SQLiteDataReader
        dr = mCMDGetNotBilledElapsedTime.ExecuteReader()
        While dr.Read

            Dim itm(2) As Object
            spanSeconds = dr.GetDouble(0)
            ' Column 2 is the "day" text built by strftime ('%Y-%m-%d'), read here as a date.
            date1 = dr.GetDateTime(2)

            If isRound Then
                span = TimeSpan.FromSeconds(gRoundToMinutes(spanSeconds, RoundId, mRoundMinutes))
            Else
                span = TimeSpan.FromSeconds(spanSeconds)
            End If

            itm(0) = date1
            itm(1) = span
            result.Add(itm)
        End While
        dr.Close()

        Return result
    End Function

    '########################################################################
    '########################################################################

    Sub Start()
        ' Calling Start on a running task does nothing, so it never opens a second row.
        If mIsRunning Then
            Exit Sub
        End If

        Dim cancel As Boolean = False
        RaiseEvent TaskBeforeStart(cancel)
        If cancel Then
            Exit Sub
        End If

        ' When the license object is not in full-version mode and reports the trial limit reached,
        ' the user sees a message and the license dialog, and nothing starts.
        If Not gLicense.WorkAsFullVersion Then
            If gLicense.ReachedMaxTotalTasksTimeOnTrial() Then
                MsgBox("You have reached the maximum amount of logged hours. You need a full license to continue.", MsgBoxStyle.Exclamation)
                fLicense.ShowDialog()
                Exit Sub
            End If
        End If

        Dim cTime = gGetNow()

        mCMDAddProjectActivity.Parameters.Clear()
        mCMDAddProjectActivity.Parameters.Add(New SQLiteParameter("@projectTaskId", ProjectTaskId))
        mCMDAddProjectActivity.Parameters.Add(New SQLiteParameter("@startDt", cTime))
        ' Inserts a row with end_dt equal to start_dt, so it counts 0 s until updated. The batch's
        ' SELECT last_insert_rowid() returns the new id through ExecuteScalar.
        mLastActivityId = CInt(mCMDAddProjectActivity.ExecuteScalar())

        StartPoint = cTime
        ' EndPoint is reset to the sentinel while the task runs.
        EndPoint = mNullDate

        mTimerUpdateActivity.Start()

        ' Idle watching runs only for a positive StopIfIdleMin; zero or less turns it off.
        If StopIfIdleMin > 0 Then
            mlastSystemInputDate = gGetNow()
            mTimerIfIdle.Start()
        End If

        mIsRunning = True
        mIsWasStoppedByIdleTime = False
        RaiseEvent TaskStarted()
    End Sub

    ''' <summary>
    ''' Writes the final end time, then splits at midnight if needed. SplitCheck can move StartPoint
    ''' and mLastActivityId to the last day's row, so after a pause StartPoint–EndPoint describes
    ''' that row, which RetrieveTodayElapsedTime relies on.
    ''' </summary>
    Sub Pause()
        If Not mIsRunning Then
            Exit Sub
        End If

        Dim cTime = gGetNow()
        mCMDUpdateProjectActivity.Parameters.Clear()
        mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@endDt", cTime))
        mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@actId", mLastActivityId))
        mCMDUpdateProjectActivity.ExecuteNonQuery()

        'check if split required (new day)
        SplitCheck(mLastActivityId)

        EndPoint = cTime
        If mTimerIfIdle.Enabled Then
            mTimerIfIdle.Stop()
        End If

        If mTimerUpdateActivity.Enabled Then
            mTimerUpdateActivity.Stop()
        End If

        mIsRunning = False
        RaiseEvent TaskPaused()

    End Sub

    'only if crossing the day
    Private Sub SplitCheck(ByRef activityId As Int64)

        ' Reads the row, and when its start and end fall on different days it closes the row at
        ' 23:59:59 of the start day. It then inserts a new row from the following midnight to the
        ' original end and points activityId and StartPoint at that row. Example: Mon 22:00–Tue
        ' 01:30 becomes Mon 22:00–23:59:59 and Tue 00:00–01:30.
        mCMDSelectProjectActivity.Parameters.Clear()
        mCMDSelectProjectActivity.Parameters.Add(New SQLiteParameter("@actId", activityId))

        Dim startDt, endDt As Date
        Dim dr As SQLiteDataReader
        dr = mCMDSelectProjectActivity.ExecuteReader()
        If dr.Read Then
            startDt = dr.GetDateTime(1)
            endDt = dr.GetDateTime(2)

            ' Only DayOfYear is compared. A row that spans more days is split again below.
            If startDt.DayOfYear <> endDt.DayOfYear Then
                'have to split
                Dim endDtPrevDay, startDtNextDay As Date
                ' Midnight at the start of the start day; the closing time and the next start are
                ' both derived from it.
                Dim tmpDt As Date = New Date(startDt.Year, startDt.Month, startDt.Day)
                endDtPrevDay = tmpDt.AddHours(23).AddMinutes(59).AddSeconds(59)
                'update Last
                mCMDUpdateProjectActivity.Parameters.Clear()
                mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@endDt", endDtPrevDay))
                mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@notes", dr("notes")))
                mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@actId", activityId))
                mCMDUpdateProjectActivity.ExecuteNonQuery()


                ' Midnight after the start day, or of the end day if that is earlier. The interval
                ' 23:59:59–00:00:00 is not covered by either row.
                startDtNextDay = New Date(endDt.Year, endDt.Month, endDt.Day)
                If startDtNextDay > tmpDt.AddDays(1) Then startDtNextDay = tmpDt.AddDays(1)
                'insert next time
                mCMDAddProjectActivity.Parameters.Clear()
                mCMDAddProjectActivity.Parameters.Add(New SQLiteParameter("@projectTaskId", dr("project_task_id")))
                mCMDAddProjectActivity.Parameters.Add(New SQLiteParameter("@startDt", startDtNextDay))
                ' activityId is ByRef, so the caller's mLastActivityId now follows the new row,
                ' and later timer updates and Pause write to it.
                activityId = CInt(mCMDAddProjectActivity.ExecuteScalar())
                ' Moves StartPoint to midnight, so the in-memory live span counts only the current
                ' day.
                StartPoint = startDtNextDay

                'update Next
                mCMDUpdateProjectActivity.Parameters.Clear()
                mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@endDt", endDt))
                mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@notes", DbType.AnsiString))
                mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@actId", activityId))
                mCMDUpdateProjectActivity.ExecuteNonQuery()

            End If
        End If
        ' The reader is closed before any recursive call reuses mCMDSelectProjectActivity.
        dr.Close()

        ' A row that still spans further days is split again.
        If startDt.Date.AddDays(1) < endDt.Date Then
            ' The recursion reads the newly inserted row. Example: Mon 22:00–Wed 01:00 first
            ' yields Mon 22:00–23:59:59 and Tue 00:00–Wed 01:00, and the second pass splits that
            ' row again at Tuesday's end.
            SplitCheck(activityId)
        End If

    End Sub

    ''' <summary>
    ''' Keeps the open row's end_dt within about 60 s of the present while running, and splits it at
    ''' midnight during a session that stays running.
    ''' </summary>
    Private Sub mTimerUpdateActivity_Tick(sender As Object, e As EventArgs) Handles mTimerUpdateActivity.Tick
        If Not IsRunning Then
            Exit Sub
        End If

        Dim cTime = gGetNow()
        mCMDUpdateProjectActivity.Parameters.Clear()
        mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@endDt", cTime))
        mCMDUpdateProjectActivity.Parameters.Add(New SQLiteParameter("@actId", mLastActivityId))
        mCMDUpdateProjectActivity.ExecuteNonQuery()

        'check if split required (new day)
        SplitCheck(mLastActivityId)

    End Sub
    '########################################################################
    '########################################################################

    Public ReadOnly Property IsRunning() As Boolean
        Get
            Return mIsRunning
        End Get
    End Property

    Public Property Rate() As Decimal
        Get
            Return mRate
        End Get
        Set(ByVal Value As Decimal)
            mRate = Value
        End Set
    End Property

    Public Property RateType() As String
        Get
            Return mRateType
        End Get
        Set(ByVal Value As String)
            mRateType = Value
        End Set
    End Property

    Public ReadOnly Property RoundId() As String
        Get
            Return mRoundId
        End Get
    End Property

    Public Property StartPoint() As System.DateTime
        Get
            Return mStartPoint
        End Get
        Set(ByVal Value As System.DateTime)
            mStartPoint = Value
        End Set
    End Property

    Public Property EndPoint() As System.DateTime
        Get
            Return mEndPoint
        End Get
        Set(ByVal Value As System.DateTime)
            mEndPoint = Value
        End Set
    End Property

    Public Property Icon() As Bitmap
        Get
            Return mIcon
        End Get
        Set(ByVal Value As Bitmap)
            ' Stores a new 45×45 scaled copy of the given bitmap rather than the bitmap itself.
            mIcon = New Bitmap(Value, 45, 45)
        End Set
    End Property

    Public Property TaskName() As String
        Get
            Return mTaskName
        End Get
        Set(ByVal Value As String)
            mTaskName = Value
        End Set
    End Property

    Public Property TaskTypeName() As String
        Get
            Return mTaskTypeName
        End Get
        Set(ByVal Value As String)
            mTaskTypeName = Value
        End Set
    End Property

    Public Property Progress() As Integer
        Get
            Return mProgress
        End Get
        Set(ByVal Value As Integer)
            mProgress = Value
        End Set
    End Property

    Public Property StopIfIdleMin() As Integer
        Get
            Return mStopIfIdleMin
        End Get
        Set(ByVal Value As Integer)
            mStopIfIdleMin = Value
        End Set
    End Property

    Public Property IsResumeFromIdle() As Boolean
        Get
            Return mResumeFromIdel
        End Get
        Set(ByVal Value As Boolean)
            mResumeFromIdel = Value
        End Set
    End Property

    Public Property TaskId() As Int64
        Get
            Return mTaskId
        End Get
        Set(ByVal Value As Int64)
            mTaskId = Value
        End Set
    End Property

    Public Property ProjectTaskId() As Int64
        Get
            Return mProjectTaskId
        End Get
        Set(ByVal Value As Int64)
            mProjectTaskId = Value
        End Set
    End Property

    ''' <summary>
    ''' Builds "Type: Name", for example "Design: Logo", or just the type when the task name is
    ''' blank.
    ''' </summary>
    Public ReadOnly Property FullTaskName() As String
        Get
            Dim result As String = ""

            If Me.TaskName.Trim.Length > 0 Then
                result = Me.TaskTypeName & ": " & Me.TaskName
            Else
                result = Me.TaskTypeName
            End If

            Return result
        End Get
    End Property


    Public ReadOnly Property ProjectName() As String
        Get
            Return mProjectName
        End Get
    End Property


    Public ReadOnly Property TaskNotes() As String
        Get
            Return mTaskNotes
        End Get
    End Property


    '########################################################################################
    Public Sub CreateSqlCommands()

        Dim sqlStr As String

        ' Uses implicit joins, so a project_task with no matching task, icon, round_time or
        ' project row returns nothing, and LoadTask leaves the fields unset.
        sqlStr = " select " & _
                    " task.task_id " & _
                    ",task.name as task_type_name " & _
                    ",task.desc " & _
                    ",task.is_active " & _
                    ",task.stop_if_idle_min " & _
                    ",icon.icon " & _
                    ",task.order_nr " & _
                    ",project_task.project_task_id " & _
                    ",project_task.rate " & _
                    ",project_task.rate_type_id " & _
                    ",project_task.name as task_name " & _
                    ",project_task.progress " & _
                    ",round_time.round_id " & _
                    ",round_time.minutes " & _
                    ",project.name as project_name  " & _
                    ",project_task.notes as task_notes  " & _
                    ",task.auto_resume_from_idle as auto_resume_from_idle " & _
                " from  " & _
                   "   task " & _
                   "   ,project_task " & _
                   "   ,icon " & _
                   "  ,round_time " & _
                   "  ,project" & _
                " where " & _
                    "     project_task.task_id = task.task_id" & _
                    " and task.icon_id = icon.icon_id" & _
                    " and project_task.round_id = round_time.round_id" & _
                    " and project_task.project_id = project.project_id" & _
                    " and project_task.project_task_id = @projectTaskId "


        ' Every command shares the connection from gGetConn and is reused with its parameters
        ' cleared before each run.
        mCMDLoadTask = New SQLiteCommand(sqlStr, gGetConn)

        ' "Old" means the row's end date differs from SQLite's date('now', 'localtime'), the local
        ' date.
        sqlStr = "select " & _
                    " SUM(strftime('%s', end_dt) - strftime('%s', start_dt)) AS TimeSpanSeconds, project_task_id, strftime('%Y-%m-%d', start_dt) AS day " & _
                    " ,project_activity.start_dt ,project_activity.end_dt" & _
                " from " & _
                    " project_activity " & _
                " where " & _
                    "     project_activity.project_task_id = @projectTaskId " & _
                    " and date(project_activity.end_dt) <> date('now', 'localtime') " & _
                " GROUP BY   " & _
                    " strftime('%Y-%m-%d', start_dt), project_task_id " & _
                " order by  " & _
                    " project_activity.start_dt asc "

        mCMDGetOldElapsedTime = New SQLiteCommand(sqlStr, gGetConn)

        ' Unbilled rows are those whose invoice_detail_id is null. A NULL @fromDt disables the
        ' date filter entirely.
        sqlStr = "select " & _
                " SUM(strftime('%s', end_dt) - strftime('%s', start_dt)) AS TimeSpanSeconds, project_task_id, strftime('%Y-%m-%d', start_dt) AS day " & _
                " ,project_activity.start_dt ,project_activity.end_dt" & _
            " from " & _
                " project_activity " & _
            " where " & _
                "     project_activity.project_task_id = @projectTaskId " & _
                " and ( " & _
                       " (date(project_activity.end_dt) between date(@fromDt) and date(@toDt)) " & _
                       " or  (@fromDt is null) " & _
                    "     ) and invoice_detail_id is null" & _
            " GROUP BY   " & _
                " strftime('%Y-%m-%d', start_dt), project_task_id " & _
            " order by  " & _
                " project_activity.start_dt asc "

        mCMDGetNotBilledElapsedTime = New SQLiteCommand(sqlStr, gGetConn)

        ' Selects rows ending on today's local date, leaving out the activity given as @actId.
        sqlStr = "select " & _
                    " SUM(strftime('%s', end_dt) - strftime('%s', start_dt)) AS TimeSpanSeconds, project_task_id, strftime('%Y-%m-%d', start_dt) AS day " & _
                    " ,project_activity.start_dt ,project_activity.end_dt" & _
                " from " & _
                    " project_activity " & _
                " where " & _
                    "     project_activity.project_task_id = @projectTaskId " & _
                    " and activity_id <> @actId " & _
                    " and date(project_activity.end_dt) = date('now', 'localtime') " & _
                " GROUP BY   " & _
                    " strftime('%Y-%m-%d', start_dt), project_task_id " & _
                " order by  " & _
                    " project_activity.start_dt asc "

        mCMDGetTodayElapsedTime = New SQLiteCommand(sqlStr, gGetConn)

        ' start_dt is used for both columns, so a new row begins with zero length until end_dt is
        ' updated.
        sqlStr = "insert into project_activity (" & _
                    " project_task_id " & _
                    ",start_dt " & _
                    ",end_dt " & _
                ") values (  " & _
                    "@projectTaskId " & _
                    " ,@startDt " & _
                    " ,@startDt " & _
                "); SELECT last_insert_rowid() AS [activID] "

        mCMDAddProjectActivity = New SQLiteCommand(sqlStr, gGetConn)

        sqlStr = " update project_activity set " & _
                    " end_dt = @endDt " & _
                " where activity_id = @actId "

        mCMDUpdateProjectActivity = New SQLiteCommand(sqlStr, gGetConn)

        ' SplitCheck relies on this column order: index 1 is start_dt and index 2 is end_dt.
        sqlStr = "select " & _
                    " project_task_id , start_dt , end_dt , notes  " & _
                " from project_activity " & _
                " where activity_id = @actId "

        mCMDSelectProjectActivity = New SQLiteCommand(sqlStr, gGetConn)

    End Sub

End Class
