Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' cUpdater against the vendor's server stand-in (stubs/VendorServer), reached as the proxy.
''' The message boxes the code shows are closed as a user closes them.
''' </summary>
Public Class UpdaterTests

    ' A pending patch that cannot be unpacked is reported. No patch on the server, then a patch
    ' that lands in the patch folder, named in run.inst.
    <Fact>
    Public Sub PatchOfTheServerIsDownloadedToThePatchFolderAndNamedInRunInst()
        Dim folder = CStr(GetType(cUpdater).GetField("mIntallFolder", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing))
        If Directory.Exists(folder) Then Directory.Delete(folder, True)

        StartProgram()
        gTaskRunner = New cTaskRunner()
        Directory.CreateDirectory(folder)
        File.WriteAllText(folder & "\run.inst", "broken.zip")
        File.WriteAllText(folder & "\broken.zip", "not a zip")
        Dim reported As Boolean = False
        Dim closeBox As EventHandler = Sub(s, e)
                                           For Each box As Form In Application.OpenForms
                                               If box.GetType().Name = "MessageBoxForm" Then
                                                   reported = True
                                                   box.Close()
                                                   Exit For
                                               End If
                                           Next
                                       End Sub
        AddHandler Application.Idle, closeBox
        cUpdater.RunPendingUpdate(False)
        RemoveHandler Application.Idle, closeBox
        Directory.Delete(folder, True)
        Assert.True(reported)

        Dim server = StartVendorServer("")
        Dim checked = cUpdater.DownloadAvailablePatch("STT3-1", "3.0.0.0", "", Today, "", "")
        server.Kill()
        Assert.True(checked)
        Assert.False(File.Exists(folder & "\run.inst"))

        Dim patch = Path.Combine(Path.GetTempPath(), "stt-patch-test.zip")
        File.WriteAllText(patch, "patch")
        server = StartVendorServer(patch)
        CloseNextMessageBox()
        ' Off the test's synchronization context, the download's end runs on a pool thread.
        checked = Tasks.Task.Run(Function() cUpdater.DownloadAvailablePatch("STT3-1", "3.0.0.0", "", Today, "", "")).Result
        Dim deadline = Now.AddSeconds(10)
        Do Until File.Exists(folder & "\run.inst") OrElse Now > deadline
            Thread.Sleep(100)
        Loop
        server.Kill()
        ' The patch is no zip: left pending, each later start would report it.
        Dim named = File.ReadAllText(folder & "\run.inst")
        Dim downloaded = File.ReadAllText(folder & "\stt-patch-test.zip")
        Directory.Delete(folder, True)
        Assert.True(checked)
        Assert.Equal("stt-patch-test.zip", named)
        Assert.Equal("patch", downloaded)
    End Sub

    ' The server refuses the key with a <Message>; no licence file is written.
    <Fact>
    Public Sub RefusedKeyDownloadLeavesNoLicenceFile()
        StartProgram()
        Dim license As New cLicense()
        Dim server = StartVendorServer("")

        CloseNextMessageBox()
        license.DownloadKey(False)
        Dim request = server.StandardOutput.ReadLineAsync()
        Dim answered = request.Wait(5000)
        server.Kill()

        Assert.True(answered)
        Assert.Contains("/GetPurchasedKey.aspx ", request.Result)
        Assert.Equal(cLicense.LicStatus.FileMissing, license.LicenseData.Status)
    End Sub

    ''' <summary>
    ''' Starts the stand-in on a free port of 127.0.0.1 and sends the program's web requests to it.
    ''' </summary>
    Private Shared Function StartVendorServer(ByVal patch As String) As Process
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VendorServer.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """ " & port & " """ & patch & """")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Dim server = Process.Start(info)
        server.StandardOutput.ReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        Return server
    End Function

    Friend Shared Sub CloseNextMessageBox()
        ' A closer left over from a test whose box never came stops once the next test has its own
        ' database, or it would answer that test's box.
        Dim db As String = gDBFile
        Dim closer As New Thread(Sub()
                                     For i = 1 To 200
                                         Thread.Sleep(100)
                                         If gDBFile <> db Then Return
                                         Try
                                             For Each f As Form In Application.OpenForms
                                                 If f.GetType().Name = "MessageBoxForm" Then
                                                     f.Invoke(New MethodInvoker(AddressOf f.Close))
                                                     Return
                                                 End If
                                             Next
                                         Catch ex As InvalidOperationException
                                         End Try
                                     Next
                                 End Sub)
        closer.IsBackground = True
        closer.Start()
    End Sub

End Class
