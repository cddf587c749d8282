Imports System.IO
Imports System.Threading

Public Class HelpMenuTests

    ' Help and Contact Us open the vendor's pages with this machine's serial, through
    ' xdg-open and the browser stand-in (stubs/browser), which lists what it is given.
    <Fact>
    Public Sub HelpAndContactUsOpenTheVendorsPagesWithTheSerial()
        StartProgram()
        gTaskRunner = New cTaskRunner()
        Dim log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/browser")))
        Environment.SetEnvironmentVariable("STT_BROWSER_LOG", log)
        Dim f As New fMain()
        f.Show()

        f.HelpToolStripMenuItem1.PerformClick()
        f.SendUsFeedBackToolStripMenuItem.PerformClick()
        f.Dispose()
        Dim deadline = Now.AddSeconds(10)
        Do Until File.ReadAllLines(log).Length >= 2 OrElse Now > deadline
            Thread.Sleep(100)
        Loop

        Dim serial As String = gLicense.ComputeSerialNumber()
        Dim pages As String() = File.ReadAllLines(log)
        Assert.Contains("http://www.vendor-site.example/Help.aspx?ver=3.0.0.0&s=" & serial, pages)
        Assert.Contains("http://www.vendor-site.example/FeedBack.aspx?s=" & serial & "&c=", pages)
    End Sub

    ' About shows the product, its version and the copyright.
    <Fact>
    Public Sub AboutShowsTheProductAndItsVersion()
        Dim f As New fAbout()
        f.Show()
        Assert.Equal("About Task Timer", f.Text)
        Assert.Equal("Version 3.0.0.0", f.LabelVersion.Text)
        Assert.StartsWith("Copyright", f.LabelCopyright.Text)
        f.Close()
    End Sub

End Class
