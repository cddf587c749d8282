Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection

''' <summary>
''' Points the program at a copy of the stt.db that the test build makes from src/stt.sql. The
''' program keeps one connection (mGlobal's WithEvents gConnection, a property), closed and dropped
''' here so that gGetConn opens the copy.
''' </summary>
Module TestDatabase

    Function UseFreshDatabase() As SQLiteConnection
        Dim connProp As PropertyInfo = GetType(cTask).Assembly.GetType("stt.mGlobal").GetProperty("gConnection", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim oldConn As SQLiteConnection = connProp.GetValue(Nothing)
        If oldConn IsNot Nothing Then oldConn.Close()
        connProp.SetValue(Nothing, Nothing)

        gDBFile = Path.GetTempFileName()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stt.db"), gDBFile, True)
        Return gGetConn()
    End Function

    ''' <summary>
    ''' A fresh database with the globals made as the program's start-up makes them: the schema
    ''' upgrade and first run, then the licence.
    ''' </summary>
    Function StartProgram() As SQLiteConnection
        Dim conn As SQLiteConnection = UseFreshDatabase()
        gSystemCheck = New cSystemCheck()
        gLicense = New cLicense()
        Return conn
    End Function

    ''' <summary>
    ''' Adds customer, project, task type and project task 1: "Test", 10 an hour, no rounding.
    ''' </summary>
    Sub AddProjectTask(ByVal conn As SQLiteConnection)
        Dim cmd As New SQLiteCommand( _
            "insert into customer (cust_id, name, is_active) values (1, 'Test', 1); " & _
            "insert into project (project_id, status_id, cust_id, name, created_dt) values (1, 1, 1, 'Test', @now); " & _
            "insert into task (task_id, icon_id, name, default_rate, default_rate_type_id, default_round_id, is_active, stop_if_idle_min, order_nr) " & _
            "  values (1, 1, 'Test', 10, 'HR', 'N', 1, 0, 1); " & _
            "insert into project_task (project_task_id, project_id, task_id, round_id, rate_type_id, rate, name, progress) " & _
            "  values (1, 1, 1, 'N', 'HR', 10, 'Test', 0);", conn)
        cmd.Parameters.Add(New SQLiteParameter("@now", Now))
        cmd.ExecuteNonQuery()
    End Sub

End Module
