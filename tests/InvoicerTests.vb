Imports System.Data.SQLite

Public Class InvoicerTests

    ' An activity linked as a line and an empty line moved above it are saved; the activity
    ' is marked with its line; removing the invoice frees it. Mono's AddNew left Position on the
    ' first line, so both lines got order_nr 0 and moving one changed nothing; the removal's
    ' parameter name differed in case from its SQL, which this SQLite refuses.
    <Fact>
    Public Sub SavedInvoiceKeepsTheLineOrderAndMarksTheLinkedActivityUntilRemoved()
        Dim conn As SQLiteConnection = Nothing
        Dim f As fInvoicer2 = OpenWithActivity(conn)
        f.TaskClicked(CType(f.FlowLayoutPanelTasks.Controls(0), ucTaskPanel))
        f.ButtonAddActivty.PerformClick()
        f.ButtonAddEmpty.PerformClick()
        f.ButtonUp.PerformClick()
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.PerformClick()

        Dim rd = New SQLiteCommand("select d.order_nr, d.qty, d.unit_price, a.invoice_detail_id = d.invoice_detail_id " & _
            "from invoice_detail d left join project_activity a on a.project_task_id = d.ref_project_task_id order by d.order_nr", conn).ExecuteReader()
        Assert.True(rd.Read())
        Assert.Equal(0L, rd(0))
        Assert.IsType(Of DBNull)(rd(1))
        Assert.True(rd.Read())
        Assert.Equal(1L, rd(0))
        Assert.Equal(2.0, rd(1))
        Assert.Equal(10.0, rd(2))
        Assert.Equal(1L, rd(3))
        Assert.False(rd.Read())
        rd.Close()

        ' Closing the confirmation returns Cancel, not No, so the removal goes ahead.
        UpdaterTests.CloseNextMessageBox()
        f.ButtonRemove.PerformClick()
        f.Close()
        Assert.Equal(0L, New SQLiteCommand("select count(*) from invoice", conn).ExecuteScalar())
        Assert.Equal(0L, New SQLiteCommand("select count(*) from project_activity where invoice_detail_id is not null", conn).ExecuteScalar())

        ' A later line of the same task links only the activity that no line has yet.
        f = New fInvoicer2
        f.Show()
        For Each day As String In {"2026-01-06", "2026-01-07"}
            f.ButtonShowActivity.PerformClick()
            f.TaskClicked(CType(f.FlowLayoutPanelTasks.Controls(0), ucTaskPanel))
            f.ButtonAddActivty.PerformClick()
            UpdaterTests.CloseNextMessageBox()
            f.ButtonSave.PerformClick()
            Call New SQLiteCommand("insert into project_activity (project_task_id, start_dt, end_dt) values (1, '" & day & " 09:00:00', '" & day & " 10:00:00')", conn).ExecuteNonQuery()
        Next
        f.Close()
        Assert.Equal(2L, New SQLiteCommand("select count(distinct invoice_detail_id) from project_activity", conn).ExecuteScalar())
    End Sub

    ' An empty line, a linked line and an empty line give three grid rows; removing the
    ' first while its Description is edited keeps the linked line's description. Mono's DataView
    ' told of each committed line as added again, so the grid added an empty row with nothing behind
    ' it, and the grid's editor wrote the removed line's text into the line that took its place.
    <Fact>
    Public Sub EachAddedLineAddsOneGridRow()
        Dim conn As SQLiteConnection = Nothing
        Dim f As fInvoicer2 = OpenWithActivity(conn)
        f.ButtonAddEmpty.PerformClick()
        f.TaskClicked(CType(f.FlowLayoutPanelTasks.Controls(0), ucTaskPanel))
        f.ButtonAddActivty.PerformClick()
        f.ButtonAddEmpty.PerformClick()
        Dim rows As Integer = f.DataGridViewInvoiceDetails.Rows.Count
        f.DataGridViewInvoiceDetails.CurrentCell = f.DataGridViewInvoiceDetails.Rows(0).Cells(f.ItemdescDataGridViewTextBoxColumn.Index)
        f.ButtonRemoveItem.PerformClick()
        f.DataGridViewInvoiceDetails.EndEdit()
        Dim descs As String = String.Join("|", f.InvoicedetailBindingSource.List.Cast(Of DataRowView)().Select(Function(r) r("item_desc").ToString()))
        f.Close()
        Assert.Equal(3, rows)
        Assert.Equal("(Test) Test: Test|", descs)
    End Sub

    ' A line linked while the grid edits a Description cell keeps the description that the
    ' code sets; the grid's editor, moved onto the new line, wrote its empty text over it.
    <Fact>
    Public Sub LineLinkedWhileEditingDescriptionKeepsItsDescription()
        Dim conn As SQLiteConnection = Nothing
        Dim f As fInvoicer2 = OpenWithActivity(conn)
        f.ButtonAddEmpty.PerformClick()
        f.DataGridViewInvoiceDetails.CurrentCell = f.DataGridViewInvoiceDetails.Rows(0).Cells(f.ItemdescDataGridViewTextBoxColumn.Index)
        f.TaskClicked(CType(f.FlowLayoutPanelTasks.Controls(0), ucTaskPanel))
        f.ButtonAddActivty.PerformClick()
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.PerformClick()
        f.Close()
        Assert.Equal("(Test) Test: Test", New SQLiteCommand("select item_desc from invoice_detail where ref_project_task_id = 1", conn).ExecuteScalar())
    End Sub

    ' New after a save starts a blank invoice: no purchase order, today's date, not paid,
    ' no totals. Mono refreshed no bound control from the new invoice row.
    <Fact>
    Public Sub NewInvoiceAfterASaveKeepsNoneOfItsValues()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Global.stt.My.MySettings.Default.fDontShowMsg2 = True

        Dim f As New fInvoicer2
        f.Show()
        f.ButtonAddEmpty.PerformClick()
        f.TextBoxPO.Text = "PO-1"
        f.DateTimePickerInvoiceDate.Value = New Date(2026, 1, 10)
        f.CheckBoxPaid.Checked = True
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.PerformClick()
        f.ButtonAdd.PerformClick()
        Dim total As String = f.LabelTotal.Text
        f.ButtonAddEmpty.PerformClick()
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.PerformClick()
        f.Close()

        Assert.Equal(FormatCurrency(0), total)
        Dim rd = New SQLiteCommand("select purchase_order, invoice_dt, is_paid from invoice where invoice_id = 2", conn).ExecuteReader()
        Assert.True(rd.Read())
        Assert.Equal("", rd(0))
        Assert.Equal(Today, CDate(rd(1)).Date)
        Assert.Equal(False, rd(2))
        rd.Close()
    End Sub

    ' An empty line's quantity left empty stays null. Mono's cell parsed the empty text as a
    ' number and failed, and as Mono commits a cell that was only entered, the grid's error message
    ' came back endlessly.
    <Fact>
    Public Sub EmptyQuantityOfAnEmptyLineIsStoredAsNull()
        Dim conn As SQLiteConnection = Nothing
        Dim f As fInvoicer2 = OpenWithActivity(conn)
        f.ButtonAddEmpty.PerformClick()
        Dim cell As Windows.Forms.DataGridViewCell = f.DataGridViewInvoiceDetails.Rows(0).Cells(f.QtyDataGridViewTextBoxColumn.Index)
        Dim parsed As Object = cell.ParseFormattedValue("", cell.InheritedStyle, Nothing, Nothing)
        f.Close()
        Assert.IsType(Of DBNull)(parsed)
    End Sub

    ' A tax percent typed in one keystroke is the one the totals use and Save stores. Once
    ' it had taken a typed percent, Mono's NumericUpDown took the next one for its own change of
    ' text and kept the old rate.
    <Fact>
    Public Sub TaxPercentTypedInOneKeystrokeIsStored()
        Dim conn As SQLiteConnection = Nothing
        Global.stt.My.MySettings.Default.fInvoicerTaxPercent1 = 10
        Dim f As fInvoicer2 = OpenWithActivity(conn)
        f.CheckBoxTax1.Checked = True
        f.TaskClicked(CType(f.FlowLayoutPanelTasks.Controls(0), ucTaskPanel))
        f.ButtonAddActivty.PerformClick()
        f.NumericUpDownTax1.Focus()
        f.NumericUpDownTax1.Text = "7"
        f.NumericUpDownTax1.Text = "5"
        f.TextBoxNotes.Focus()
        Dim total As String = f.LabelTotal.Text
        UpdaterTests.CloseNextMessageBox()
        f.ButtonSave.PerformClick()
        f.Close()

        Assert.Equal(FormatCurrency(21), total)
        Assert.Equal(5.0, New SQLiteCommand("select tax1_perc from invoice", conn).ExecuteScalar())
    End Sub

    ' An invoice double-clicked in the list that the invoicer's own Find opened is
    ' loaded in that invoicer. It was disposed inside its own ShowDialog for a new one, which under
    ' Mono left the main window disabled once that new one was closed.
    <Fact>
    Public Sub InvoiceChosenInTheInvoicersFindOpensInThatInvoicer()
        Dim conn As SQLiteConnection = StartProgram()
        AddProjectTask(conn)
        Call New SQLiteCommand("insert into invoice (cust_id, invoice_nr, invoice_dt, due_dt) values (1, 7, '2026-01-05', '2026-01-05'); " & _
            "insert into invoice_detail (invoice_id, item_desc, qty, unit_price, order_nr) values (1, 'Layout', 1, 40, 1)", conn).ExecuteNonQuery()
        Global.stt.My.MySettings.Default.fDontShowMsg2 = True
        Dim f As fInvoicer2 = Global.stt.My.MyProject.Forms.fInvoicer2
        Dim find As fFindInvoice = Global.stt.My.MyProject.Forms.fFindInvoice
        AddHandler find.Shown, Sub()
                                   find.ButtonFind.PerformClick()
                                   ' Closes the invoicer that the double-click opened instead, if any.
                                   find.BeginInvoke(New Windows.Forms.MethodInvoker(Sub() If Global.stt.My.MyProject.Forms.fInvoicer2 IsNot f Then Global.stt.My.MyProject.Forms.fInvoicer2.Close()))
                                   GetType(fFindInvoice).GetMethod("DataGridViewInvoices_DoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(find, New Object() {Nothing, EventArgs.Empty})
                               End Sub
        f.Show()
        f.ButtonFind.PerformClick()
        Dim disposed As Boolean = f.IsDisposed
        Dim lines As Integer = f.InvoicedetailBindingSource.Count
        f.Dispose()

        Assert.False(disposed)
        Assert.Equal(1, lines)
    End Sub

    ''' <summary>
    ''' The invoicer opened on two hours of unbilled activity of project task 1, listed.
    ''' </summary>
    Private Shared Function OpenWithActivity(ByRef conn As SQLiteConnection) As fInvoicer2
        conn = StartProgram()
        AddProjectTask(conn)
        Call New SQLiteCommand("insert into project_activity (project_task_id, start_dt, end_dt) values (1, '2026-01-05 09:00:00', '2026-01-05 11:00:00')", conn).ExecuteNonQuery()
        Global.stt.My.MySettings.Default.fDontShowMsg2 = True
        Dim f As New fInvoicer2
        f.Show()
        f.ButtonShowActivity.PerformClick()
        Return f
    End Function

End Class
