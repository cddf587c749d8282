Imports System.Data.SQLite
Imports System.Windows.Forms
Imports Xunit
Imports stt

Public Class MainWindowTests

    ' The last project's unfinished task gets a panel and a tray item that starts
    ' it and fills the tooltip; the start-up menu item writes the registry; closing the window
    ' disposes the tray icon (Mono's NotifyIcon does not join the form's container by itself) and
    ' the tray menu's project combo.
    <Fact>
    Public Sub ProjectTaskShowsInThePanelAndTheTrayAndTheTrayIconGoesWithTheWindow()
        Dim f As fMain = ShowMainWindowWithProjectTask()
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

    ' Exit left a running task's activity at its last one-minute save. And under Mono,
    ' Exit closed the main window and its tray icon before an open dialog's "Save changes?" could
    ' cancel: Cancel left the dialog alone, and the program ran on with no window once it closed.
    <Fact>
    Public Sub ExitEndsRunningTimeAndACancelInAnOpenDialogKeepsTheProgram()
        Dim f As fMain = ShowMainWindowWithProjectTask()
        gTaskRunner.StartTask(1)
        Dim dialog As New fCustomers()
        Dim running As Boolean = True, kept As Boolean = False
        ' Exit is clicked inside the dialog's message loop, as the tray menu's Exit is.
        AddHandler dialog.Shown, Sub(s, e) dialog.BeginInvoke(New MethodInvoker(Sub()
                                     dialog.DsMain.customer(0).Item("address_city") = "Paris"
                                     UpdaterTests.CloseNextMessageBox()
                                     f.ExitToolStripMenuItem.PerformClick()
                                     running = gTaskRunner.Tasks(1).IsRunning
                                     kept = Not f.IsDisposed AndAlso f.NotifyIconMain.Icon IsNot Nothing AndAlso dialog.Visible
                                     dialog.DsMain.customer.RejectChanges()
                                     dialog.Close()
                                 End Sub))

        dialog.ShowDialog()
        f.Dispose()

        Assert.False(running)
        Assert.True(kept)
    End Sub

    ' Issues 28, 31. Exit with a dialog open ends the program with End, which left the forms and the
    ' tray icon to their finalizers (Mono's shutdown then hung for some 40 s or crashed in them) and
    ' ran no FormClosed, so the open Backup window's untick and folder were lost. End would end the
    ' test runner too, so the runner runs this test again in a process of its own.
    <Fact>
    Public Sub ExitWithADialogOpenEndsTheProgramAtOnceAndCleanly()
        If Environment.GetEnvironmentVariable("STT_EXIT_TEST") IsNot Nothing Then
            Dim f As fMain = ShowMainWindowWithProjectTask()
            Dim chosen As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
            Dim cmd As New SQLiteCommand("update app_config set backup_auto = 1, backup_folder = @folder", gGetConn)
            cmd.Parameters.Add(New SQLiteParameter("@folder", IO.Path.GetTempPath()))
            cmd.ExecuteNonQuery()
            Dim dialog As fBackup = Global.stt.My.MyProject.Forms.fBackup
            ' Nothing here runs after End but the process's exit, which tells what End left undisposed.
            AddHandler AppDomain.CurrentDomain.ProcessExit,
                Sub()
                    Dim stored As SQLiteDataReader = New SQLiteCommand("select backup_auto, backup_folder from app_config", gGetConn).ExecuteReader()
                    stored.Read()
                    Console.WriteLine("Disposed: " & (f.IsDisposed And dialog.IsDisposed) & ", stored: " & (stored(0) = 0 And stored(1) = chosen))
                End Sub
            AddHandler dialog.Shown,
                Sub(s, e)
                    dialog.CheckBoxAutoBackup.Checked = False
                    dialog.TextBoxTargetFolder.Text = chosen
                    dialog.BeginInvoke(New MethodInvoker(AddressOf f.ExitToolStripMenuItem.PerformClick))
                End Sub
            dialog.ShowDialog()
            Exit Sub
        End If
        Dim info As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & GetType(MainWindowTests).Assembly.Location & """ -noshadow -method Tests.MainWindowTests.ExitWithADialogOpenEndsTheProgramAtOnceAndCleanly")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.EnvironmentVariables("STT_EXIT_TEST") = "1"
        Dim child As Process = Process.Start(info)
        Dim output = child.StandardOutput.ReadToEndAsync(), errors = child.StandardError.ReadToEndAsync()
        Dim ended As Boolean = child.WaitForExit(20000)
        If Not ended Then child.Kill()

        Assert.True(ended)
        Assert.Contains("Disposed: True, stored: True", output.Result)
        Assert.DoesNotContain("FATAL", output.Result & errors.Result)
    End Sub

    ''' <summary>
    ''' The main window of a fresh program whose last project is project 1, with its task 1.
    ''' </summary>
    Private Shared Function ShowMainWindowWithProjectTask() As fMain
        AddProjectTask(StartProgram())
        Global.stt.My.MySettings.Default.InitialProject = 1
        gTaskRunner = New cTaskRunner()
        Dim f As New fMain()
        f.Show()
        Return f
    End Function

End Class
