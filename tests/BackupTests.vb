Imports System.IO
Imports Xunit
Imports stt

Public Class BackupTests

    ' Job 17: the backup of the exit copies the database into the chosen folder and stamps the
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

End Class
