''' <summary>
''' Drop-down list of date ranges. Choosing a range sets the two pickers handed to
''' SetDateTimePickers: the first day at 00:00:00 and the last day at 23:59:59. "Custom" and
''' "Show all" leave the pickers as they are. Callers store SelectedIndex, so keep the item order.
''' </summary>
Public Class ucComboBoxDateRange
    Inherits ComboBox

    Private Const ShowAllText As String = "Show all"
    Private mFromPicker As DateTimePicker
    Private mToPicker As DateTimePicker

    Public Sub New()
        MyBase.New()
        Items.AddRange(New Object() {"Today", "Yesterday", "This week", "Last week", "This month", "Last month", "This year", "Last year", "Custom"})
        ' Selected before any handler is attached, so the form's SelectedIndexChanged handler
        ' does not run for the default.
        SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' The pickers take the range that is selected now, and follow every later choice.
    ''' </summary>
    Public Sub SetDateTimePickers(ByVal fromPicker As DateTimePicker, ByVal toPicker As DateTimePicker)
        mFromPicker = fromPicker
        mToPicker = toPicker
        SetDates()
    End Sub

    ''' <summary>
    ''' Adds "Show all" at the end of the list and selects it.
    ''' </summary>
    Public Sub addShowAll()
        SelectedIndex = Items.Add(ShowAllText)
    End Sub

    ''' <summary>
    ''' True when "Show all" is chosen: the pickers are then to be ignored.
    ''' </summary>
    Public ReadOnly Property IsAll() As Boolean
        Get
            Return CStr(SelectedItem) = ShowAllText
        End Get
    End Property

    Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
        SetDates()
        MyBase.OnSelectedIndexChanged(e)
    End Sub

    Private Sub SetDates()
        If mFromPicker Is Nothing Then Exit Sub

        Dim fromDt As Date
        Dim toDt As Date
        ' First day of this week in the user's culture.
        Dim weekStart As Date = Today.AddDays(-((7 + Today.DayOfWeek - Globalization.CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek) Mod 7))
        Dim monthStart As New Date(Today.Year, Today.Month, 1)

        Select Case SelectedIndex
            Case 0 'Today
                fromDt = Today
                toDt = Today
            Case 1 'Yesterday
                fromDt = Today.AddDays(-1)
                toDt = fromDt
            Case 2 'This week
                fromDt = weekStart
                toDt = weekStart.AddDays(6)
            Case 3 'Last week
                fromDt = weekStart.AddDays(-7)
                toDt = weekStart.AddDays(-1)
            Case 4 'This month
                fromDt = monthStart
                toDt = monthStart.AddMonths(1).AddDays(-1)
            Case 5 'Last month
                fromDt = monthStart.AddMonths(-1)
                toDt = monthStart.AddDays(-1)
            Case 6 'This year
                fromDt = New Date(Today.Year, 1, 1)
                toDt = New Date(Today.Year, 12, 31)
            Case 7 'Last year
                fromDt = New Date(Today.Year - 1, 1, 1)
                toDt = New Date(Today.Year - 1, 12, 31)
            Case Else 'Custom, Show all
                Exit Sub
        End Select

        mFromPicker.Value = fromDt
        mToPicker.Value = toDt.AddDays(1).AddSeconds(-1)
    End Sub

End Class
