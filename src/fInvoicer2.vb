Imports System.Data.SQLite

''' <summary>
''' Invoice editor. SelectedInvoiceId -1 means a new, unsaved invoice; any other value is loaded
''' from the database by LoadInvoice.
''' </summary>
Public Class fInvoicer2
    Private mCMDGetProjects As SQLiteCommand
    Private mCMDUpdateActivityInvoice As SQLiteCommand
    Private mCMDUpdateLastInvoiceNr As SQLiteCommand
    Private mCMDGetMaxInvoiceId As SQLiteCommand
    Private mCMDGetMaxInvoiceDetailId As SQLiteCommand
    Private mCMDGetNextInvoiceNr As SQLiteCommand
    Private mCMDGetInvoiceByNr As SQLiteCommand
    Private mCMDCountLinkedActivity As SQLiteCommand
    Private mCMDUnlinkActivity As SQLiteCommand
    Private mCMDRemoveInvoice As SQLiteCommand
    Private mSelectedTask As ucTaskPanel = Nothing
    ''' <summary>
    ''' -1 is the "new invoice" marker that LoadInvoice and ClearInvoice test and set.
    ''' </summary>
    Private mInvoiceId As Long = -1
    ''' <summary>
    ''' Combo index restored when the user declines a customer change in RefreshCustomer.
    ''' </summary>
    Private prevCustSelection As Integer
    Private newInvoice As Boolean = True

    Private Sub fInvoicer2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreateSqlCommands()
        CustomerTableAdapter.Connection = gGetConn()
        ProjectTableAdapter.Connection = gGetConn()
        Invoice_detailTableAdapter.Connection = gGetConn()
        InvoiceTableAdapter.Connection = gGetConn()

        CustomerTableAdapter.FillActiveOnly(DsMain.customer)
        'Customers should be sorted by name
        CustomerBindingSource.Sort = "name"

        ' The pickers are handed over before addShowAll, so the range combo can drive them once
        ' its options exist.
        UcComboBoxDateRange1.SetDateTimePickers(DateTimePickerFrom, DateTimePickerTo)
        UcComboBoxDateRange1.addShowAll()

        enableDisableTax1()
        enableDisableTax2()
        gShowTextBesideArrows(NumericUpDownTax1, NumericUpDownTax2)
        prevCustSelection = 0
        SetToolTip()

        'load the invoice, it may be for new or an existing one
        LoadInvoice()
        If My.MySettings.Default.fDontShowMsg2 = False Then
            fMsg2.Visible = False
            fMsg2.ShowDialog()
        End If
    End Sub

    Private Sub SetToolTip()
        Dim toolTipX As New ToolTip

        'Set up the delays for the ToolTip.
        toolTipX.AutoPopDelay = 30000
        toolTipX.InitialDelay = 500
        toolTipX.ReshowDelay = 500
        'Force the ToolTip text to be displayed whether Or Not the form Is active.
        toolTipX.ShowAlways = True

        'Set up the ToolTip text for the Object
        toolTipX.SetToolTip(ButtonRemoveItem, "Delete selected invoice item")
        toolTipX.SetToolTip(ButtonUp, "Move up selected invoice item ")
        toolTipX.SetToolTip(ButtonDown, "Move down selected invoice item ")
        toolTipX.SetToolTip(ButtonHelp, "Show invoicer tips")
        toolTipX.SetToolTip(ButtonFind, "Find invoices")
        toolTipX.SetToolTip(ButtonPrint, "Print invoice")
        toolTipX.SetToolTip(ButtonAdd, "New invoice")
        toolTipX.SetToolTip(ButtonRemove, "Delete invoice")
        toolTipX.SetToolTip(ButtonSave, "Save invoice")
        toolTipX.SetToolTip(ButtonAddActivty, "Add new linked item")
        toolTipX.SetToolTip(ButtonAddEmpty, "Add new empty item")
    End Sub

    Private Sub LoadInvoice()
        Dim custId As Long
        Dim newIx As Integer = 0

        ' A new invoice takes its customer from the combo; an existing one takes the customer from
        ' the stored invoice row.
        If SelectedInvoiceId = -1 Then
            'new invoice
            ClearInvoice()
            If CustomerBindingSource.Current Is Nothing Then Exit Sub
            custId = CType(CType(CustomerBindingSource.Current, DataRowView)("cust_id"), Long)

            'get the list of projects for the selected customer
            LoadProjects(custId)
        Else
            'existing invoice
            InvoiceTableAdapter.FillByInvoiceId(DsMain.invoice, SelectedInvoiceId)
            ' The customer list holds active customers only, so Find locates the stored customer
            ' only while it is still active.
            custId = CType(CType(InvoiceBindingSource.Current, DataRowView)("cust_id"), Long)
            ' Details are filled only after the customer is moved. The move raises CurrentChanged,
            ' and RefreshCustomer asks before discarding when the grid already has lines.
            newIx = CustomerBindingSource.Find("cust_id", custId)
            'To select the right potition in the combo box, the customer position in the binding source shold change
            CustomerBindingSource.Position = newIx

            'get the list of projects for the selected customer
            LoadProjects(custId)

            'now let's load the details
            Invoice_detailTableAdapter.FillByInvoiceId(DsMain.invoice_detail, SelectedInvoiceId)
            ' Recomputes every line total from qty and unit_price, overwriting the stored total
            ' column.
            CalcTotals()
            isNewInvoice = False
        End If

    End Sub

    Private Sub LoadProjects(ByVal custId As Long)
        ' The "(All)" row carries -1 as id, which the activity query reads as "no project filter"
        ' (@projectId = -1).
        ProjectTableAdapter.FillByCustIdStatusId(DsMain.project, custId, 0)  'status = active
        'add the (All) option 
        DsMain.project.AddprojectRow(-1, -1, -1, "(All)", "", "", "", Nothing, -1, Nothing, -1, "")
        ' Index 0 is the first entry in name order of the sorted binding source.
        ComboBoxProject.SelectedIndex = 0
    End Sub

    Private Sub ClearInvoice()
        DsMain.invoice_detail.Clear()
        DsMain.invoice.Clear()
        'add a record for the invoice
        InvoiceBindingSource.AddNew()
        ' Proposes last_invoice_nr + 1, or 1 while last_invoice_nr is null. The number is only
        ' checked for uniqueness when saving.
        MaskedTextBoxInvoiceNr.Text = CStr(mCMDGetNextInvoiceNr.ExecuteScalar())
        isNewInvoice = True
        SelectedInvoiceId = -1
        ' Mono refreshes no bound control from the new row (nor can it push the row's nulls into
        ' them), so the last invoice's values are cleared here.
        TextBoxPO.Text = ""
        DateTimePickerInvoiceDate.Value = gGetNow()
        CheckBoxPaid.Checked = False
        'set default invoice data from the settings
        CheckBoxTax1.Checked = My.MySettings.Default.fInvoicerShowTax1
        CheckBoxTax2.Checked = My.MySettings.Default.fInvoicerShowTax2
        TextBoxTax1.Text = My.MySettings.Default.fInvoicerTaxName1
        TextBoxTax2.Text = My.MySettings.Default.fInvoicerTaxName2
        NumericUpDownTax1.Value = My.MySettings.Default.fInvoicerTaxPercent1
        NumericUpDownTax2.Value = My.MySettings.Default.fInvoicerTaxPercent2
        TextBoxNotes.Text = My.MySettings.Default.fInvoicerNotes
        CalcTotals()

    End Sub

    Private Sub LoadTasks()
        'Find task of a project, within a date interval and populate the task list 

        Dim fromDate As DateTime
        Dim toDate As DateTime
        Dim projectId As Long
        Dim customerId As Long
        Dim ctrlTask As ucTaskPanel
        Dim task As cTask
        Dim rd As SQLiteDataReader

        'remove previous items
        FlowLayoutPanelTasks.Controls.Clear()

        If ProjectBindingSource.Current Is Nothing Then Exit Sub

        With CType(ProjectBindingSource.Current, DataRowView)
            projectId = CType(.Item("project_id"), Long)
        End With

        With CType(CustomerBindingSource.Current, DataRowView)
            customerId = CType(.Item("cust_id"), Long)
        End With

        'get the correct dates
        fromDate = CDate(IIf(UcComboBoxDateRange1.IsAll, Nothing, DateTimePickerFrom.Value))
        toDate = CDate(IIf(UcComboBoxDateRange1.IsAll, Nothing, DateTimePickerTo.Value))

        'load the sql command and execute it
        mCMDGetProjects.Parameters.Clear()
        mCMDGetProjects.Parameters.Add(New SQLiteParameter("@projectId", projectId))
        ' MinValue is sent as null so the query's "@fromDt is null" branch matches every date.
        ' @toDt is then ignored.
        mCMDGetProjects.Parameters.Add(New SQLiteParameter("@fromDt", IIf(fromDate = Nothing, DBNull.Value, fromDate)))
        mCMDGetProjects.Parameters.Add(New SQLiteParameter("@toDt", toDate))
        mCMDGetProjects.Parameters.Add(New SQLiteParameter("@customerId", customerId))

        rd = mCMDGetProjects.ExecuteReader()

        'Create a task item for the list and initialize it
        While rd.Read
            task = New cTask(CType(rd("project_task_id"), Long))

            ctrlTask = New ucTaskPanel(task, True, True, fromDate, toDate)
            'pass the sub to handle the click event
            AddHandler ctrlTask.TaskClicked, AddressOf TaskClicked

            'add the task panel to the list
            FlowLayoutPanelTasks.Controls.Add(ctrlTask)
        End While

        ' The reader is closed before other commands run on the shared connection.
        rd.Close()

        If FlowLayoutPanelTasks.Controls.Count <= 0 Then
            MsgBox("No unbilled activity was found for the selected filter.", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub Linktivity()
        Dim text As String = ""
        Dim qty As Double = 0
        Dim dailyList As List(Of Object)
        Dim daylyEntry() As Object
        Dim dayItem As DateTime
        Dim elapsed As TimeSpan
        Dim elapsedStr As String
        Dim noTime As TimeSpan

        'validate that an item has been selected from the left
        If mSelectedTask Is Nothing Then
            MsgBox("Please, select one activity item from the left panel")
            Exit Sub
        End If

        'validate the activity is not linked to an unsaved line of the invoice already
        If DsMain.invoice_detail.Select("ref_project_task_id = " & mSelectedTask.Task.ProjectTaskId, "", DataViewRowState.Added).Length > 0 Then
            MsgBox("The selected activity is already linked to the invoice." & gNL & "Please, select another activity from the list", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Exit Sub
        End If

        'create a item for the invoice details
        With gAddNew(InvoicedetailBindingSource)
            ' The grid, moved onto the new line, may be editing its Description cell with the
            ' empty text; ended now, or it writes that text over the description set below.
            DataGridViewInvoiceDetails.EndEdit()
            text = "(" & mSelectedTask.Task.ProjectName & ") " & mSelectedTask.Task.FullTaskName
            'Add the date range to the description
            If UcComboBoxDateRange1.IsAll = False Then
                ' The range suffix is added only when a real date range was used.
                text = text & " [" & mSelectedTask.FromDt.ToShortDateString & "-" & mSelectedTask.ToDt.ToShortDateString & "]"
            End If
            'should show the breakdown by days?????
            If CheckBoxIncludeDailyTime.Checked Then
                'get the list of dayly items elapsed times
                dailyList = mSelectedTask.Task.RetrieveNotBilledElapsedTimeList(True, mSelectedTask.FromDt, mSelectedTask.ToDt)

                For Each daylyEntry In dailyList
                    dayItem = CDate(daylyEntry(0))
                    'a daily entry can have a null value for the date
                    elapsed = CType(IIf(daylyEntry(1) Is Nothing, noTime, daylyEntry(1)), TimeSpan)

                    'Add day and elapsed time the description
                    elapsedStr = FormatNumber(Math.Round(elapsed.TotalHours, 3), 3)
                    elapsedStr = elapsedStr.PadLeft(15, " "C)
                    If elapsedStr.EndsWith("00") Then
                        elapsedStr = elapsedStr.Substring(0, (elapsedStr.Length - 2)) & "  "
                    End If
                    If elapsedStr.EndsWith("0") Then
                        elapsedStr = elapsedStr.Substring(0, (elapsedStr.Length - 1)) & " "
                    End If
                    ' The date is right-aligned in 25 characters, followed by the 15-character
                    ' hours column.
                    text = text & Environment.NewLine & dayItem.ToShortDateString.PadLeft(25, " "C) & elapsedStr
                Next
            End If
            'get the quantity(hours) for this activity 
            If CType(mSelectedTask.Task.RateType, String) = "FX" Then
                qty = 1
            Else
                qty = Math.Round(mSelectedTask.CurrentCounter.TotalHours, 2)
            End If

            .Item("item_desc") = text
            .Item("qty") = qty
            .Item("unit_price") = mSelectedTask.Task.Rate
            .Item("total") = qty * CType(mSelectedTask.Task.Rate, Double)
            ' AddNew leaves Position on the new row, so order_nr becomes that row's index at
            ' insertion time.
            .Item("order_nr") = InvoicedetailBindingSource.Position

            ' The task id and date range are kept on the line so Save can mark exactly this
            ' activity as billed.
            .Item("ref_project_task_id") = mSelectedTask.Task.ProjectTaskId
            .Item("ref_from_dt") = mSelectedTask.FromDt
            .Item("ref_to_dt") = mSelectedTask.ToDt

        End With
        InvoicedetailBindingSource.EndEdit()
        ' Mono's DataView tells of the committed row as added a second time, and the grid adds an
        ' empty row with nothing behind it; a reset redraws the grid from the list.
        InvoicedetailBindingSource.ResetBindings(False)

        'the element linked to the invoice cannot be used by other invoice unless it gets unlinked
        FlowLayoutPanelTasks.Controls.Remove(mSelectedTask)
        mSelectedTask = Nothing

        CalcTotals()
    End Sub

    Private Sub AddEmptyLine()
        With gAddNew(InvoicedetailBindingSource)
            .Item("order_nr") = InvoicedetailBindingSource.Position
        End With
        ' Committed and redrawn at once as in Linktivity; left pending, its later commit gave the
        ' grid one more empty row.
        InvoicedetailBindingSource.EndEdit()
        InvoicedetailBindingSource.ResetBindings(False)
    End Sub

    Private Sub ButtonUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp.Click
        MoveLine(True)
    End Sub

    Private Sub ButtonDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown.Click
        MoveLine(False)
    End Sub

    Private Sub MoveLine(ByVal moveUp As Boolean)
        'Move a line up or down to arrange the invoice lines

        Dim currDsRow As DataRow
        Dim otherDsRow As DataRow
        Dim currOrder As Integer
        Dim otherOrder As Integer
        Dim limit As Integer

        'Don't try to move a line if there are 0 or 1 lines in the dataset 
        If InvoicedetailBindingSource.Count <= 1 Then Exit Sub

        If moveUp Then
            limit = 0
        Else
            limit = InvoicedetailBindingSource.Count - 1
        End If

        'don't try to move one line if it is the topmost line if moving up or the botmost if moving down
        If InvoicedetailBindingSource.Position = limit Then Exit Sub

        'get the Ds rows for the current line and the line to be moved(other line)
        currDsRow = CType(CType(InvoicedetailBindingSource.Current, DataRowView).Row, DataRow)
        currOrder = CInt(currDsRow("order_nr"))
        'get the other row 
        otherDsRow = CType(CType(InvoicedetailBindingSource.Item(InvoicedetailBindingSource.Position + (CInt(IIf(moveUp, -1, 1)))), DataRowView).Row, DataRow)
        otherOrder = CInt(otherDsRow("order_nr"))

        'exchange the line position
        currDsRow("order_nr") = otherOrder
        otherDsRow("order_nr") = currOrder
        InvoicedetailBindingSource.EndEdit()
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        fMsg2.Visible = False
        fMsg2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Single selection: every panel is reset to normal colours, then only the clicked one is
    ''' highlighted.
    ''' </summary>
    Public Sub TaskClicked(ByVal clickedPanel As ucTaskPanel)
        For Each taskPanel As ucTaskPanel In FlowLayoutPanelTasks.Controls
            'unselect them all 
            taskPanel.SetBackColor(Color.White)
            taskPanel.SetTextColor(Color.Black)
        Next

        mSelectedTask = clickedPanel
        mSelectedTask.SetBackColor(SystemColors.Highlight)
        mSelectedTask.SetTextColor(SystemColors.HighlightText)
    End Sub

    Private Sub RefreshCustomer()
        ' Changing customer with lines present either restores the previous combo selection or
        ' discards the unsaved invoice.
        If InvoicedetailBindingSource.Count > 0 Then
            If MsgBox("Changing the customer will start a new invoice without saving." & gNL & _
                "Would you like to proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                ' An index of -1 is mapped to the first customer.
                ComboBoxCustomer.SelectedIndex = CType(IIf(prevCustSelection = -1, 0, prevCustSelection), Integer)
                Exit Sub
            Else
                ClearInvoice()
            End If
        End If

        prevCustSelection = ComboBoxCustomer.SelectedIndex

        'get the projects for this customer
        LoadProjects(CType(CType(CustomerBindingSource.Current, DataRowView)("cust_id"), Long))

        FlowLayoutPanelTasks.Controls.Clear()

        'update the customer information label
        With CType(CustomerBindingSource.Current, DataRowView)
            ' Null address fields show as empty lines; state and zip share one line separated by
            ' ", ".
            LabelCustomerInfo.Text = CStr(.Item("name")) & gNL & _
                CStr(gIfDBNull(.Item("address_line1"), "")) & gNL & _
                CStr(gIfDBNull(.Item("address_line2"), "")) & gNL & _
                CStr(gIfDBNull(.Item("address_city"), "")) & gNL & _
                CStr(gIfDBNull(.Item("address_state_province"), "")) & ", " & _
                CStr(gIfDBNull(.Item("address_zipcode"), "")) & gNL & _
                CStr(gIfDBNull(.Item("address_country"), ""))
        End With
    End Sub

    Private Sub CustomerBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerBindingSource.CurrentChanged
        RefreshCustomer()
    End Sub

    Private Sub CalcTotals()
        'calculate the subtotal, taxes and total
        Dim subTotal As Double = 0
        Dim tax1 As Double = 0
        Dim tax2 As Double = 0
        Dim lineTotal As Double = 0
        Dim qty As Double
        Dim uPrice As Double
        Dim drv As DataRowView

        ' Each line is rounded to cents before summing, so the subtotal equals the sum of the
        ' displayed line totals. Example: 2.33 h at 45.00 gives 104.85.
        For Each drv In InvoicedetailBindingSource.List
            uPrice = CDbl(gIfDBNull(drv("unit_price"), 0))
            qty = CDbl(gIfDBNull(drv("qty"), 0))
            lineTotal = Math.Round(uPrice * qty, 2)
            ' Writing the total back marks the detail row as modified, so it is written on the
            ' next Save.
            drv.Item("total") = lineTotal
            'add the line total to the sub total
            subTotal = subTotal + lineTotal
        Next
        'subtotal
        Me.LabelSubTotal.Text = CStr(FormatCurrency(subTotal))
        'tax1
        If Me.CheckBoxTax1.Checked Then tax1 = CDbl(CType(Me.NumericUpDownTax1.Value / 100, Decimal)) * subTotal
        Me.LabelTax1.Text = CStr(FormatCurrency(tax1))

        'tax2
        If Me.CheckBoxTax2.Checked Then tax2 = CDbl(CType(Me.NumericUpDownTax2.Value / 100, Decimal)) * subTotal
        Me.LabelTax2.Text = CStr(FormatCurrency(tax2))

        Me.LabelTotal.Text = CStr(FormatCurrency(subTotal + tax1 + tax2))

    End Sub

    Private Sub RemoveItem()
        'remove the current item from the display
        Dim unlinkedActivity As Long
        Dim taskTypeId As Long
        Dim invoiceDetailId As Long
        Dim drv As DataRowView

        If InvoicedetailBindingSource.Current Is Nothing Then Exit Sub

        drv = CType(InvoicedetailBindingSource.Current, DataRowView)

        'validate if this new item is linked to some activity that was already being invoiced in a previous invoice
        taskTypeId = (CType(gIfDBNull(drv("ref_project_task_id"), -1), Long))
        If taskTypeId > 0 Then
            'This is an linked item
            'When we remove a linked item, the activity it was linked to becomes unbilled
            'If this is a recently created invoice I don't ask for confirmation to avoid annoyances.

            If Not isNewInvoice Then
                invoiceDetailId = CType(gIfDBNull(drv("invoice_detail_id"), -1), Long)
                With mCMDCountLinkedActivity
                    .Parameters.Clear()
                    .Parameters.Add(New SQLiteParameter("@invoiceDetailID", invoiceDetailId))
                    unlinkedActivity = CType(.ExecuteScalar(), Long)
                End With

                If unlinkedActivity > 0 Then
                    If MsgBox("The item is linked to some activity." & gNL & _
                            "Removing this item will also remove its link, flagging the activity as not invoiced." & gNL & _
                            "This action cannot be undone, even if you do not save your changes." & gNL & _
                            "Are you sure you want to proceed?", _
                            MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes _
                    Then
                        With mCMDUnlinkActivity
                            .Parameters.Clear()
                            .Parameters.Add(New SQLiteParameter("@invoiceDetailID", invoiceDetailId))
                            .ExecuteNonQuery()
                        End With
                        MsgBox("Item removed. All the activity linked to the removed item is now flagged as not invoiced", MsgBoxStyle.Information)
                    Else
                        'the user chooses to not remove the item
                        Exit Sub
                    End If
                End If
            End If

            ' Reloads the left panel so the freed activity shows up again as unbilled. This can
            ' show the "no activity" message.
            LoadTasks()
        End If

        ' The grid leaves its cell first: under Mono it kept editing it and wrote the removed line's
        ' text into the line that took its place, or into the removed line, failing each time.
        DataGridViewInvoiceDetails.CurrentCell = Nothing
        ' Removes the row from the dataset; the delete reaches the database on the next Save
        ' through the table adapter.
        InvoicedetailBindingSource.RemoveCurrent()
        CalcTotals()

    End Sub

    Private Sub enableDisableTax1()
        Dim enable As Boolean = False
        If CheckBoxTax1.Checked Then enable = True
        TextBoxTax1.Enabled = enable
        NumericUpDownTax1.Enabled = enable
    End Sub

    Private Sub enableDisableTax2()
        Dim enable As Boolean = False
        If CheckBoxTax2.Checked Then enable = True
        TextBoxTax2.Enabled = enable
        NumericUpDownTax2.Enabled = enable
    End Sub

    Private Sub Save()
        Dim maxDetailId As Long
        Dim invoiceId As Long = 0
        Dim drv As DataRowView
        Dim rd As SQLiteDataReader
        Dim invoiceDate As DateTime
        Dim dueDate As DateTime
        Dim netTerm As Integer
        Dim found As Boolean

        'get the invoice date
        invoiceDate = CDate(DateTimePickerInvoiceDate.Value)

        'The invoice MUST include at least one item
        If Me.InvoicedetailBindingSource.Count <= 0 Then
            MsgBox("The invoice must have at least one item.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        'calculate the due date
        Select Case Me.ComboBoxTerms.SelectedIndex
            Case 1
                netTerm = 30
            Case 2
                netTerm = 45
            Case 3
                netTerm = 60
            Case Else
                netTerm = 0
        End Select
        dueDate = invoiceDate.AddDays(netTerm)

        ' Mono's EndEdit doesn't pull the bound controls' values as .NET's does; validating them does.
        ValidateChildren()
        'set the selected customer
        With CType(InvoiceBindingSource.Current, DataRowView)
            ' The customer is taken from the combo at save time, so switching customers reassigns
            ' the invoice.
            .Item("cust_id") = CType(Me.CustomerBindingSource.Current, DataRowView)("cust_id")
            .Item("due_dt") = dueDate
        End With
        InvoiceBindingSource.EndEdit()

        'if this is a new Invoice_detail let's be sure the invoice number does not exist
        If isNewInvoice Then
            With CType(InvoiceBindingSource.Current, DataRowView)
                mCMDGetInvoiceByNr.Parameters.Clear()
                mCMDGetInvoiceByNr.Parameters.Add(New SQLiteParameter("@invoiceNr", .Item("invoice_nr")))
                'Verify that the invoice number does not exist
                rd = mCMDGetInvoiceByNr.ExecuteReader()
                found = rd.Read
                rd.Close()
                If found Then
                    'an invoice with the same number already exists, 
                    MsgBox("The invoice number already exists. Please, select another invoice number", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End With
        End If

        'First update the invoice table
        Me.InvoiceTableAdapter.Update(DsMain.invoice)

        If isNewInvoice Then
            'get the id for the invoice
            With mCMDGetMaxInvoiceId.ExecuteReader()
                If .Read() Then
                    invoiceId = CType(.Item("maxId"), Long)
                End If
                .Close()
            End With
        Else
            'if we're updating an invoice. let's use the existing id
            invoiceId = CType(CType(InvoiceBindingSource.Current, DataRowView)("invoice_id"), Long)
        End If

        'update the invoice detail table
        'Get the last id to add sequential id number for each item added
        maxDetailId = CType(mCMDGetMaxInvoiceDetailId.ExecuteScalar(), Long)

        'Set the sequential ids and the current invoice id to the detail lines
        'Only update the ids on those details that are inserts (i.e. invoice_detail_id = null.  This will avoid 
        'rewriting keys in the invoice_detail records that are being updated
        For Each drv In InvoicedetailBindingSource.List
            If drv.Item("invoice_detail_id") Is DBNull.Value Then
                maxDetailId = maxDetailId + 1
                drv.Item("invoice_detail_id") = maxDetailId
                drv.Item("invoice_id") = invoiceId
            End If
        Next
        InvoicedetailBindingSource.EndEdit()

        'Flag all the linked tasks with their invoice details id
        UpdateActivityInvoice()

        InvoicedetailBindingSource.EndEdit()
        Me.Invoice_detailTableAdapter.Update(DsMain.invoice_detail)

        'we should increase the next invoice number to be used
        With mCMDUpdateLastInvoiceNr
            .Parameters.Clear()
            .Parameters.Add(New SQLiteParameter("@invoiceNr", MaskedTextBoxInvoiceNr.Text))
            .ExecuteNonQuery()
        End With

        'save the configuration params for the invoice. (These values are set as defaults each time a new invoice is generated)
        My.MySettings.Default.fInvoicerShowTax1 = CheckBoxTax1.Checked
        My.MySettings.Default.fInvoicerShowTax2 = CheckBoxTax2.Checked
        My.MySettings.Default.fInvoicerTaxName1 = TextBoxTax1.Text
        My.MySettings.Default.fInvoicerTaxName2 = TextBoxTax2.Text
        My.MySettings.Default.fInvoicerTaxPercent1 = NumericUpDownTax1.Value
        My.MySettings.Default.fInvoicerTaxPercent2 = NumericUpDownTax2.Value
        My.MySettings.Default.fInvoicerNotes = TextBoxNotes.Text
        My.MySettings.Default.Save()

        SelectedInvoiceId = invoiceId

        ' Reloads from the database under the saved id, which clears the new-invoice state and
        ' enables Remove.
        LoadInvoice()

        MsgBox("Invoice saved", MsgBoxStyle.Information)

    End Sub

    Private Sub UpdateActivityInvoice()
        'Set the task as billed and attach it to the current invoice detail button
        Dim refTaskId As Long = 0
        Dim detailId As Long
        Dim refFromDt As DateTime
        Dim refToDt As DateTime

        'WARNING: While we generate not new details once the invoice has been generated, we could add new details. 
        'In that case, the activity tasks has to be attached to the invoice_detail, and flagged as billed

        For Each drv As DataRowView In InvoicedetailBindingSource.List
            'if we're adding existing tasks, let's update the task as billed
            refTaskId = CType(gIfDBNull(drv("ref_project_task_id"), Nothing), Long)
            ' Not binds looser than "=", so this test is simply refTaskId <> 0.
            If Not refTaskId = Nothing = True AndAlso drv.Row.RowState = DataRowState.Added Then
                'Ok we're attaching an existing task to this line detail. 
                'This operation should flag all the tasks linked as invoiced 
                detailId = CType(drv("invoice_detail_id"), Long)
                ' Runs only for the lines added since the last save.
                refFromDt = CDate(drv("ref_from_dt"))
                refToDt = CDate(drv("ref_to_dt"))
                'set the task as billed in the database
                With mCMDUpdateActivityInvoice
                    .Parameters.Clear()
                    .Parameters.Add(New SQLiteParameter("@invoiceDetailId", detailId))
                    .Parameters.Add(New SQLiteParameter("@projecTaskId", refTaskId))
                    ' A from date equal to DateTime.MinValue is sent as null, matching every date
                    ' the same way LoadTasks did.
                    .Parameters.Add(New SQLiteParameter("@fromDt", IIf(refFromDt = Nothing, DBNull.Value, refFromDt)))
                    .Parameters.Add(New SQLiteParameter("@toDt", refToDt))
                    .ExecuteNonQuery()
                End With
            End If
        Next

    End Sub

    Private Sub PrintInvoice()
        Dim drv As DataRowView

        ' Printing needs an invoice_id, which only a saved invoice has.
        If isNewInvoice Then
            MsgBox("Please, save the invoice before printing, or clik on the " & """Find invoice"" button to choose one", MsgBoxStyle.Critical)
            Exit Sub
        End If


        drv = CType(InvoiceBindingSource.Current, DataRowView)
        fInvoicer2Print.SetInvoiceId(CType(drv("invoice_id"), Long))

        fInvoicer2Print.Visible = False
        fInvoicer2Print.ShowDialog()

    End Sub

    Private Sub RemoveInvoice()
        'remove the current invoice from the database
        Dim invoiceDetailId As Long
        Dim taskPresent As Long
        Dim taskTypeId As Long
        Dim drv As DataRowView
        Dim invoiceNr As Long
        Dim invoiceId As Long

        ' A new invoice has nothing stored, so there is nothing to delete.
        If isNewInvoice Then Exit Sub

        invoiceNr = CType(CType(InvoiceBindingSource.Current, DataRowView)("invoice_nr"), Long)
        invoiceId = CType(CType(InvoiceBindingSource.Current, DataRowView)("invoice_id"), Long)

        'Ask if we should remove the invoice from the database
        If MsgBox("Are you sure you want to remove the invoice number " & CStr(invoiceNr), _
            MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        'reset the activity list asociated with this invoice
        For Each drv In InvoicedetailBindingSource.List
            'get the referenced task type id
            taskTypeId = CType(gIfDBNull(drv("ref_project_task_id"), -1), Long)
            If taskTypeId > 0 Then
                'This is an linked item
                invoiceDetailId = CType(gIfDBNull(drv("invoice_detail_id"), -1), Long)
                With mCMDCountLinkedActivity
                    .Parameters.Clear()
                    .Parameters.Add(New SQLiteParameter("@invoiceDetailID", invoiceDetailId))
                    taskPresent = CType(mCMDCountLinkedActivity.ExecuteScalar(), Int64)
                End With
                If taskPresent > 0 Then
                    'unlink all linked activity to the item
                    With mCMDUnlinkActivity
                        .Parameters.Clear()
                        .Parameters.Add(New SQLiteParameter("@invoiceDetailID", invoiceDetailId))
                        .ExecuteNonQuery()
                    End With
                End If
            End If
        Next

        'remove the invoice
        With mCMDRemoveInvoice
            .Parameters.Clear()
            .Parameters.Add(New SQLiteParameter("@invoiceId", invoiceId))
            .ExecuteNonQuery()
        End With

        LoadTasks()

        ClearInvoice()
    End Sub

    Private Sub ButtonShowActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowActivity.Click
        LoadTasks()
    End Sub

    Private Sub fInvoicer2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub DataGridViewInvoiceDetails_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridViewInvoiceDetails.CellEndEdit
        ' Indexes 8 and 9 are qty and unit_price in the grid's column order; reordering the
        ' columns changes which edits recalculate.
        If (e.ColumnIndex = 8) Or (e.ColumnIndex = 9) Then CalcTotals()
    End Sub

    Private Sub DataGridViewInvoiceDetails_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewInvoiceDetails.DataError
        MsgBox(e.Exception.Message, MsgBoxStyle.Critical)
    End Sub

    Private Sub ButtonAddActivty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddActivty.Click
        Linktivity()
    End Sub

    Private Sub ButtonAddEmpty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddEmpty.Click
        AddEmptyLine()
    End Sub

    Private Sub CheckBoxTax1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTax1.CheckedChanged
        enableDisableTax1()
        CalcTotals()
    End Sub

    Private Sub NumericUpDownTax1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTax1.ValueChanged
        CalcTotals()
    End Sub

    Private Sub CheckBoxTax2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTax2.CheckedChanged
        enableDisableTax2()
        CalcTotals()
    End Sub

    Private Sub NumericUpDownTax2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTax2.ValueChanged
        CalcTotals()
    End Sub

    Private Sub NumericUpDownTax_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownTax1.Leave, NumericUpDownTax2.Leave
        gTakeShownValue(sender)
    End Sub

    Private Sub ButtonRemoveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemoveItem.Click
        RemoveItem()
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        PrintInvoice()
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        Dim invId As Long = SelectedInvoiceId
        Dim find As fFindInvoice = fFindInvoice
        ' Opened from Invoicing > Find Invoice, this invoicer runs inside that Find's double-click,
        ' which stays modal: a Find of its own serves here.
        If find.Modal Then find = New fFindInvoice
        find.Visible = False
        find.ShowDialog()
        ' A double-click in the list set the invoice to open; its lines replace these unasked.
        If SelectedInvoiceId <> invId Then
            DsMain.invoice_detail.Clear()
            LoadInvoice()
        End If
    End Sub

    Private Sub ButtonRemoveInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RemoveInvoice()
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        ClearInvoice()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Saving requires the full version; all other actions work without it.
        If Not gLicense.WorkAsFullVersion Then
            gNeedFullVerMsg()
            Exit Sub
        End If
        Save()
    End Sub

    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        RemoveInvoice()
    End Sub
#Region " Properties "
    Public Property SelectedInvoiceId() As Long
        Get
            Return mInvoiceId
        End Get
        Set(ByVal Value As Long)
            mInvoiceId = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter also keeps the delete-invoice button disabled while the invoice is new.
    ''' </summary>
    Private Property isNewInvoice() As Boolean
        Get
            Return newInvoice
        End Get
        Set(ByVal value As Boolean)
            newInvoice = value
            ButtonRemove.Enabled = Not newInvoice
        End Set
    End Property

#End Region

#Region " SQL Commands "
    Private Sub CreateSqlCommands()

        Dim stmt As String

        ' Lists each task, once, that has activity not yet linked to any invoice detail, for the
        ' customer, optional project and optional end-date range.
        stmt = "select " + _
            "          project_task.project_task_id project_task_id " + _
            " from " + _
            " project " + _
            " ,project_task " + _
            " ,project_activity " + _
            " where " + _
            " project_task.project_task_id = project_activity.project_task_id " + _
            " and project_task.project_id = project.project_id " + _
            " and ( " + _
            "       date(project_activity.end_dt) between date(@fromDt) and date(@toDt) " + _
            "      or " + _
            "       @fromDt is null " + _
            "      ) " + _
            " and project_activity.invoice_detail_id is null" + _
            " and (project_task.project_id = @projectId or @projectId = -1 ) " + _
            " and project.cust_id = @customerId " + _
            "GROUP BY " + _
            "   project_task.project_task_id " + _
            "order by " + _
            "   project_task.project_id asc " + _
            "  ,project_task.project_task_id asc "

        mCMDGetProjects = New SQLiteCommand(stmt, gGetConn())

        ' Links every not yet invoiced activity row of the task whose end date lies in the range
        ' (any date when @fromDt is null) to the detail line.
        stmt = " update project_activity " + _
            " set invoice_detail_id = @invoiceDetailId " + _
            " where " + _
            "   project_task_id = @projecTaskId and invoice_detail_id is null and ( " + _
            "       date(project_activity.end_dt) between date(@fromDt) and date(@toDt) " + _
            "      or " + _
            "       @fromDt is null " + _
            "      ) "
        mCMDUpdateActivityInvoice = New SQLiteCommand(stmt, gGetConn())

        stmt = "select coalesce(last_invoice_nr + 1,1) from app_config "
        mCMDGetNextInvoiceNr = New SQLiteCommand(stmt, gGetConn())

        stmt = "select coalesce(max(invoice_id),1) as maxId from invoice "
        mCMDGetMaxInvoiceId = New SQLiteCommand(stmt, gGetConn())

        stmt = "select coalesce(max(invoice_detail_id),0) as maxId from invoice_detail"
        mCMDGetMaxInvoiceDetailId = New SQLiteCommand(stmt, gGetConn())

        stmt = "select invoice_id from invoice where invoice_nr = @invoiceNr"
        mCMDGetInvoiceByNr = New SQLiteCommand(stmt, gGetConn())


        ' Every app_config row holding a lower (or no) number gets the number.
        stmt = "update app_config set last_invoice_nr = @invoiceNr " + _
            " where coalesce(cast(last_invoice_nr as integer), 0) < cast(@invoiceNr as integer)"
        mCMDUpdateLastInvoiceNr = New SQLiteCommand(stmt, gGetConn())

        stmt = "select count(activity_id) from project_activity " + _
            "where invoice_detail_id = @invoiceDetailID"
        mCMDCountLinkedActivity = New SQLiteCommand(stmt, gGetConn())

        ' Clears the link on both sides: the activity rows and the detail line's reference fields.
        stmt = "update project_activity set invoice_detail_id = null where invoice_detail_id = @invoiceDetailID; " + _
            " update invoice_detail set ref_project_task_id=null, ref_from_dt=null, ref_to_dt=null where invoice_detail_id = @invoiceDetailID;"
        mCMDUnlinkActivity = New SQLiteCommand(stmt, gGetConn())

        stmt = "delete from invoice_detail where invoice_id = @invoiceId ; " & _
            "delete from invoice where invoice_id = @invoiceId ;"
        mCMDRemoveInvoice = New SQLiteCommand(stmt, gGetConn())

    End Sub
#End Region

 End Class
