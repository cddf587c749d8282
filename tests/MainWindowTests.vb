Imports System.Data.SQLite
Imports System.Windows.Forms
Imports Xunit
Imports stt

Public Class MainWindowTests

    ' Jobs 2, 4, 23, 24: the last project's unfinished task gets a panel and a tray item that starts
    ' it and fills the tooltip; the start-up menu item writes the registry; closing the window
    ' disposes the tray icon (Mono's NotifyIcon does not join the form's container by itself) and
    ' the tray menu's project combo.
    <Fact>
    Public Sub ProjectTaskShowsInThePanelAndTheTrayAndTheTrayIconGoesWithTheWindow()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Global.stt.My.MySettings.Default.InitialProject = 1
        gTaskRunner = New cTaskRunner()

        Dim f As New fMain()
        f.Show()
        Assert.Equal(1, f.FlowLayoutPanelTasks.Controls.Count)

        Dim menu As ContextMenuStrip = f.NotifyIconMain.ContextMenuStrip
        Assert.Equal("Start Test: Test", menu.Items(1).Text)
        menu.Items(1).PerformClick()
        Assert.True(gTaskRunner.Tasks(1).IsRunning)
        Assert.Equal("Pause Test: Test", menu.Items(1).Text)
        Assert.StartsWith("Running:", f.NotifyIconMain.Text)
        gTaskRunner.PauseCurrentTasks()

        f.RunWhenWindowsStartsUpToolStripMenuItem.Checked = False
        f.RunWhenWindowsStartsUpToolStripMenuItem.PerformClick()
        Assert.True(gSystemCheck.RunWhenWindowsStartsUp)

        ' Under Mono, Escape closed the tray menu but left its project list open, holding the
        ' pointer, and the next tray menu then crashed the message loop.
        Dim combo As ToolStripComboBox = menu.Items.OfType(Of ToolStripComboBox)().Single()
        menu.Show(100, 100)
        combo.DroppedDown = True
        menu.Close(ToolStripDropDownCloseReason.Keyboard)
        Assert.False(combo.DroppedDown)
        f.Dispose()
        Assert.Null(f.NotifyIconMain.Icon)
        Assert.True(combo.IsDisposed)
    End Sub

End Class
