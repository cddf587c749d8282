' Copies the application's SQLite database file to a dated backup file in a chosen folder, and
' restores the database from such a file. On load, the form reads the target folder and the
' auto-backup flag from app_config and pauses running tasks. On close, it writes both values back.
' Backup and restore both close the connection from gGetConn before copying the database file over
' or away, then reopen it. After reopening, backup records the date in app_config. After
' reopening, restore compares the stored dbversion with the running application's version.
' CheckLastBackup and RunBackupNoMsg let other code prompt for a backup or run one without
' dialogs.
Imports System.Data.SQLite
Imports System.IO

Public Class fBackup


    ''' <summary>
    ''' The prefix and postfix also build the restore dialog's filter in Load, so only files named
    ''' like "STTBKP_*.BKP" are offered for restore.
    ''' </summary>
    Private Const mBackupFileNamePrefix As String = "STTBKP_"
    Private Const mBackupFileNamePostfix As String = ".BKP"
    ''' <summary>
    ''' The name is fixed when the form is created, so the date comes from that moment. Month and
    ''' day are zero-padded: 7 March 2024 gives "STTBKP_20240307.BKP".
    ''' </summary>
    Private mBackupFileName As String = mBackupFileNamePrefix & Now.ToString("yyyyMMdd") & mBackupFileNamePostfix

    ''' <summary>
    ''' The folder is loaded before the check box is set. Setting Checked can raise CheckedChanged,
    ''' which validates the folder already in the text box.
    ''' </summary>
    Private Sub fBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FolderBrowserDialogTarget.Description = "Please, select the folder where the backup file will be stored"

        RetrieveBackupFolder()

        Dim fileExt As String = mBackupFileNamePrefix + "*" + mBackupFileNamePostfix
        OpenFileDialogSource.Filter = "Backup Files (" & fileExt & ")|" & fileExt
        OpenFileDialogSource.FileName = ""
        CheckBoxAutoBackup.Checked = IsAutoBackup()

        If gTaskRunner.HasRunningTasks Then
            If MsgBox("All tasks must be paused. Do you want to proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                Me.Close()
            Else
                gTaskRunner.PauseCurrentTasks()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both settings are written back on every close, even when no backup or restore was run.
    ''' </summary>
    Private Sub fBackup_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SaveBackupData()
    End Sub

    ''' <summary>
    ''' A missing row or a null date leaves lastBackup at Date's default of year 1, so the prompt
    ''' appears. A backup 30 days and 1 hour ago gives TotalDays 30.04, which prompts; exactly 30.0
    ''' days does not.
    ''' </summary>
    Public Function CheckLastBackup() As Boolean
        Dim result As Boolean = False
        Dim sql = "select last_backup_dt from app_config where configId = @configId"
        Dim cmd As New SQLiteCommand(sql, gGetConn)
        cmd.Parameters.Add(New SQLiteParameter("@configId", gConfgId))
        Dim dr As SQLiteDataReader = cmd.ExecuteReader
        Dim lastBackup As Date = Nothing
        If dr.Read AndAlso Not IsDBNull(dr("last_backup_dt")) Then
            lastBackup = dr("last_backup_dt")
        End If
        dr.Close()
        If (Now - lastBackup).TotalDays > 30 Then
            If MsgBox("More than " & 30 & " days have past since last backup or installation date." + gNL + _
                      "Do you want to backup your data now?" + gNL + gNL + _
                      "IMPORTANT: Protect your data! Making periodic backups is very important. " + gNL + _
                      "It will help you protect your information against hardware and system failure." + gNL + _
                      "It is recomended to make backups to an external media once a week.", _
                MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' This returns True when the user agreed to open the dialog, whether or not a
                ' backup was then made. A Backup window already shown is brought to the front instead.
                If Me.Visible Then Me.Activate() Else Me.ShowDialog()
                result = True
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' The chosen folder goes into My.Settings at once. The app_config copy, which
    ''' RetrieveBackupFolder reads, is only written by SaveBackupData on close.
    ''' </summary>
    Private Sub ButtonBrowseTargetFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowseTargetFolder.Click
        If FolderBrowserDialogTarget.ShowDialog = DialogResult.OK Then
            Try
                TextBoxTargetFolder.Text = FolderBrowserDialogTarget.SelectedPath
                My.Settings.fBackupTargetFolder = TextBoxTargetFolder.Text
                My.Settings.Save()
            Catch ex As Exception
                MsgBox("The selected folder is not supported." & gNL & "Please, selecte another folder", MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub ButtonBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackup.Click
        RunBackup(True)
    End Sub

    ''' <summary>
    ''' Runs a backup with no replace prompt and no success message. An existing same-day file is
    ''' deleted without asking. The missing-folder and failure messages are still shown.
    ''' </summary>
    Public Function RunBackupNoMsg() As Boolean
        Return RunBackup(False)
    End Function

    ''' <summary>
    ''' Returns True only after the copy and the date update both succeed. It returns False for a
    ''' missing folder, a declined replace, a failed delete or a failed copy.
    ''' </summary>
    Private Function RunBackup(ByVal showMsg As Boolean) As Boolean

        Dim targetFolder As String = TextBoxTargetFolder.Text
        If Not Directory.Exists(targetFolder) Then
            MsgBox("The selected backup target folder does not exists." & gNL & "Please, select a valid folder", MsgBoxStyle.Exclamation)
            TextBoxTargetFolder.Focus()
            Return False
        End If

        ' A folder "D:\Bkp" gives "D:\Bkp\STTBKP_20240307.BKP". Only one backup per day and folder
        ' can exist.
        Dim backupFile As String = targetFolder & "\" & mBackupFileName
        If File.Exists(backupFile) Then
            ' With showMsg False, AndAlso skips the prompt, so execution goes straight to the
            ' delete.
            If showMsg AndAlso MsgBox("The selected folder already contains a backup file created today." & gNL & _
                   "Do you want to replace it", _
                   MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                TextBoxTargetFolder.Focus()
                Return False
            End If
            Try
                ' The old file must be gone first, because the File.Copy below does not overwrite
                ' and would throw if the target exists.
                File.Delete(backupFile)
            Catch ex As Exception
                MsgBox("The backup file " & backupFile & " could not be removed." & gNL & _
                       "Please, make sure you have rights to delete the file, or if the file was not already removed", MsgBoxStyle.Critical)
                Return False
            End Try
        End If

        ' The connection is closed during the copy of gDBFile and reopened before
        ' UpdateLastBackup, which needs it.
        Dim conn = gGetConn()
        conn.Close()

        Try

            File.Copy(gDBFile, backupFile)
            conn.Open()
            UpdateLastBackup()
            If showMsg Then
                MsgBox("Backup file successfully created!", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            ' The failure may come after the Open above, for example from UpdateLastBackup.
            ' Opening only when not already open avoids a second Open. False is returned even if
            ' the copy itself finished.
            If conn.State <> ConnectionState.Open Then conn.Open()
            MsgBox("Backup file could not be created." & gNL & "Error:" & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' The query has no WHERE clause, so ExecuteScalar takes the first row's value. Any nonzero
    ''' value means on, matching the 1/0 written by SaveBackupData.
    ''' </summary>
    Public Function IsAutoBackup() As Boolean
        Dim sql As String = " select backup_auto from app_config"
        Dim cmd As New SQLiteCommand(sql, gGetConn)
        Dim auto As Integer = cmd.ExecuteScalar
        cmd.Dispose()
        If auto = 0 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' This reads the first row's backup_folder with no WHERE clause, like IsAutoBackup.
    ''' </summary>
    Public Sub RetrieveBackupFolder()
        Dim backupFolder As String
        Dim sql As String = " select backup_folder from app_config"
        Dim cmd As New SQLiteCommand(sql, gGetConn)
        backupFolder = cmd.ExecuteScalar
        TextBoxTargetFolder.Text = backupFolder
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' This update has no WHERE clause, so it sets every app_config row. UpdateLastBackup, by
    ''' contrast, only touches the gConfgId row.
    ''' </summary>
    Private Sub SaveBackupData()
        Dim sql As String = " update app_config set backup_folder = @bkpFolder, backup_auto = @bkpAuto "
        Dim cmd As New SQLiteCommand(sql, gGetConn)
        cmd.Parameters.Add(New SQLiteParameter("@bkpFolder", TextBoxTargetFolder.Text))
        cmd.Parameters.Add(New SQLiteParameter("@bkpAuto", IIf(CheckBoxAutoBackup.Checked, 1, 0)))
        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' The stored Now is what CheckLastBackup later subtracts from the current time to count days.
    ''' </summary>
    Private Sub UpdateLastBackup()
        Dim sql As String = "update app_config " & _
                     " set last_backup_dt = @bkpDt " & _
                     " where configid = @configId"
        Dim cmd As New SQLiteCommand(sql, gGetConn)
        cmd.Parameters.Add(New SQLiteParameter("@bkpDt", Now))
        cmd.Parameters.Add(New SQLiteParameter("@configId", gConfgId))
        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub

    Private Sub ButtonBrowseSourceFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowseSourceFile.Click
        If OpenFileDialogSource.ShowDialog = DialogResult.OK Then
            TextBoxSourceFile.Text = OpenFileDialogSource.FileName
        End If
    End Sub

    Private Sub ButtonRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRestore.Click
        RunRestore()
    End Sub

    ''' <summary>
    ''' The restore asks for confirmation, snapshots the live database, copies the chosen file over
    ''' it, reopens the connection and checks the schema version. The snapshot is put back if the
    ''' overwrite or the reopen fails.
    ''' </summary>
    Private Sub RunRestore()

        Dim sourceFile As String = TextBoxSourceFile.Text
        Dim conn = gGetConn()

        If Not File.Exists(sourceFile) Then
            MsgBox("The selected file does not exists." & gNL & "Please, select a valid backup file and try again", MsgBoxStyle.Exclamation)
            TextBoxSourceFile.Focus()
            Exit Sub
        End If

        If MsgBox("WARNING!" & gNL _
                  & "Restoring a backup will override ALL the information in your database." & gNL _
                  & "Do you want to proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub

        conn.Close()

        ' Drops the last two characters of the database path and appends "bk1". For example,
        ' "data.db" becomes "data.bk1".
        Dim tmpFilename As String = gDBFile.Substring(0, gDBFile.Length - 2) & "bk1"
        ' This snapshot of the current database is taken before the restore copy. The Catch below
        ' copies it back if the restore copy or the reopen fails.
        Try
            File.Copy(gDBFile, tmpFilename, True)
        Catch ex As Exception
            ' Failure here happens before the live file is touched, so the connection is reopened
            ' and nothing has changed.
            conn.Open()
            MsgBox("Backup could not be restored", MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try
            File.Copy(sourceFile, gDBFile, True)
            conn.Open()
            TextBoxSourceFile.Text = String.Empty
            ' The success message appears before the version check, so a later update error is
            ' shown after it.
            MsgBox("Backup restored successfully!", MsgBoxStyle.Information)
            ' The stored dbversion is compared with the running application's "Major.Minor". A
            ' database holding "2.4" under version 2.5 triggers updateChangesToLastVersion. Errors
            ' here are caught by the inner Try and do not roll the restore back.
            Dim sql As String = "select dbversion from app_config"
            Dim cmd As New SQLiteCommand(sql, gGetConn)
            Try
                Dim strVersion As String = cmd.ExecuteScalar()
                If strVersion <> My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor Then
                    Dim dbCheck As New cSystemCheck()
                    dbCheck.updateChangesToLastVersion()
                End If
            Catch ex As Exception
                MsgBox("The restored database could not be updated to the current version." & gNL & "Error:" & ex.Message, MsgBoxStyle.Critical)
            End Try
            cmd.Dispose()
        Catch ex As Exception
            ' Copying the snapshot back restores the database as it was before the restore
            ' attempt.
            File.Copy(tmpFilename, gDBFile, True)
            conn.Open()
            MsgBox("Backup could not be restored", MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Only checking the box is validated. When the folder is missing, resetting Checked raises
    ''' this handler again with isAuto False, so it ends there.
    ''' </summary>
    Private Sub CheckBoxAutoBackup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoBackup.CheckedChanged
        Dim fld As String = TextBoxTargetFolder.Text
        Dim isAuto As Boolean = CheckBoxAutoBackup.Checked

        If isAuto AndAlso Not Directory.Exists(fld) Then
            MsgBox("The selected backup target folder does not exists." & gNL & "Please, select a valid folder", MsgBoxStyle.Exclamation)
            TextBoxTargetFolder.Focus()
            CheckBoxAutoBackup.Checked = False
        End If
    End Sub
End Class
