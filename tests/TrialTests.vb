Imports System.Data.SQLite
Imports System.IO

''' <summary>
''' Backdates the installation 31 days so the trial is over, rebuilds the licence, and checks the
''' first data row of the export.
''' </summary>
Public Class TrialTests

    ' Once the 30 trial days are over, the activity export keeps its columns but hides the
    ' times.
    <Fact>
    Public Sub ExportAfterTheTrialHidesTheTimes()
        Dim db = AddActivity(StartProgram())
        Dim cmd As New SQLiteCommand("update app_config set installation_dt = @dt", db)
        cmd.Parameters.Add(New SQLiteParameter("@dt", Today.AddDays(-31)))
        cmd.ExecuteNonQuery()
        ' Rebuilt after the update, since the licence StartProgram made came before the
        ' installation date was backdated.
        gLicense = New cLicense()
        Dim csv As String = Path.GetTempFileName()
        ' The temp file only reserves a path; the export writes the file anew.
        File.Delete(csv)

        Assert.False(gLicense.WorkAsFullVersion)
        Assert.True(New cExportData().ExportActivity(csv, 1, cExportData.TimeFormat.TimerFraction, New Date(2024, 1, 1), New Date(2024, 1, 31, 23, 59, 59)))
        Assert.EndsWith(",Per hour,(Need Full License)", File.ReadAllLines(csv)(1))
    End Sub

End Class
