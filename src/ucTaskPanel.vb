' Displays one cTask as a clickable panel: an icon, the task name, a rate line, and the actual and
' rounded elapsed-time counters. The constructor creates the child controls, places them, fills
' them through RefreshTask and then attaches the task notes as a tooltip. The counters show either
' the task's whole time or its not-billed time between two dates. The private RefreshCounter
' stores the rounded span and the computed amount, which are read back through CurrentCounter and
' CurrentAmt. A click on the panel or any child raises TaskClicked, and the task's start and pause
' events switch the actual counter between bold and regular.
Imports System.Windows.Forms

Public Class ucTaskPanel
    Inherits Panel
    Private Class CustomLabel
        Inherits Label

        ''' <summary>
        ''' Auto-sizing lets each label grow to fit its text, and the hand cursor marks it as
        ''' clickable like the rest of the panel.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            MyBase.AutoSize = True
            MyBase.Cursor = System.Windows.Forms.Cursors.Hand
        End Sub

    End Class

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on TaskStart and TaskPaused bind to this task's
    ''' events.
    ''' </summary>
    Private WithEvents mTask As cTask   'Task object
    Private mTaskImage As PictureBox    'Icon image
    Private mLabelName As CustomLabel   'Task name label
    Private mLabelActualCounter As CustomLabel  'Actual Counter label
    Private mLabelRoundedCounter As CustomLabel 'Rounded counter label
    Private mLabelRate As CustomLabel    'Rate label
    ''' <summary>
    ''' Holds the rounded span, not the actual one; only the private RefreshCounter writes it.
    ''' </summary>
    Private mTimeToShow As TimeSpan     'Current time to be shown in time counters
    Private mCurrentAmtToShow As Double 'Current amount to be shown next to duration

    ''' <summary>
    ''' Set only when the private RefreshTask runs with useDates; a later call to the public
    ''' RefreshCounterNotBilled does not update them.
    ''' </summary>
    Private mFromDt As Date
    Private mToDt As Date

    Private showProjectName As Boolean

    Public Sub New(ByVal t As cTask)
        ' Shows no project name and counts the task's whole time rather than a date range.
        Me.New(t, False, False, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' With useDates the counters show the time not billed between fromDate and toDate;
    ''' otherwise they show the task's whole time.
    ''' </summary>
    Public Sub New(ByVal t As cTask, ByVal showProjectName As Boolean, ByVal useDates As Boolean, ByVal fromDate As Date, ByVal toDate As Date)
        MyBase.New()
        InitializeComponent()

        mTask = t
        Me.showProjectName = showProjectName
        mTaskImage = New PictureBox
        mLabelName = New CustomLabel
        mLabelActualCounter = New CustomLabel
        mLabelRoundedCounter = New CustomLabel
        mLabelRate = New CustomLabel

        ' The child controls must already exist here, because SetLayout positions them and
        ' RefreshTask fills them; SetToolTip reads Task, so mTask must be assigned first.
        SetLayout()
        RefreshTask(useDates, fromDate, toDate)
        SetToolTip()
    End Sub

    Private Sub SetToolTip()
        ' Without notes, no tooltip is created at all.
        If Task.TaskNotes.Length <= 0 Then Exit Sub

        ' A single ToolTip covers the panel and every child, so hovering anywhere shows the notes;
        ' AutoPopDelay of 30000 ms keeps the balloon open for 30 seconds.
        Dim ttp As New System.Windows.Forms.ToolTip
        With ttp
            .AutoPopDelay = 30000
            .InitialDelay = 500
            .ReshowDelay = 500
            .IsBalloon = True
            .ToolTipTitle = "Notes:"
            .ShowAlways = True

            .SetToolTip(Me, Task.TaskNotes)
            .SetToolTip(Me.mTaskImage, Task.TaskNotes)
            .SetToolTip(Me.mLabelName, Task.TaskNotes)
            .SetToolTip(Me.mLabelActualCounter, Task.TaskNotes)
            .SetToolTip(Me.mLabelRoundedCounter, Task.TaskNotes)
            .SetToolTip(Me.mLabelRate, Task.TaskNotes)
        End With
    End Sub

    'Refresh task without considering start and end date
    Public Sub RefreshTask()
        RefreshTask(False, Nothing, Nothing)
    End Sub

    'Refresh task considering start and end date
    Private Sub RefreshTask(ByVal useDates As Boolean, ByVal fromDate As Date, ByVal toDate As Date)
        Dim lText As String = mTask.FullTaskName

        If showProjectName Then
            lText = "(" & mTask.ProjectName & ")" & lText
            ' For example, a 42-character "(Proj)Name" keeps its first 30 characters plus "
            ' (...)", giving 36. Only names that include the project name are cut.
            If lText.Length > 30 Then lText = lText.Substring(0, 30) & " (...)"
        End If

        mLabelName.Text = lText
        mTaskImage.Image = mTask.Icon

        If useDates = True Then
            RefreshCounterNotBilled(fromDate, toDate)
            mFromDt = fromDate
            mToDt = toDate
        Else
            RefreshCounter()
        End If
    End Sub

    Public Function RetrieveNotBilledElapsedTimeList(ByVal isRound As Boolean, ByVal fromDate As Date, ByVal toDate As Date) As List(Of Object)
        Return mTask.RetrieveNotBilledElapsedTimeList(isRound, fromDate, toDate)
    End Function

    Public Sub RefreshCounterNotBilled(ByVal fromDate As Date, ByVal toDate As Date)
        RefreshCounter(mTask.GetActualNoteBilledElapsedTime(fromDate, toDate), mTask.GetRoundedNoteBilledElapsedTime(fromDate, toDate))
    End Sub

    Public Sub RefreshCounter()
        RefreshCounter(mTask.GetActualElapsedTime(), mTask.GetRoundedElapsedTime())
    End Sub

    ''' <summary>
    ''' The rounded label changes only when RoundId is not "N"; otherwise it keeps its earlier text,
    ''' which starts out empty.
    ''' </summary>
    Private Sub RefreshCounter(ByVal actualTs As TimeSpan, ByVal roundedTs As TimeSpan)
        mTimeToShow = roundedTs
        mLabelActualCounter.Text = gTimeSpanToString(actualTs)

        If mTask.RoundId <> "N" Then mLabelRoundedCounter.Text = "Rounded to: " & gTimeSpanToString(roundedTs)

        Dim lrateText As String
        lrateText = FormatCurrency(mTask.Rate) & "(" & mTask.RateType.ToLower & ")"

        If mTask.RateType = "HR" Then
            ' For example, a rate of 50 with a rounded span of 1h20m gives 1.3333 hours, which
            ' rounds to 1.33 and yields an amount of 66.5.
            mCurrentAmtToShow = mTask.Rate * Math.Round(roundedTs.TotalHours, 2)
            lrateText &= " / " & FormatCurrency(mCurrentAmtToShow)
        ElseIf mTask.RateType = "FX" Then
            mCurrentAmtToShow = mTask.Rate
            Dim lAvgHourly As Double
            ' For example, a fixed rate of 300 over 4 rounded hours averages 75 per hour; with
            ' zero or negative hours the divisor becomes 1, so the average equals the rate.
            lAvgHourly = Math.Round(mCurrentAmtToShow / CDbl(IIf(roundedTs.TotalHours > 0, roundedTs.TotalHours, 1)), 2)
            lrateText &= " / " & FormatCurrency(lAvgHourly) & "(hourly avg)"
        End If

        mLabelRate.Text = lrateText
    End Sub

    Public Sub TaskStart() Handles mTask.TaskStarted
        ' Builds a new Font from the label's current font, changing only its style.
        mLabelActualCounter.Font = New System.Drawing.Font(mLabelActualCounter.Font, System.Drawing.FontStyle.Bold)
    End Sub

    Public Sub TaskPaused() Handles mTask.TaskPaused
        mLabelActualCounter.Font = New System.Drawing.Font(mLabelActualCounter.Font, System.Drawing.FontStyle.Regular)
    End Sub

    Public Sub TaskPausedIdle(ByVal pausedTask As cTask, ByVal pausedDt As Date) Handles mTask.TaskPausedIdle
    End Sub

    Private Sub SetLayout()
        ' Every child's click, and the panel's own, goes to PaneClicked, so the whole area acts as
        ' one button.
        AddHandler mTaskImage.Click, AddressOf PaneClicked
        AddHandler mLabelName.Click, AddressOf PaneClicked
        AddHandler mLabelActualCounter.Click, AddressOf PaneClicked
        AddHandler mLabelRoundedCounter.Click, AddressOf PaneClicked
        AddHandler mLabelRate.Click, AddressOf PaneClicked

        AddHandler Me.Click, AddressOf PaneClicked

        Me.BackColor = Color.Transparent
        MyBase.AutoSize = True

        With mTaskImage
            .Size = New Size(48, 48)
            .Location = New Point(3, 3)
            .SizeMode = PictureBoxSizeMode.Zoom
            .Cursor = System.Windows.Forms.Cursors.Hand

            Controls.Add(mTaskImage)
        End With


        ' 54 is the icon's left edge of 3, plus its width of 48, plus a gap of 3; the labels sit
        ' in rows at y 3, 20 and 37.
        Dim lLeftPos As Integer = 54

        With mLabelName
            .Location = New Point(lLeftPos, 3)
            .BackColor = Color.White
        End With

        With mLabelRate
            .Location = New Point(lLeftPos, 20)
        End With

        With mLabelActualCounter
            .Location = New Point(lLeftPos, 37)
        End With

        With mLabelRoundedCounter
            ' At x 114 the rounded counter shares the actual counter's row.
            .Location = New Point(lLeftPos + 60, 37)
        End With

        Me.Cursor = System.Windows.Forms.Cursors.Hand

        Controls.Add(mLabelName)
        Controls.Add(mLabelActualCounter)
        Controls.Add(mLabelRoundedCounter)
        Controls.Add(mLabelRate)
    End Sub

    Public Event TaskClicked(ByVal p As ucTaskPanel)
    ''' <summary>
    ''' Passes Me so the listener can tell which of several panels was clicked.
    ''' </summary>
    Public Sub PaneClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent TaskClicked(Me)
    End Sub

    Public Sub SetBackColor(ByVal c As Color)
        Me.BackColor = c

        mLabelName.BackColor = c
        mLabelRate.BackColor = c

        mTaskImage.BackColor = c
        mLabelActualCounter.BackColor = c
        mLabelRoundedCounter.BackColor = c
    End Sub

    ''' <summary>
    ''' The icon has no text, so only the four labels change color.
    ''' </summary>
    Public Sub SetTextColor(ByVal c As Color)
        mLabelName.ForeColor = c
        mLabelRate.ForeColor = c
        mLabelActualCounter.ForeColor = c
        mLabelRoundedCounter.ForeColor = c
    End Sub

    Public Property Counter() As String
        Get
            Return mLabelActualCounter.Text
        End Get
        Set(ByVal value As String)
            ' Writing here changes only the label; CurrentCounter and CurrentAmt keep their last
            ' computed values.
            mLabelActualCounter.Text = value
        End Set
    End Property

    Public ReadOnly Property Task() As cTask
        Get
            Return mTask
        End Get
    End Property

    ''' <summary>
    ''' Returns the rounded span from the last refresh, not the actual time shown in Counter.
    ''' </summary>
    Public ReadOnly Property CurrentCounter() As TimeSpan
        Get
            Return mTimeToShow
        End Get
    End Property

    Public ReadOnly Property CurrentAmt() As Double
        Get
            Return mCurrentAmtToShow
        End Get
    End Property

    Public ReadOnly Property FromDt() As Date
        Get
            Return mFromDt
        End Get
    End Property

    Public ReadOnly Property ToDt() As Date
        Get
            Return mToDt
        End Get
    End Property

End Class
