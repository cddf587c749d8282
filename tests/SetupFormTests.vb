Imports System.Data.SQLite
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' The set-up dialogs (task types, customers, projects) driven through their own buttons, shown
''' modeless and disposed so that no closing prompt waits for an answer.
''' </summary>
Public Class SetupFormTests

    ' Job 6. Under Mono, AddNew left the old row current, so the new task type was not the one
    ' shown and Save did not write it.
    <Fact>
    Public Sub NewTaskTypeBecomesTheCurrentRowAndIsSaved()
        Dim conn As SQLiteConnection = UseFreshDatabase()
        Dim check As New cSystemCheck()
        AddProjectTask(conn)
        Dim f As New fTask
        f.Show()

        f.ButtonAdd.PerformClick()
        Assert.Equal("New Task Type", f.TextBoxName.Text)
        f.ButtonSave.PerformClick()
        f.Dispose()

        Assert.Equal(2L, New SQLiteCommand("select count(*) from task", conn).ExecuteScalar())
    End Sub

    ' Job 8. Save read is_active from the removed (deleted) row and failed, so no removal was
    ' ever saved.
    <Fact>
    Public Sub RemovedAndAddedCustomersAreSaved()
        Dim conn As SQLiteConnection = UseFreshDatabase()
        Dim check As New cSystemCheck()
        Call New SQLiteCommand("insert into customer (cust_id, name, is_active) values (2, 'Gone', 1)", conn).ExecuteNonQuery()
        Dim f As New fCustomers
        f.Show()

        f.CustomerBindingSource.Position = 0
        f.ButtonRemove.PerformClick()
        f.ButtonAdd.PerformClick()
        CloseNextMessageBox()
        f.ButtonSave.PerformClick()
        f.Dispose()

        Assert.Equal("New Customer", New SQLiteCommand("select group_concat(name) from customer", conn).ExecuteScalar())
    End Sub

    ' Job 9. A new project has no status icon until saved; Mono's image cell threw on it and the
    ' project list stopped painting.
    <Fact>
    Public Sub NewProjectIsListedWithoutAnIcon()
        Dim conn As SQLiteConnection = UseFreshDatabase()
        Dim check As New cSystemCheck()
        gLicense = New cLicense()
        AddProjectTask(conn)
        Dim f As New fProject
        CloseNextMessageBox()
        f.Show()

        f.ButtonAddProject.PerformClick()
        Dim cell As DataGridViewCell = f.ProjectDataGridView.Rows(0).Cells(0)
        Dim shown As Object = cell.FormattedValue
        f.Dispose()

        Assert.Null(shown)
    End Sub

    Private Shared Sub CloseNextMessageBox()
        Dim closer As New Thread(Sub()
                                     For i = 1 To 50
                                         Thread.Sleep(100)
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
