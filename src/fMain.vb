''' <summary>
''' Runs the main window of a task timer: it lists the unfinished tasks of one active project as
''' panels, lets the user start or pause them from a play button or the tray icon's menu, and shows
''' running totals that a timer refreshes each second. The project is chosen in two combos, one on
''' the form and one in the tray menu, kept in step by index through CombosProjectChanged and a
''' guard flag. SetProject rebuilds the panels and the tray menu from gTaskRunner, so it must run
''' before the tray combo's selection is set. Menu items open modal forms through ShowDialogStop,
''' which pauses running tasks first and reloads the projects afterwards. Minimizing or closing the
''' window hides it to the tray; only Exit, an application exit or Windows shutdown end the program.
''' </summary>
Public Class fMain

    ''' <summary>
    ''' The highlighted panel whose task the play button toggles; Nothing when the project has no
    ''' unfinished tasks, and then the button is disabled.
    ''' </summary>
    Private mSelectedPanel As ucTaskPanel
    ''' <summary>
    ''' The last committed index in ComboBoxProject, restored when the user cancels a project change
    ''' while tasks are running.
    ''' </summary>
    Private mComboProjectPrevIndex As Integer = -1
    ''' <summary>
    ''' False while a dialog opened by ShowDialogStop is up, so tray menu clicks cannot start a task
    ''' that the dialog call has just paused.
    ''' </summary>
    Private mCanStartTasks As Boolean = True
    Private WithEvents mToolStripComboBoxProject As New ToolStripComboBox
    Private WithEvents mIconTrayMenu As New ContextMenuStrip
    Private WithEvents mTimer As New Timer


    Private Sub fMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only Application.Exit and Windows shutdown or logoff really close the main form. The close
        ' box and other close reasons minimize it instead, which hides it to the tray through the
        ' Resize handler.
        If e.CloseReason <> CloseReason.ApplicationExitCall AndAlso e.CloseReason <> CloseReason.WindowsShutDown Then
            Me.WindowState = FormWindowState.Minimized
            e.Cancel = True
        End If
    End Sub

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter needs its connection before LoadProjects fills the project table below.
        Me.ProjectTableAdapter.Connection = gGetConn()


        mToolStripComboBoxProject.DropDownStyle = ComboBoxStyle.DropDownList
        mToolStripComboBoxProject.AutoSize = False
        mToolStripComboBoxProject.IntegralHeight = True
        mToolStripComboBoxProject.DropDownWidth = 250
        ' Disposed with the form: Mono's finalizer of the tray combo disposes its ComboBox and throws.
        Me.components.Add(mToolStripComboBoxProject)

        ' One tick per second drives RefreshCounters, which updates the running totals.
        mTimer.Interval = 1000
        mTimer.Start()


        Me.Text = My.Application.Info.ProductName
        Me.ButtonPlayStop.Image = My.Resources.play


        Me.LoadProjects()
        Me.LoadNotifyIcon()

        'check for an update
        Me.Size = My.Settings.fMainSize
        cUpdater.RunPendingUpdate(False)

        Me.RunWhenWindowsStartsUpToolStripMenuItem.Checked = gSystemCheck.RunWhenWindowsStartsUp

        Me.loadToolTips()

    End Sub
    Private Sub fMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Not gLicense.WorkAsFullVersion Then
            If MsgBox("Your trial time has expired. You can continue using " & My.Application.Info.ProductName & " with some limitations." & gNL & "Would you like to purchase a license now?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                gLicense.GoToBuyUrl()
            End If
        End If
    End Sub
    Private Sub loadToolTips()
        ToolTip1.SetToolTip(ButtonChangeProject, "Update projects")
        ToolTip1.SetToolTip(LabelCounter, "Total time spent on the current project")
        ToolTip1.SetToolTip(LabelAmount, "Total billable amount using the project's billing and time-rounding rules")
    End Sub
    Private Sub LoadProjects()
        ' FillByStatus with 1 keeps only active projects, so a current project that is inactive or
        ' deleted is not found later in SetProject.
        Me.ProjectTableAdapter.FillByStatus(Me.DsMain.project, 1) 'active only
        '1.3.1 more optimized query for projects


        Me.ProjectBindingSource.Sort = "name"
        Me.ComboBoxProject.SelectedValue = gTaskRunner.CurrentProjectId
        ' SetProject refills the tray combo through CreateNotifyIconMenu, so the tray selection
        ' can only be set after it.
        Me.SetProject(gTaskRunner.CurrentProjectId)
        Me.mComboProjectPrevIndex = Me.ComboBoxProject.SelectedIndex
        Me.ChangeIconMenuProjectSelection(Me.ComboBoxProject.SelectedIndex)

    End Sub
    ''' <summary>
    ''' Called by a panel's TaskClicked event: every panel is reset to white and black, then only
    ''' the clicked one is highlighted and the play button is updated for its task.
    ''' </summary>
    Public Sub TaskClicked(ByVal clickedPanel As ucTaskPanel)
        Dim panel As ucTaskPanel
        For Each panel In Me.FlowLayoutPanelTasks.Controls
            panel.SetBackColor(Color.White)
            panel.SetTextColor(Color.Black)
        Next
        Me.mSelectedPanel = clickedPanel
        Me.mSelectedPanel.SetBackColor(SystemColors.Highlight)
        Me.mSelectedPanel.SetTextColor(SystemColors.HighlightText)
        Me.SetPicturePlayButton()
    End Sub


    ''' <summary>
    ''' SelectionChangeCommitted is raised only by user actions, so the SelectedIndex assignments in
    ''' CombosProjectChanged do not call this handler again.
    ''' </summary>
    Private Sub ComboBoxProject_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxProject.SelectionChangeCommitted
        Me.CombosProjectChanged(Me.ComboBoxProject.SelectedIndex)
    End Sub

    ''' <summary>
    ''' True while code sets the tray combo's index, so the SelectedIndexChanged event this raises
    ''' is not taken as a user's choice of project.
    ''' </summary>
    Private mProjectIconMenuChanging As Boolean = False
    Private Sub mToolStripComboBoxProject_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mToolStripComboBoxProject.SelectedIndexChanged
        If Not mProjectIconMenuChanging Then
            Me.CombosProjectChanged(Me.mToolStripComboBoxProject.SelectedIndex)
        End If
    End Sub
    ''' <summary>
    ''' Applies a project chosen in either combo by index. This works because the tray combo holds
    ''' the same rows as ComboBoxProject in the same order. For example, picking the third project
    ''' in the tray gives idx 2, which selects the third row on the form, loads it, and becomes the
    ''' new previous index.
    ''' </summary>
    Private Sub CombosProjectChanged(ByVal idx As Integer)
        ' A cleared selection reports -1 and changes nothing.
        If idx = -1 Then
            Exit Sub
        End If

        If gTaskRunner.HasRunningTasks Then
            ' On Cancel both combos go back to the previous index and the running tasks are left
            ' as they were.
            If MsgBox("Stop running task/s before changing project?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question) = MsgBoxResult.Cancel Then
                Me.ComboBoxProject.SelectedIndex = Me.mComboProjectPrevIndex
                Me.ChangeIconMenuProjectSelection(Me.mComboProjectPrevIndex)
                Me.SetPicturePlayButton()
                Exit Sub
            End If
        End If
        ' Setting the form combo first makes its SelectedValue the id of the chosen project row.
        Me.ComboBoxProject.SelectedIndex = idx
        Me.SetProject(Me.ComboBoxProject.SelectedValue)
        Me.ChangeIconMenuProjectSelection(idx)
        Me.mComboProjectPrevIndex = Me.ComboBoxProject.SelectedIndex
    End Sub

    Private Sub mIconTrayMenu_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles mIconTrayMenu.Closed
        ' Escape closes the tray menu but, under Mono, leaves the project combo's list open and
        ' holding the pointer, and the next tray menu then crashed the message loop.
        Me.mToolStripComboBoxProject.DroppedDown = False
    End Sub

    Private Sub ChangeIconMenuProjectSelection(ByVal idx As Integer)
        mProjectIconMenuChanging = True
        Me.mToolStripComboBoxProject.SelectedIndex = idx
        mProjectIconMenuChanging = False
    End Sub

    ''' <summary>
    ''' Rebuilds the task panels for a project, subscribes to each task's events, saves the project
    ''' as the initial one, and selects the first panel.
    ''' </summary>
    Private Sub SetProject(ByVal projectId As Long)

        ' Controls are disposed from the last index down, because disposing a control removes it
        ' from the collection and would shift the indices of those after it.
        For i As Integer = Me.FlowLayoutPanelTasks.Controls.Count - 1 To 0 Step -1
            Me.FlowLayoutPanelTasks.Controls(i).Dispose()
        Next
        Me.FlowLayoutPanelTasks.Controls.Clear()
        Me.mSelectedPanel = Nothing

        ' When the project is not among the loaded active rows, the list stays empty, the button
        ' is disabled, and the settings and tray menu are left unchanged.
        If Me.DsMain.project.FindByproject_id(projectId) Is Nothing Then ' or deleted
            Me.SetPicturePlayButton()
            Exit Sub
        End If
        gTaskRunner.LoadProjectTasks(projectId)

        Dim task As cTask
        Dim panel As ucTaskPanel
        For Each task In gTaskRunner.Tasks.Values
            ' Tasks at 100 percent progress count as finished and get no panel; the tray menu
            ' skips them the same way.
            If task.Progress < 100 Then 'no completed
                panel = New ucTaskPanel(task)
                Me.FlowLayoutPanelTasks.Controls.Add(panel)

                AddHandler panel.TaskClicked, AddressOf Me.TaskClicked
                AddHandler task.TaskPaused, AddressOf TaskPaused
                AddHandler task.TaskStarted, AddressOf TaskStarted

                AddHandler task.TaskPausedIdle, AddressOf TaskPausedIdle
                AddHandler task.TaskResumedIdle, AddressOf TaskResumedIdle


            End If
        Next
        Me.SetPicturePlayButton()
        Me.RefreshCounters(True)
        Me.CreateNotifyIconMenu()

        ' Saved at once, so the choice is kept even if the program ends without a normal exit.
        My.Settings.InitialProject = projectId
        My.Settings.Save()

        ' With no panels, mSelectedPanel stays Nothing from above and the play button stays
        ' disabled.
        If Me.FlowLayoutPanelTasks.Controls.Count > 0 Then
            Me.TaskClicked(Me.FlowLayoutPanelTasks.Controls.Item(0))
        End If

    End Sub
    Private Sub TaskPaused()
        Me.SetPicturePlayButton()
        Me.UpdateNotifyIconText()
    End Sub
    ''' <summary>
    ''' Raised when a task pauses itself for idleness; the balloon shows the pause time because
    ''' elapsed time stops there, not when the user notices.
    ''' </summary>
    Private Sub TaskPausedIdle(ByVal task As cTask, ByVal pausedDt As Date)
        NotifyIconMain.ShowBalloonTip(3, "Simple Task Timer", "Task " & task.FullTaskName & " paused at " & pausedDt.ToLongTimeString, Windows.Forms.ToolTipIcon.Info)
        Me.UpdateNotifyIconText()
    End Sub
    Private Sub TaskResumedIdle(ByVal task As cTask, ByVal startedDt As Date)
        NotifyIconMain.ShowBalloonTip(2, "Simple Task Timer", "Task " & task.FullTaskName & " resumed", Windows.Forms.ToolTipIcon.Info)
    End Sub
    Private Sub TaskStarted()
        Me.SetPicturePlayButton()
        Me.UpdateNotifyIconText()
    End Sub
    ''' <summary>
    ''' Toggles the selected task: a running task is paused, any other is started, and the button
    ''' image follows the new state.
    ''' </summary>
    Private Sub ButtonPlayStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlayStop.Click
        If Me.mSelectedPanel Is Nothing Then
            Exit Sub
        End If

        If Me.mSelectedPanel.Task.IsRunning Then
            Me.mSelectedPanel.Task.Pause()
        Else
            Me.mSelectedPanel.Task.Start()
        End If
        Me.SetPicturePlayButton()

    End Sub
    ''' <summary>
    ''' Sums the shown counters and amounts of all panels, but with forceIt False only panels of
    ''' running tasks recount, because paused counters do not change. The one-second timer passes
    ''' False, and SetProject passes True so new panels show their values at once.
    ''' </summary>
    Private Sub RefreshCounters(ByVal forceIt As Boolean)
        Dim total As TimeSpan = New TimeSpan
        Dim totalAmt As Double = 0
        Dim panel As ucTaskPanel
        For Each panel In Me.FlowLayoutPanelTasks.Controls
            If panel.Task.IsRunning Or forceIt Then
                panel.RefreshCounter()
            End If
            total = total + panel.CurrentCounter
            totalAmt = totalAmt + panel.CurrentAmt
        Next
        Me.LabelCounter.Text = gTimeSpanToString(total)
        Me.LabelAmount.Text = FormatCurrency(totalAmt)
    End Sub
    ''' <summary>
    ''' The image shows the action the button will perform next: stop when the selected task runs,
    ''' play otherwise.
    ''' </summary>
    Private Sub SetPicturePlayButton()
        If Me.mSelectedPanel Is Nothing Then
            Me.ButtonPlayStop.Enabled = False
            Exit Sub
        End If
        Me.ButtonPlayStop.Enabled = True
        If Me.mSelectedPanel.Task.IsRunning Then
            Me.ButtonPlayStop.Image = My.Resources.stop_playing
        Else
            Me.ButtonPlayStop.Image = My.Resources.play
        End If

    End Sub
    ''' <summary>
    ''' Opens the project dialog on the current project and its customer; both ids stay -1 when no
    ''' project row is current.
    ''' </summary>
    Private Sub ButtonChangeProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeProject.Click
        Dim custId As Long = -1
        Dim projectId As Long = -1
        If Me.ProjectBindingSource.Current IsNot Nothing Then
            custId = CType(Me.ProjectBindingSource.Current, DataRowView).Item("cust_id")
            projectId = CType(Me.ProjectBindingSource.Current, DataRowView).Item("project_id")
        End If
        fProject.SetDialogParameters(custId, projectId)
        Me.ShowDialogStop(fProject)
    End Sub

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mTimer.Tick
        Me.RefreshCounters(False)
    End Sub
    ''' <summary>
    ''' Minimizing hides the form completely, so it leaves the taskbar and can be reached only from
    ''' the tray icon; the closing handler depends on this.
    ''' </summary>
    Private Sub fMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Saved only after a user drag or resize ends, so programmatic size changes are not stored.
    ''' </summary>
    Private Sub fMain_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        My.Settings.fMainSize = Me.Size
    End Sub

    Private Sub TasksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TasksToolStripMenuItem.Click
        ShowDialogStop(fTask)
    End Sub

    Private Sub CustomersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersToolStripMenuItem.Click
        ShowDialogStop(fCustomers)
    End Sub

    Private Sub ProjectsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjectsToolStripMenuItem.Click
        Me.ShowDialogStop(fProject)
    End Sub
    Private Sub ProjectsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjectsToolStripMenuItem1.Click
        ShowDialogStop(fReportTimeSpentByCustAndStatus)
    End Sub

    Private Sub TaskMatrixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskMatrixToolStripMenuItem.Click
        ShowDialogStop(fReportTasksBetweenDates)
    End Sub
    Private Sub ExportActivityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportActivityToolStripMenuItem.Click
        ShowDialogStop(fExportActivity)
    End Sub


    Private Sub MyCompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyCompanyToolStripMenuItem.Click
        Me.ShowDialogStop(fMyCompany)
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        Me.ShowDialogStop(fBackup)
    End Sub
    Private Sub InvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoicesToolStripMenuItem.Click
        Me.ShowDialogStop(fInvoicer2)
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        fAbout.ShowDialog()
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        fLicense.ShowDialog()
    End Sub

    Private Sub FindInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindInvoiceToolStripMenuItem.Click
        Me.ShowDialogStop(fFindInvoice)

    End Sub

    Private Sub CheckForToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForToolStripMenuItem.Click
        ' With True the patch check reports by itself; the message below covers only the case
        ' where it leaves no update pending.
        gSystemCheck.CheckForNewPatch(True)
        If Not cUpdater.UpdatePending Then
            MsgBox("No new updates available", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Opens a form modally after pausing running tasks, if the user agrees. Visible is cleared
    ''' first because ShowDialog throws on a form that is already visible. LoadProjects runs
    ''' afterwards because the dialog may have changed projects or tasks.
    ''' </summary>
    Private Sub ShowDialogStop(ByVal f As Form)
        If gTaskRunner.HasRunningTasks Then
            If MsgBox("All tasks must be paused. Do you want to proceed?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then
                Exit Sub
            End If
            gTaskRunner.PauseCurrentTasks()
        End If

        Me.mCanStartTasks = False
        f.Visible = False
        f.ShowDialog()
        Me.mCanStartTasks = True
        Me.LoadProjects()
    End Sub

    ''' <summary>
    ''' Also used as the tray menu's Exit item.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        ' A normal exit ends the running tasks' time, as a dialog, a backup or a patch install does.
        gTaskRunner.PauseCurrentTasks()
        Dim bBackupFailed As Boolean = False
        ' A failed automatic backup shows the Backup window and keeps the program running;
        ' otherwise CheckLastBackup decides, and a True result keeps the program running as well.
        If fBackup.IsAutoBackup Then
            ' An open Backup window already shows the folder, maybe one chosen since.
            If Not fBackup.Visible Then fBackup.RetrieveBackupFolder()
            If Not fBackup.RunBackupNoMsg() Then
                bBackupFailed = True
                Call fBackup.Show()
            End If
        Else
            bBackupFailed = fBackup.CheckLastBackup()
        End If


        If bBackupFailed = False Then
            ' Under Mono Application.Exit closes the main window before an open dialog can cancel,
            ' raises no FormClosed, and the quit it posts inside a dialog ends only that dialog's own
            ' message loop. So the open forms are asked first, the last opened first: a cancel keeps
            ' the program as it was, as .NET's exit does; else the settings are saved as a normal end
            ' saves them, and each form is closed as .NET's exit closes it, so the Backup window
            ' stores its settings, and disposed: left to their finalizers, the forms and the tray
            ' icon hung or crashed Mono's shutdown. With a dialog open the program is then ended as
            ' the updater ends it.
            Dim forms As List(Of Form) = Application.OpenForms.Cast(Of Form).Reverse.ToList
            ' Read before the forms are disposed, because Modal can no longer be checked
            ' afterwards.
            Dim inDialog As Boolean = forms.Any(Function(f) f.Modal)
            If Not forms.OfType(Of fBase).Any(Function(f) f.CancelsExit) Then
                My.Settings.Save()
                For Each f As Form In forms
                    If TypeOf f Is fBase Then CType(f, fBase).ClosedOnExit()
                    f.Dispose()
                Next
                ' End stops the process at once, since with a dialog open Application.Exit would
                ' only end that dialog's loop.
                If inDialog Then End
                Application.Exit()
            End If
        End If

    End Sub

    Private Sub SendUsFeedBackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendUsFeedBackToolStripMenuItem.Click
        cUpdater.goToUrlContactUs(gLicense.ComputeSerialNumber)
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        cUpdater.goToUrlHelp(gLicense.ComputeSerialNumber)
    End Sub

    Private Sub RunWhenWindowsStartsUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunWhenWindowsStartsUpToolStripMenuItem.Click
        ' The item's Checked state after the click becomes the startup setting.
        gSystemCheck.RunWhenWindowsStartsUp = Me.RunWhenWindowsStartsUpToolStripMenuItem.Checked
    End Sub

    Private Sub LoadNotifyIcon()
        Me.NotifyIconMain.Icon = My.Resources.mtt
        Me.NotifyIconMain.Text = Me.Text


    End Sub

    Private Sub CreateNotifyIconMenu()
        ' menu icon
        Me.NotifyIconMain.ContextMenuStrip = Me.CreateMenuCurentTasks
    End Sub

    Private Sub NotifyIconMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIconMain.MouseClick
        ' A right click opens the tray's context menu, so it must not also toggle the window. The
        ' tray menu's Show/Hide item also calls this handler, with plain EventArgs, so the type is
        ' checked first.
        If TypeOf e Is MouseEventArgs AndAlso CType(e, MouseEventArgs).Button = MouseButtons.Right Then
            Exit Sub
        End If
        If Me.WindowState = FormWindowState.Minimized Then
            ' Mono re-minimizes the form as it shows it; the Resize handler would then hide it again and
            ' the restore below would leave it on screen with Visible False, its menu bar blank and dead.
            RemoveHandler Me.Resize, AddressOf fMain_Resize
            Me.Visible = True
            AddHandler Me.Resize, AddressOf fMain_Resize
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized

        End If

    End Sub
    ''' <summary>
    ''' Hovering over the tray icon refreshes its tooltip, so the elapsed times shown are current.
    ''' </summary>
    Private Sub NotifyIconMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIconMain.MouseMove
        Me.UpdateNotifyIconText()
    End Sub
    ''' <summary>
    ''' Rebuilds the one reused tray menu: a bold header with the first task's project name, an item
    ''' for each unfinished task, the project combo when projects exist, then the Show/Hide and Exit
    ''' items. Clearing the items first keeps repeated calls from piling up entries.
    ''' </summary>
    Private Function CreateMenuCurentTasks() As ContextMenuStrip
        Me.mIconTrayMenu.SuspendLayout()
        Me.mIconTrayMenu.Items.Clear()
        Dim bFirst As Boolean = True

        Dim task As cTask
        For Each task In gTaskRunner.Tasks.Values
            If bFirst Then
                Dim menuItemProjName As New ToolStripMenuItem(task.ProjectName)
                menuItemProjName.BackColor = Color.LightSteelBlue
                menuItemProjName.Font = New Font(menuItemProjName.Font, FontStyle.Bold)
                Me.mIconTrayMenu.Items.Add(menuItemProjName)
                bFirst = False
            End If
            If task.Progress < 100 Then
                Dim item As New ToolStripMenuItemTask(task)
                AddHandler item.Click, AddressOf menuTaskClick
                Me.mIconTrayMenu.Items.Add(item)
            End If
        Next

        'add tool strip combo box
        If Me.ComboBoxProject.Items.Count > 0 Then
            Me.mIconTrayMenu.Items.Add(New ToolStripSeparator)

            ' Refilled on each rebuild, which drops the combo's selection, so callers set it again
            ' through ChangeIconMenuProjectSelection afterwards.
            mToolStripComboBoxProject.Items.Clear()


            Dim rowView As DataRowView
            For Each rowView In Me.ProjectBindingSource.List
                mToolStripComboBoxProject.Items.Add(CStr(rowView("name")))
            Next


            Me.mIconTrayMenu.Items.Add(mToolStripComboBoxProject)
        End If

        ' The separator is added only when something is above it, so an empty menu does not start
        ' with one.
        If Me.mIconTrayMenu.Items.Count > 0 Then
            Me.mIconTrayMenu.Items.Add(New ToolStripSeparator)
        End If

        Me.mIconTrayMenu.Items.Add(New ToolStripMenuItem("Show/Hide Window", Nothing, AddressOf Me.NotifyIconMain_Click))

        Me.mIconTrayMenu.Items.Add(New ToolStripSeparator)

        Me.mIconTrayMenu.Items.Add(New ToolStripMenuItem("Exit", Nothing, AddressOf Me.ExitToolStripMenuItem_Click))

        Me.mIconTrayMenu.ResumeLayout()
        Return Me.mIconTrayMenu
    End Function

    ''' <summary>
    ''' Toggles the task of the clicked tray item, unless a dialog opened by ShowDialogStop is
    ''' showing.
    ''' </summary>
    Private Sub menuTaskClick(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not Me.mCanStartTasks Then
            Exit Sub
        End If

        Dim menuItem As ToolStripMenuItemTask = sender
        If menuItem.mTask.IsRunning Then
            menuItem.mTask.Pause()
        Else
            menuItem.mTask.Start()
        End If
        ' If the toggled task is the one selected on the form, the play button image follows it
        ' here.
        Me.SetPicturePlayButton() ' this retriggers if panel selected
    End Sub
    ''' <summary>
    ''' A tray menu item bound to one task, whose events keep its text and font in step with the
    ''' task's state.
    ''' </summary>
    Private Class ToolStripMenuItemTask
        Inherits ToolStripMenuItem

        Public WithEvents mTask As cTask
        Public Sub New(ByVal t As cTask)
            Me.mTask = t
            Me.Image = Me.mTask.Icon
            Me.SetMenuName()
        End Sub
        Private Sub TaskStartedPaused() Handles mTask.TaskStarted, mTask.TaskPaused
            Me.SetMenuName()
        End Sub
        Private Sub TaskPausedIdle(ByVal task As cTask, ByVal d As DateTime) Handles mTask.TaskPausedIdle
            Me.SetMenuName()

        End Sub
        ''' <summary>
        ''' A running task shows "Pause" and its name in bold; any other task shows "Start" in the
        ''' regular font.
        ''' </summary>
        Private Sub SetMenuName()
            Dim fontnew As Font
            Dim txtNew As String
            If mTask.IsRunning Then
                txtNew = "Pause " & mTask.FullTaskName
                fontnew = New Font(Me.Font, FontStyle.Bold)
            Else
                txtNew = "Start " & mTask.FullTaskName
                fontnew = New Font(Me.Font, FontStyle.Regular)
            End If

            Me.Text = txtNew
            Me.Font = fontnew
        End Sub
    End Class


    ''' <summary>
    ''' Lists each running task with hours and zero-padded minutes of its rounded elapsed time. For
    ''' example, 1 hour 5 minutes shows as "1:05" followed by the task name.
    ''' </summary>
    Private Sub UpdateNotifyIconText()
        Dim tipText As String = ""
        ' Task events can still arrive after the form is disposed, and the icon must not be
        ' touched then.
        If Me.IsDisposed Then
            Exit Sub
        End If
        If Not gTaskRunner.HasRunningTasks Then
            Me.NotifyIconMain.Text = "No tasks running"
            Me.NotifyIconMain.Icon = My.Resources.mtt

        Else

            Dim task As cTask
            Dim ts As TimeSpan
            For Each task In gTaskRunner.Tasks.Values
                If task.IsRunning Then
                    ts = task.GetRoundedElapsedTime
                    tipText = tipText & ts.Hours.ToString & ":" & Format(ts.Minutes, "0#") & " " & task.FullTaskName & gNL
                End If
            Next
            tipText = "Running:" & gNL & tipText
            ' Text over 60 characters is cut to 53 and " ...(more)" (10 characters) is appended,
            ' so the tooltip is never longer than 63 characters.
            Me.NotifyIconMain.Text = tipText.Substring(0, IIf(tipText.Length > 60, 53, tipText.Length)) & IIf(tipText.Length > 60, " ...(more)", "")
            Me.NotifyIconMain.Icon = My.Resources.clock_next
        End If
    End Sub


End Class
