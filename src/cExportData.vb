' Writes time-tracking activity and invoice rows to comma-separated text files and renders reports
' to PDF. The constructor builds one parameterized SQLite query, and ExportActivity binds a new
' date range and customer to it on each call. Both CSV exports ask before replacing an existing
' file, show any error in a message box and return False rather than throwing. For PDF,
' ExportReportAsPDF first stores the target base name, then the renderer calls CreateStream to
' open the file, and the stream kept in a field is closed after rendering.
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class cExportData
    Public Enum TimeFormat
        DecimalFraction
        TimerFraction
    End Enum

    Private mCMDGetActivity As SQLite.SQLiteCommand
    Private mCurrRowExcel As Integer
    ''' <summary>
    ''' Shared between ExportReportAsPDF and its CreateStream callback: the name is set before
    ''' rendering, and the stream the callback opens is closed after Render returns.
    ''' </summary>
    Private mStream As Stream
    Private mPDFFileName As String

    Public Sub New()
        CreateSql()
    End Sub

    ''' <summary>
    ''' Returns False if the user declines the overwrite or any step throws, otherwise True. A
    ''' custId of -1 exports all customers, and the from and to dates are inclusive bounds on
    ''' activity start.
    ''' </summary>
    Public Function ExportActivity(ByVal csvFile As String, ByVal custId As Long, _
    ByVal tFormat As TimeFormat, ByVal fromDt As Date, ByVal toDt As Date) As Boolean

        Dim sw As StreamWriter = Nothing
        Dim dr As SQLite.SQLiteDataReader
        Dim colNames As String


        colNames = "Date,Customer Id,Customer Name,Project Id,Project Name, " & _
            "ProjectTask Id,Task,Rate,Billing Mode,Actual Time "


        Try

            If IO.File.Exists(csvFile) Then
                If MsgBox("Override existing file?", CType(MsgBoxStyle.YesNo + _
                MsgBoxStyle.Question + _
                MsgBoxStyle.Critical, MsgBoxStyle), _
                  Nothing) = MsgBoxResult.No Then
                    Return False
                End If
                File.Delete(csvFile)
            End If

            sw = IO.File.CreateText(csvFile)
            sw.WriteLine(colNames)

            'no need to clear the command first, it's a constant
            mCMDGetActivity.Parameters.Clear()
            ' The command lives as long as this instance, so the previous call's bindings are
            ' dropped above before these are added.
            mCMDGetActivity.Parameters.Add(New SQLite.SQLiteParameter("@fromDt", fromDt))
            mCMDGetActivity.Parameters.Add(New SQLite.SQLiteParameter("@toDt", toDt))
            mCMDGetActivity.Parameters.Add(New SQLite.SQLiteParameter("@custId", custId))
            dr = mCMDGetActivity.ExecuteReader

            Dim aLine As String = ""
            While dr.Read
                ' Each row is one day, customer, project and project task. The yyyy-mm-dd day text
                ' is printed in the current culture's short date pattern.
                aLine = Format(CType(dr("day"), DateTime), "d") & ","
                aLine &= CType(dr("cust_id"), String) & ","
                aLine &= CType(dr("cust_name"), String) & ","
                aLine &= CType(dr("project_id"), String) & ","
                aLine &= CType(dr("project_name"), String) & ","
                aLine &= CType(dr("project_task_id"), String) & ","
                Dim ptName As String = CType(dr("project_task_name"), String)
                ' A non-blank project task name is appended to the task name, e.g. Design and Logo
                ' give Design: Logo.
                aLine &= CType(dr("task_name"), String) & CType(IIf(ptName.Trim.Length > 0, ": " & ptName, ""), String) & ","
                ' A digit count of -1 makes FormatCurrency use the regional default number of
                ' decimals.
                aLine &= FormatCurrency(CType(dr("rate"), Double), -1, _
                    TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & ","

                aLine &= CType(dr("rate_type_name"), String) & ","

                ' Summed seconds, e.g. 5400, become a TimeSpan, and the decimal branch prints 1.5
                ' hours rounded to two places.
                Dim ts As TimeSpan = TimeSpan.FromSeconds(CType(dr("TimeSpanSeconds"), Double))
                ' Without a full license only the time column is replaced by a notice.
                If Not gLicense.WorkAsFullVersion Then
                    aLine &= "(Need Full License)"
                ElseIf tFormat = TimeFormat.TimerFraction Then
                    aLine &= gTimeSpanToString(ts)
                Else
                    aLine &= CType(Math.Round(ts.TotalHours, 2), String)
                End If

                sw.WriteLine(aLine)

            End While
            dr.Close()


        Catch ex As Exception
            MsgBox("Error exporting the data." & gNL & ex.Message, MsgBoxStyle.Critical, Nothing)
            Return False
        Finally
            ' The writer is closed whenever it was opened, on success or failure.
            If Not IsNothing(sw) Then
                sw.Close()
            End If
        End Try

        Return True

    End Function

    Public Function ExportInvoiceDataTable(ByVal dTable As dsMain.invoiceDataTable, ByVal csvFile As String _
                                    ) As Boolean

        Dim sw As StreamWriter = Nothing
        Dim colNames As String

        colNames = "Invoice Nr,Invoice Date,Invoice Due Date,Purchase Order,Total,Total With Tax,Paid,Notes"

        Try

            If IO.File.Exists(csvFile) Then
                If MsgBox("Override existing file?", CType(MsgBoxStyle.YesNo + _
                MsgBoxStyle.Question + _
                MsgBoxStyle.Critical, MsgBoxStyle), _
                  Nothing) = MsgBoxResult.No Then
                    Return False
                End If
                File.Delete(csvFile)
            End If

            sw = IO.File.CreateText(csvFile)
            sw.WriteLine(colNames)

            Dim aLine As String = ""
            For Each row As DataRow In dTable.Rows

                aLine = CType(row("invoice_nr"), String)
                aLine &= "," & CType(row("invoice_dt"), DateTime).ToShortDateString
                ' A missing due date still writes its comma, so later columns stay aligned.
                If row("due_dt") Is DBNull.Value Then
                    aLine &= ", "
                Else
                    aLine &= "," & CType(row("due_dt"), DateTime).ToShortDateString
                End If


                aLine &= "," & CType(IIf(row("purchase_order") Is DBNull.Value, "", row("purchase_order")), String)
                ' totalNoTax fills the Total column and total fills Total With Tax, each rounded
                ' to two decimals.
                aLine &= "," & CType(Math.Round(CType(row("totalNoTax"), Double), 2), String)
                aLine &= "," & CType(Math.Round(CType(row("total"), Double), 2), String)

                aLine &= "," & CType(IIf(CType(row("is_paid"), Boolean), "Yes", "No"), String)

                aLine &= "," & CType(IIf(row("notes") Is DBNull.Value, "", row("notes")), String)

                sw.WriteLine(aLine)

            Next

        Catch ex As Exception
            MsgBox("Error exporting the data." & gNL & ex.Message, MsgBoxStyle.Critical, Nothing)
            Return False
        Finally
            If Not IsNothing(sw) Then
                sw.Close()
            End If

        End Try

        Return True

    End Function

    Public Sub exportAsWord()

    End Sub

    Private Sub CreateSql()
        Dim tmpSql As String

        tmpSql = "select " & _
        "	 strftime('%Y-%m-%d', project_activity.start_dt) as day " & _
        "	,SUM(strftime('%s', project_activity.end_dt) - strftime('%s', project_activity.start_dt)) AS TimeSpanSeconds  " & _
        " 	,customer.cust_id " & _
        "	,customer.name as cust_name " & _
        "	,project.project_id " & _
        "	,project.name as project_name" & _
        "	,task.name as task_name" & _
        "	,project_task.project_task_id " & _
        "	,project_task.rate " & _
        "	,rate_type.name as rate_type_name" & _
        "	,project_task.name project_task_name" & _
        " from  	" & _
        "project_activity 	,project_task 	,task 	,project 	,customer 	,rate_type " & _
        " where  	" & _
        "project_task.project_task_id=project_activity.project_task_id " & _
        "   and project_task.task_id=task.task_id " & _
        "   and project_task.project_id=project.project_id " & _
        "   and project.cust_id=customer.cust_id " & _
        "   and project_task.rate_type_id=rate_type.rate_type_id " & _
        "   and (customer.cust_id = @custId or @custId = -1) " & _
        "   and project_activity.start_dt between @fromDt and @toDt " & _
        " group by  " & _
        "	strftime('%Y-%m-%d', project_activity.start_dt)  " & _
        "	,customer.cust_id  " & _
        "	,project.project_id  " & _
        "	,project_task.project_task_id  " & _
        "order by " & _
        "	strftime('%Y-%m-%d', project_activity.start_dt) "

        mCMDGetActivity = New SQLite.SQLiteCommand(tmpSql, gGetConn)
    End Sub

    ''' <summary>
    ''' CreateStream builds the path from mPDFFileName, so the name must be set before Render. The
    ''' last extension is stripped, e.g. out.report.pdf becomes out.report, and the renderer's
    ''' extension is appended. A name without a dot makes Substring throw.
    ''' </summary>
    Public Sub ExportReportAsPDF(ByVal report As LocalReport, ByVal fileName As String)

        Dim deviceInfo As String = ""
        Dim warnings() As Warning = Nothing

        mPDFFileName = fileName.Substring(0, fileName.LastIndexOf("."))

        report.Render("PDF", deviceInfo, AddressOf CreateStream, warnings)
        mStream.Close()

    End Sub

    ''' <summary>
    ''' Creates or truncates the output file and keeps the stream so ExportReportAsPDF can close it.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, _
                                  ByVal fileNameExtension As String, _
        ByVal encoding As System.Text.Encoding, _
        ByVal mimeType As String, _
        ByVal willSeek As Boolean) As Stream

        'For PDF
        'http://msdn.microsoft.com/en-us/library/dd457130(SQL.90).aspx
        mStream = New FileStream(mPDFFileName & "." & fileNameExtension, FileMode.Create)
        Return mStream

    End Function

End Class
