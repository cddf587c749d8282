Option Strict On

Imports System.Windows.Forms
Imports System.Data.SQLite
Imports System.Text.RegularExpressions

Module mGlobal
    Public gDBFile As String = My.Application.Info.DirectoryPath & "\stt.db"
    Public gTaskRunner As cTaskRunner
    Private WithEvents gConnection As SQLiteConnection
    Public gSystemCheck As cSystemCheck
    Public gLicense As cLicense
    Public gNL As String = vbCr & vbLf
    Public gConfgId As Integer = 1


    Public Enum gStatus
        open = 1
        close = 5
    End Enum


    ''' <summary>
    ''' Opens the connection on first use and returns the same one afterwards. A missing file shows
    ''' a message and returns Nothing, leaving the field empty so the next call checks again;
    ''' callers must handle Nothing.
    ''' </summary>
    Public Function gGetConn() As SQLiteConnection
        If gConnection Is Nothing Then
            Try
                If Not System.IO.File.Exists(gDBFile) Then
                    Throw New Exception("Database file could not be found. Please, restore a backup or reintall the application")
                End If

                Dim cnnstr As String = "data source=" & gDBFile & ";password=YOUR_DB_PASSWORD"
                gConnection = New SQLiteConnection(cnnstr)
                gConnection.Open()
                Return gConnection
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical)
                Return Nothing
            End Try
        End If
        Return gConnection
    End Function

    Public Function gGetNow() As Date
        Dim d As Date = Now
        ' Drops fractions of a second, e.g. 10:15:30.742 becomes 10:15:30.
        d = New Date(d.Year, d.Month, d.Day, d.Hour, d.Minute, d.Second)

        Return d
    End Function

    Public Sub gNeedFullVerMsg()
        gNeedFullVerMsg("Need a full license")
    End Sub
    Public Sub gNeedFullVerMsg(ByVal msg As String)
        MsgBox(msg, MsgBoxStyle.Exclamation)
        fLicense.ShowDialog()
    End Sub

    <SQLiteFunction(Name:="IIF", Arguments:=3, FuncType:=FunctionType.Scalar)> _
    Public Class gIif
        Inherits SQLiteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim cond As Boolean = CBool(args(0))
            Dim iftrue As Object = args(1)
            Dim iffalse As Object = args(2)
            If cond Then
                Return iftrue
            End If

            Return iffalse
        End Function
    End Class

    <SQLiteFunction(Name:="RoundTimeToMinutes", Arguments:=3, FuncType:=FunctionType.Scalar)> _
    Public Class gRoundTimeToMinutes
        Inherits SQLiteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim seconds As Double = CDbl(args(0))
            Dim roundId As String = CStr(args(1))
            Dim minutes As Integer = CInt(args(2))

            Return mGlobal.gRoundToMinutes(seconds, roundId, minutes)
        End Function
    End Class

    <SQLiteFunctionAttribute(Name:="CalcJobAmt", Arguments:=4, FuncType:=FunctionType.Scalar)> _
    Public Class gCalcJobAmt
        Inherits SQLiteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim rate As Double = CDbl(args(0))
            Dim rateType As String = CStr(args(1))
            Dim secondsSpent As Double = 0
            ' A NULL time counts as zero seconds.
            If Not (DBNull.Value.Equals(args(2))) Then secondsSpent = CDbl(args(2))
            Dim totalSecondSpent As Double = 0
            If Not (DBNull.Value.Equals(args(3))) Then totalSecondSpent = CDbl(args(3))


            Return mGlobal.gCalcJobAmount(rate, rateType, secondsSpent, totalSecondSpent)
        End Function
    End Class

    <SQLiteFunctionAttribute(Name:="FormatFromSeconds", Arguments:=1, FuncType:=FunctionType.Scalar)> _
   Public Class gFormatFromSeconds
        Inherits SQLiteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim arg As Double = CDbl(args(0))
            Return mGlobal.gFormatSecondsToString(arg)
        End Function
    End Class


    <SQLiteFunctionAttribute(Name:="TotalInvoiceWithTax", Arguments:=5, FuncType:=FunctionType.Scalar)> _
   Public Class gInvoiceTotalWithTax
        Inherits SQLiteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            ' NULL arguments fall back to 0 or False, so a missing tax setting adds no tax.
            Dim total As Double = CDbl(mGlobal.gIfDBNull(args(0), 0))
            Dim showTax1 As Boolean = CBool(mGlobal.gIfDBNull(args(1), False))
            Dim tax1Perc As Double = CDbl(mGlobal.gIfDBNull(args(2), 0))
            Dim showTax2 As Boolean = CBool(mGlobal.gIfDBNull(args(3), False))
            Dim tax2Perc As Double = CDbl(mGlobal.gIfDBNull(args(4), 0))

            Return mGlobal.gGetInvoiceTotalWithTax(total, showTax1, tax1Perc, showTax2, tax2Perc)
        End Function
    End Class

    Public Function gFormatSecondsToString(ByVal seconds As Double) As String
        Dim t As TimeSpan = TimeSpan.FromSeconds(seconds)
        Return gTimeSpanToString(t)
    End Function

    Public Function gTimeSpanToString(ByVal t As TimeSpan) As String
        ' Hours are not wrapped at 24, so 90061 seconds gives "25:01:01".
        Return Math.Truncate(t.TotalHours).ToString("00") & ":" & t.Minutes.ToString("00") & ":" & t.Seconds.ToString("00")
    End Function

    ''' <summary>
    ''' Mono's DataRowView starts a row edit at once where .NET waits for a value to change, so
    ''' EndEdit leaves rows Modified with their values unchanged. Such rows are accepted again here,
    ''' before GetChanges decides whether to ask to save. A text box bound to a NULL writes "" back
    ''' under Mono, so "" over a NULL counts as unchanged too.
    ''' </summary>
    Public Sub gAcceptUnchangedRows(ByVal table As DataTable)
        For Each r As DataRow In table.Rows
            If r.RowState = DataRowState.Modified AndAlso table.Columns.Cast(Of DataColumn).All(Function(c) _
                    r(c).Equals(r(c, DataRowVersion.Original)) OrElse (IsDBNull(r(c, DataRowVersion.Original)) AndAlso "".Equals(r(c)))) Then
                r.AcceptChanges()
            End If
        Next
    End Sub

    ''' <summary>
    ''' AddNew that makes the new row current. .NET's BindingSource moves to the new row; Mono's
    ''' leaves Position on the old one, so EndEdit would commit the old row instead.
    ''' </summary>
    Public Function gAddNew(ByVal bs As BindingSource) As DataRowView
        Dim row As DataRowView = CType(bs.AddNew(), DataRowView)
        bs.Position = bs.IndexOf(row)
        Return row
    End Function

    ''' <summary>
    ''' Mono's NumericUpDown counts the first change of its text after it last set the text itself
    ''' (even to the same text) as its own, so a value typed in one keystroke never reaches Value.
    ''' The box takes the value it shows, kept within its limits. Called as a box is left, before
    ''' its binding stores Value, or before a dialog's values are read.
    ''' </summary>
    Public Sub gTakeShownValue(ByVal box As NumericUpDown)
        Dim shown As Decimal
        If Decimal.TryParse(box.Text, shown) Then box.Value = Math.Max(box.Minimum, Math.Min(box.Maximum, shown))
    End Sub

    ''' <summary>
    ''' Mono docks a number box's text over its up/down arrows, so right-aligned text was drawn under
    ''' them. Docked after the arrows, the text takes only the room beside them.
    ''' </summary>
    Public Sub gShowTextBesideArrows(ByVal ParamArray boxes() As NumericUpDown)
        For Each box As NumericUpDown In boxes
            box.Controls.OfType(Of TextBox).First.BringToFront()
        Next
    End Sub

    Public Sub gRun(ByVal path As String)
        ' Failures to start the process are ignored without any message.
        Try
            System.Diagnostics.Process.Start("xdg-open", path)
        Catch ex As Exception

        End Try
    End Sub
    Public Function gIsValidEmail(ByVal strIn As String) As Boolean
        ' Return true if strIn is in valid e-mail format.
        Return Regex.IsMatch(strIn, _
               "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")
    End Function


    Public Function gCopyRights() As String
        Return "Copyright © Example Co. " & _
                Now.Year & " - All rights reserved"
    End Function

    ''' <summary>
    ''' "FX" charges the rate as is, whatever the time; "HR" charges per hour; any other type yields
    ''' 0.
    ''' </summary>
    Public Function gCalcJobAmount(ByVal rate As Double, ByVal rateType As String, ByVal secondsSpent As Double, ByVal totalSecondSpent As Double) As Double

        Dim amt As Double = 0

        Select Case rateType
            Case "FX"
                amt = rate
            Case "HR"
                ' Hours are rounded to two decimals before multiplying: 5400 s at rate 40 gives
                ' 1.5 h and 60.00, while 1000 s counts as 0.28 h.
                amt = rate * Math.Round(secondsSpent / 60 / 60, 2)
        End Select

        Return Math.Round(amt, 2)
    End Function

    ''' <summary>
    ''' A step of 0 minutes returns the seconds untouched. Only the first letter of roundId counts,
    ''' and letters other than "N" or "U" leave the time as it is.
    ''' </summary>
    Public Function gRoundToMinutes(ByVal seconds As Double, ByVal roundId As String, ByVal roundMinutes As Integer) As Double
        If roundMinutes = 0 Then
            Return seconds
        End If

        Dim t As TimeSpan = TimeSpan.FromSeconds(seconds)
        Select Case Left(roundId, 1)
            Case "N"
                ' Rounds to the nearest step, with midpoints going to the even step: 400 s with
                ' 5-minute steps is 1.33 steps, giving 300 s, and 12.5 minutes is 2.5 steps,
                ' giving 10 minutes.
                t = TimeSpan.FromMinutes(Math.Round(t.TotalMinutes / roundMinutes, 0) * roundMinutes)
            Case "U"
                ' Always rounds up to the next step: 400 s with 5-minute steps gives 600 s.
                t = TimeSpan.FromMinutes(Math.Ceiling(t.TotalMinutes / roundMinutes) * roundMinutes)
         End Select

        Return t.TotalSeconds
    End Function


    Public Function gIfDBNull(ByVal testValue As Object, ByVal retValue As Object) As Object
        ' testValue must not be Nothing, since Equals is called on it.
        If testValue.Equals(DBNull.Value) Then
            Return retValue
        End If

        Return testValue

    End Function

    Public Function gGetInvoiceTotalWithTax(total As Double, ByVal showTax1 As Boolean, ByVal taxPerc1 As Double, ByVal showTax2 As Boolean, ByVal taxPerc2 As Double) As Double
        ' Each tax is taken from the pre-tax total and not compounded: 100 with 10% and 5% gives
        ' 115.
        Dim invTax1Val As Double = CDbl(IIf(showTax1, total * (taxPerc1 / 100), 0))
        Dim invTax2Val As Double = CDbl(IIf(showTax2, total * (taxPerc2 / 100), 0))

        Dim retVal As Double = total + invTax1Val + invTax2Val

        Return retVal
    End Function

End Module
