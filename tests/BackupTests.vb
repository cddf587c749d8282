Imports System.Data.SQLite
Imports System.IO
Imports Xunit
Imports stt

Public Class BackupTests

    ' The backup of the exit copies the database into the chosen folder and stamps the
    ' date, so the 30-day reminder stays quiet.
    <Fact>
    Public Sub BackupCopiesTheDatabaseAndStopsTheReminder()
        StartProgram()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)

        Dim f As New fBackup()
        f.TextBoxTargetFolder.Text = folder
        Assert.True(f.RunBackupNoMsg())
        Assert.Single(Directory.GetFiles(folder, "STTBKP_*.BKP"))
        Assert.False(f.CheckLastBackup())
        f.Dispose()
    End Sub

    ' Yes to the 30-day reminder of an exit with the Backup window open showed that window
    ' again, which threw and left the program running with no window. The exit is cancelled and the
    ' open window stays.
    <Fact>
    Public Sub TheReminderKeepsAnOpenBackupWindow()
        Call New SQLiteCommand("update app_config set last_backup_dt = null", StartProgram()).ExecuteNonQuery()
        gTaskRunner = New cTaskRunner()
        Dim f As New fBackup()
        f.Show()
        SetupFormTests.AnswerMessageBoxes(f, Windows.Forms.DialogResult.Yes)
        Dim cancels As Boolean = f.CheckLastBackup()
        Dim shown As Boolean = f.Visible
        f.Dispose()

        Assert.True(cancels)
        Assert.True(shown)
    End Sub

End Class
