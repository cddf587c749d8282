' Keeps the application's SQLite database and startup state current, and checks for patches once a
' day. The constructor runs in a fixed order. It first applies the schema upgrades, each tolerant
' of being re-run. Then it prepares two reusable app_config commands, which the later steps depend
' on. Next it records the installation on the first run and stamps the last run time. Finally it
' starts an hourly timer whose ticks call CheckForNewPatch. That check reads app_config through
' the prepared command and stores the last successful contact date only when a download succeeds.
Imports System.Data.SQLite


Public Class cSystemCheck
    ''' <summary>
    ''' Run key under HKEY_LOCAL_MACHINE; the property RunWhenWindowsStartsUp reads and writes the
    ''' value named regKey here.
    ''' </summary>
    Dim regKeyName As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
    Dim regKey As String = "STT"
    ''' <summary>
    ''' Full path of the running executable, built from its folder and assembly name; autostart
    ''' counts as on only when the registry value equals this string exactly.
    ''' </summary>
    Dim regKeyValue As String = My.Application.Info.DirectoryPath & "\" & My.Application.Info.AssemblyName & ".exe"

    'Sql
    Dim mCMDLoadAppConfig As SQLiteCommand
    ''' <summary>
    ''' Both commands are built once in CreateSQL and reused, so they must exist before
    ''' CheckFirstTimeRunning or CheckForNewPatch runs.
    ''' </summary>
    Dim mCMDSetLastNetConn As SQLiteCommand

    ''' <summary>
    ''' Set while a timer-driven patch check is in progress so that a tick arriving meanwhile is
    ''' skipped instead of starting a second check.
    ''' </summary>
    Dim updateRunning As Boolean = False

    Private WithEvents mTimerDownload As New System.Windows.Forms.Timer()
    ''' <summary>
    ''' Minimum gap in hours between automatic patch checks; a forced check ignores it.
    ''' </summary>
    Dim mMaxHoursToWaitToCheckForPatch As Integer = 24 '24 hours max

    Public Sub New()
        ' Schema upgrades come first so that the later reads and updates of app_config see the
        ' added columns.
        FixProjectDescColumnProblem()     'V2.9beta TO 2.9RC.1

        UpdateDataBaseChanges30()         'V2.8RC1 TO 3.0

        ' CreateSQL must precede CheckFirstTimeRunning, which executes mCMDLoadAppConfig.
        CreateSQL()
        CheckFirstTimeRunning()
        UpdateLastTimeRun()   'V2.6 beta 1

        ' The timer only decides how often the gap is tested; CheckForNewPatch still waits out
        ' mMaxHoursToWaitToCheckForPatch, so at most one real check happens per day.
        mTimerDownload.Interval = 3600000 '3600000 = 1 hour
        mTimerDownload.Start()
    End Sub

    Public Sub updateChangesToLastVersion()
        ' Re-runs the whole 3.0 upgrade; every step ignores its own errors, so calling this on an
        ' already upgraded database is harmless apart from the data updates that run again.
        UpdateDataBaseChanges30()         'V2.8RC1 TO 3.0
    End Sub


    Private Sub FixProjectDescColumnProblem()  'V2.9beta TO 2.9RC.1
        Dim Sql As String
        Dim cmd As SQLiteCommand

        ' SQLite only accepts a new NOT NULL column when it has a non-null default, so existing
        ' rows receive ''. If the column already exists the statement fails and the error is
        ' swallowed.
        Sql = " alter table project add column desc2 text not null default '' "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery()
        Catch ex As Exception : End Try
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' Each block runs as a separate command whose exception is discarded, so one step failing
    ''' (typically because the table, index or column already exists) does not stop the rest. Within
    ''' one batch, statements after a failing one are not executed.
    ''' </summary>
    Private Sub UpdateDataBaseChanges30()  'V2.8RC1 TO 3.0
        Dim Sql As String
        Dim cmd As SQLiteCommand


        ' If the invoice table already exists, CREATE TABLE fails first and the index statements
        ' in this batch are not reached.
        Sql = " " & _
           "CREATE TABLE invoice ( " & _
           "  invoice_id INTEGER NOT NULL PRIMARY KEY AUTOINCREMENT, " & _
           "  cust_id INTEGER NOT NULL, " & _
           "  invoice_nr INTEGER NOT NULL, " & _
           "  invoice_dt DATETIME NOT NULL, " & _
           "  due_dt DATETIME NOT NULL, " & _
           "  purchase_order VARCHAR(30) NULL, " & _
           "  is_show_tax1 BOOLEAN NULL, " & _
           "  tax1_name VARCHAR(30) NULL, " & _
           "  tax1_perc REAL NULL, " & _
           "  is_show_tax2 BOOLEAN NULL, " & _
           "  tax2_name VARCHAR(30) NULL, " & _
           "  tax2_perc REAL NULL, " & _
           "  is_paid BOOLEAN NULL, " & _
           "  notes TEXT NULL) ;  " & _
           "CREATE INDEX idx_invoice_custid ON invoice (cust_id);  " & _
           "CREATE INDEX idx_invoice_due_dt ON invoice (due_dt);  " & _
           "CREATE INDEX idx_invoice_purchase_order ON invoice (purchase_order);  " & _
           "CREATE INDEX idx_invoice_invoice_nr ON invoice (invoice_nr);  " & _
           "CREATE INDEX idx_invoice_invoice_dt ON invoice (invoice_dt);" & _
           " "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()

        ' Line items belong to an invoice through invoice_id, and order_nr keeps their order;
        ' ref_project_task_id and the date pair record the task and period a line was billed from.
        Sql = " " & _
           "CREATE TABLE invoice_detail ( " & _
           "  invoice_detail_id INTEGER NOT NULL PRIMARY KEY AUTOINCREMENT, " & _
           "  invoice_id INTEGER NOT NULL, " & _
           "  item_desc TEXT NULL, " & _
           "  qty REAL NULL, " & _
           "  unit_price REAL NULL, " & _
           "  ref_project_task_id INTEGER NULL, " & _
           "  ref_from_dt DATETIME NULL, " & _
           "  ref_to_dt DATETIME NULL, " & _
           "  order_nr INTEGER NOT NULL) ;  " & _
           "CREATE INDEX idx_invoice_det_invid ON invoice_detail (invoice_id);  " & _
           "CREATE INDEX idx_invoice_det_order ON invoice_detail (order_nr);" & _
           " "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = " " & _
           "ALTER table project_activity add column invoice_detail_id INTEGER NULL;  " & _
           "CREATE INDEX idx_pr_act_invoice_detail_id ON project_activity (invoice_detail_id);" & _
           " "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = " " & _
           "ALTER table project_task add column notes TEXT NULL;"
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = " " & _
           "CREATE INDEX idx_pr_act_start_dt ON project_activity (start_dt);  " & _
           "CREATE INDEX idx_pr_act_end_dt ON project_activity (end_dt);" & _
           " "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = " " & _
           "alter table app_config add column trans_inv_invoice TEXT default 'Invoice' ;  " & _
           "alter table app_config add column trans_inv_invoice_nr TEXT default 'Number' ;  " & _
           "alter table app_config add column trans_inv_invoice_dt TEXT default 'Date' ;  " & _
           "alter table app_config add column trans_inv_invoice_po TEXT default 'PO' ;  " & _
           "alter table app_config add column trans_inv_invoice_terms TEXT default 'Terms' ;  " & _
           "alter table app_config add column trans_inv_invoice_items TEXT default 'Items' ;  " & _
           "alter table app_config add column trans_inv_invoice_qty TEXT default 'Quantity' ;  " & _
           "alter table app_config add column trans_inv_invoice_unit_price TEXT default 'Unit Price' ;  " & _
           "alter table app_config add column trans_inv_invoice_amount TEXT default 'Amount' ;  " & _
           "alter table app_config add column trans_inv_invoice_subtotal TEXT default 'Subtotal' ;  " & _
           "alter table app_config add column trans_inv_invoice_total TEXT default 'Total' ;  " & _
           "alter table app_config add column trans_inv_invoice_notes TEXT default 'Notes' ;  " & _
           "alter table app_config add column trans_inv_invoice_page TEXT default 'Page' ;  " & _
           "alter table app_config add column trans_inv_invoice_pageof TEXT default 'of' ;  " & _
           "alter table app_config add column trans_inv_invoice_bill_to TEXT default 'Bill To' ; " & _
           ""
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()

        Sql = " " & _
           "alter table app_config add column trans_inv_invoice_days TEXT default 'Days' ;  " & _
           "alter table app_config add column trans_inv_invoice_due_receipt TEXT default 'Due on receipt' ; " & _
           ""
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = " " & _
           "alter table task add column auto_resume_from_idle BOOLEAN not null default 'false' ; " & _
           ""
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = "CREATE VIEW daily_activity_not_billed AS " & _
                " SELECT     SUM(strftime('%s', project_activity.end_dt) - strftime('%s', project_activity.start_dt)) AS TimeSpanSeconds " & _
                "            ,project_activity.project_task_id  as pro_task_id " & _
                "            ,date( project_activity.start_dt) AS day " & _
                " FROM         project_activity  " & _
                "    INNER JOIN project_task ON project_activity.project_task_id = project_task.project_task_id  " & _
                "    INNER JOIN round_time ON project_task.round_id = round_time.round_id  " & _
                "    INNER JOIN rate_type ON project_task.rate_type_id = rate_type.rate_type_id " & _
                " WHERE (project_activity.invoice_detail_id is null) " & _
                " GROUP BY date( project_activity.start_dt), project_activity.project_task_id;" & _
                " "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = " update project_task set progress = 0 where progress <> 100 ; "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = " " & _
              "alter table app_config add column backup_auto INTEGER not null default 0 ;  " & _
              "alter table app_config add column backup_folder TEXT not null default ''; " & _
              ""
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()
        '
        ' -----------------------------------------------------------------------
        '
        Sql = " update app_config set dbversion = 3.0 ; "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()

        '
        ' -----------------------------------------------------------------------
        '
        Sql = " insert into round_time (round_id,minutes,name,desc) values ('N6',6,'Nearest 6 min','Round the time to the nearest 6 minutes'); " & _
              " insert into round_time (round_id,minutes,name,desc) values ('U6',6,'Upper 6 min','Round the time to the upper 6 minutes'); "
        cmd = New SQLiteCommand(Sql, gGetConn())
        Try : cmd.ExecuteNonQuery() : Catch ex As Exception : End Try
        cmd.Dispose()

    End Sub

    Private Sub mTimerDownload_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mTimerDownload.Tick
        ' Leaves this tick without action if an earlier check has not finished.
        If updateRunning Then Return

        updateRunning = True
        CheckForNewPatch(False)
        updateRunning = False
    End Sub

    ''' <summary>
    ''' force = True skips the waiting gap, so the check happens regardless of when it last
    ''' succeeded.
    ''' </summary>
    Public Sub CheckForNewPatch(Optional ByVal force As Boolean = False)
        Dim Reader As SQLiteDataReader
        Dim InstallDt As Date, LastCheckDt As Date
        Dim DbUserProfession As String = ""
        Dim DbUserEmail As String = ""
        Dim dt As Object

        Reader = mCMDLoadAppConfig.ExecuteReader()
        ' With no app_config row for the configured id there is nothing to report, so no check
        ' happens.
        If Not Reader.Read Then Return
        dt = Reader("last_internet_conn_dt")
        ' A NULL date becomes Nothing, which is Date.MinValue, so a configuration that has never
        ' connected makes the hour difference huge and the check proceeds.
        LastCheckDt = IIf(IsDBNull(dt), Nothing, dt)
        InstallDt = Reader("installation_dt")
        If Not IsDBNull(Reader("user_profession")) Then DbUserProfession = Reader("user_profession")
        If Not IsDBNull(Reader("user_email")) Then DbUserEmail = Reader("user_email")

        Reader.Close()

        If Not force Then
            ' The stored value comes from SQLite date('now'), a UTC date with no time, so it reads
            ' back as midnight. For a stored day D, the check is skipped until local time reaches
            ' D plus 24 hours. Examples: 5 hours since midnight returns, 30 proceeds.
            If DateDiff(DateInterval.Hour, LastCheckDt, Now) < mMaxHoursToWaitToCheckForPatch Then
                Return
            End If
        End If

        ' The serial numbers, application version, profession, installation date and e-mail are
        ' all passed to the updater. Only a True result records today's date as the last contact,
        ' so a failed attempt is retried on the next hourly tick.
        If cUpdater.DownloadAvailablePatch(gLicense.ComputeSerialNumber, My.Application.Info.Version.ToString _
                                      , DbUserProfession, InstallDt, DbUserEmail, gLicense.ComputeOldSerialNumber) Then
            mCMDSetLastNetConn.ExecuteNonQuery()
        End If
    End Sub


    ''' <summary>
    ''' An app_config row with installation_dt still NULL marks a first run; if the row is missing,
    ''' nothing happens.
    ''' </summary>
    Private Sub CheckFirstTimeRunning()
        Dim Reader As SQLiteDataReader

        Reader = mCMDLoadAppConfig.ExecuteReader()
        If Reader.Read Then
            If IsDBNull(Reader("installation_dt")) Then
                FirstTimeRunning()
            End If
        End If
        Reader.Close()
    End Sub
    Private Sub FirstTimeRunning()
        Dim Sql As String
        Dim cmd As SQLiteCommand

        ' Installation and last backup receive the same timestamp, so the backup age starts
        ' counting from installation.
        Sql = " update app_config set " & _
              " installation_dt = @instDt " & _
              " ,last_backup_dt = @instDt " & _
              " ,timezone = @timezone " & _
              " where configid = @configId"
        cmd = New SQLiteCommand(Sql, gGetConn())
        cmd.Parameters.Add(New SQLiteParameter("@instDt", Now))
        ' The offset is saved in hours as a number: UTC-5 gives -5 and UTC+5:30 gives 5.5.
        cmd.Parameters.Add(New SQLiteParameter("@timezone", TimeZone.CurrentTimeZone.GetUtcOffset(Now).TotalHours))
        cmd.Parameters.Add(New SQLiteParameter("@configId", gConfgId))

        cmd.ExecuteNonQuery()
        cmd.Dispose()

        ' A first run also registers the program to start with Windows.
        RunWhenWindowsStartsUp = True
    End Sub

    Property RunWhenWindowsStartsUp() As Boolean
        Get
            ' The default "" covers a missing value; any value that differs from regKeyValue, for
            ' example after the executable moves, reads as False.
            Dim val As String = My.Computer.Registry.GetValue(regKeyName, regKey, "")
            If regKeyValue = val Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            ' A failed write, such as one refused for lack of rights to HKEY_LOCAL_MACHINE, is
            ' ignored, so the getter keeps reporting the unchanged state.
            Try

                If Value Then
                    My.Computer.Registry.SetValue(regKeyName, regKey, regKeyValue)
                Else
                    ' Turning autostart off stores an empty string rather than deleting the value,
                    ' which the getter then reads as False.
                    My.Computer.Registry.SetValue(regKeyName, regKey, "")
                End If

            Catch ex As Exception

            End Try
        End Set
    End Property

    ''' <summary>
    ''' Stamps the current local time on the configuration row each time the class is constructed.
    ''' </summary>
    Private Sub UpdateLastTimeRun()
        Dim Sql As String
        Dim cmd As SQLiteCommand

        Sql = " update app_config set " & _
              " last_run_dt = @lastRun " & _
              "where configid = @configId"
        cmd = New SQLiteCommand(Sql, gGetConn())
        cmd.Parameters.Add(New SQLiteParameter("@lastRun", Now))
        cmd.Parameters.Add(New SQLiteParameter("@configId", gConfgId))

        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' The configId parameter receives the value of gConfgId when this runs, so both commands keep
    ''' addressing that row for the object's lifetime.
    ''' </summary>
    Private Sub CreateSQL()
        Dim Sql As String

        Sql = " select  last_backup_dt " & _
              " ,installation_dt " & _
              " ,timezone " & _
              " ,last_run_dt " & _
              " ,last_internet_conn_dt " & _
              " ,user_email " & _
              " ,user_profession " & _
              " ,dbversion " & _
              " from app_config " & _
              " where configid = @configId"
        mCMDLoadAppConfig = New SQLiteCommand(Sql, gGetConn())
        mCMDLoadAppConfig.Parameters.Add(New SQLiteParameter("@configId", gConfgId))

        ' date('now') stores only the UTC date, which is what the hour comparison in
        ' CheckForNewPatch measures from.
        Sql = "update app_config  " & _
              " set last_internet_conn_dt = date('now')" & _
              " where configid = @configId"
        mCMDSetLastNetConn = New SQLiteCommand(Sql, gGetConn())
        mCMDSetLastNetConn.Parameters.Add(New SQLiteParameter("@configId", gConfgId))

    End Sub

End Class
