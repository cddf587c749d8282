Imports System.Data.SQLite

''' <summary>
''' Known activity for the report, export and find-invoice tests, on a database that cSystemCheck
''' has upgraded.
''' </summary>
Module ActivitySeed

    ''' <summary>
    ''' Acme's open project Site: task Layout, 40 an hour, 1.5 hours on 10 January 2024 and half an
    ''' hour on 5 February. Globex's closed project App: task Backend, fixed 500, 4 hours on
    ''' 11 January. Invoices 1001 (Acme, 20 January, 1.5 at 40, tax 10%) and 1002 (Globex, paid).
    ''' </summary>
    Function AddActivity(ByVal db As SQLiteConnection) As SQLiteConnection
        Dim cmd As New SQLiteCommand( _
            "insert into customer (cust_id, name, is_active) values (1, 'Acme', 1), (2, 'Globex', 1); " & _
            "insert into project (project_id, status_id, cust_id, name, created_dt) values (1, 1, 1, 'Site', @jan), (2, 5, 2, 'App', @jan); " & _
            "insert into task (task_id, icon_id, name, default_rate, default_rate_type_id, default_round_id, is_active, stop_if_idle_min, order_nr) " & _
            "  values (1, 1, 'Design', 40, 'HR', 'N', 1, 0, 1); " & _
            "insert into project_task (project_task_id, project_id, task_id, round_id, rate_type_id, rate, name, progress) " & _
            "  values (1, 1, 1, 'N', 'HR', 40, 'Layout', 0), (2, 2, 1, 'N', 'FX', 500, 'Backend', 0); " & _
            "insert into project_activity (project_task_id, start_dt, end_dt) values (1, @a1s, @a1e), (2, @a2s, @a2e), (1, @a3s, @a3e); " & _
            "insert into invoice (invoice_id, cust_id, invoice_nr, invoice_dt, due_dt, purchase_order, is_show_tax1, tax1_name, tax1_perc, is_show_tax2, tax2_name, tax2_perc, is_paid, notes) " & _
            "  values (1, 1, 1001, @inv1, @inv1, 'PO-7', 1, 'VAT', 10, 0, '', 0, 0, 'January'), (2, 2, 1002, @inv2, @inv2, '', 0, '', 0, 0, '', 0, 1, ''); " & _
            "insert into invoice_detail (invoice_id, item_desc, qty, unit_price, order_nr) values (1, 'Layout', 1.5, 40, 1), (2, 'Backend', 1, 500, 1);", db)
        Dim times As Object(,) = {{"@jan", New Date(2024, 1, 1)}, _
            {"@a1s", New Date(2024, 1, 10, 10, 0, 0)}, {"@a1e", New Date(2024, 1, 10, 11, 30, 0)}, _
            {"@a2s", New Date(2024, 1, 11, 8, 0, 0)}, {"@a2e", New Date(2024, 1, 11, 12, 0, 0)}, _
            {"@a3s", New Date(2024, 2, 5, 9, 0, 0)}, {"@a3e", New Date(2024, 2, 5, 9, 30, 0)}, _
            {"@inv1", New Date(2024, 1, 20)}, {"@inv2", New Date(2024, 3, 1)}}
        For i As Integer = 0 To times.GetLength(0) - 1
            cmd.Parameters.Add(New SQLiteParameter(CStr(times(i, 0)), times(i, 1)))
        Next
        cmd.ExecuteNonQuery()
        Return db
    End Function

End Module
