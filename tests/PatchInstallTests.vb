Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip

Public Class PatchInstallTests

    ' A patch pending at start is unpacked, its updt.exe started, and the program ends so
    ' the updater can replace it. Under Mono the quit that ApplicationContext.ExitThread posts was
    ' eaten and the program stayed open. The program runs from a copy of the test output, with a
    ' copy of VendorServer.exe as the patch's updt.exe (any program will do).
    <Fact>
    Public Sub PendingPatchAtStartRunsItsUpdaterAndEndsTheProgram()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "stt-patch-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        For Each f As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            File.Copy(f, Path.Combine(dir, Path.GetFileName(f)))
        Next
        Dim content As String = Path.Combine(dir, "content")
        Directory.CreateDirectory(content)
        File.Copy(Path.Combine(dir, "VendorServer.exe"), Path.Combine(content, "updt.exe"))
        Directory.CreateDirectory(Path.Combine(dir, "patch"))
        Call New FastZip().CreateZip(Path.Combine(dir, "patch", "p.zip"), content, False, "")
        File.WriteAllText(Path.Combine(dir, "patch", "run.inst"), "p.zip")

        Dim info As New ProcessStartInfo("mono", "stt.exe")
        info.WorkingDirectory = dir
        info.UseShellExecute = False
        info.RedirectStandardError = True
        Dim stt As Process = Process.Start(info)
        Dim ended As Boolean = stt.WaitForExit(60000)
        If Not ended Then stt.Kill()
        Dim unpacked As Boolean = File.Exists(Path.Combine(dir, "patch", "updt.exe"))
        Directory.Delete(dir, True)

        Assert.True(unpacked)
        Assert.True(ended)
    End Sub

End Class
