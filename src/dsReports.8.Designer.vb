Option Strict Off
Option Explicit On

Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class app_configRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_websiteNull()
            Me(Me.tableapp_config.user_websiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_emailNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_emailNull()
            Me(Me.tableapp_config.user_emailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TimeSpentByCustAndStatus_bkpRow
        Inherits Global.System.Data.DataRow
        
        Private tableTimeSpentByCustAndStatus_bkp As TimeSpentByCustAndStatus_bkpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTimeSpentByCustAndStatus_bkp = CType(Me.Table,TimeSpentByCustAndStatus_bkpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeSpanSeconds() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.TimeSpanSecondsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSpanSeconds' in table 'TimeSpentByCustAndStatus_bkp' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.TimeSpanSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_task_id() As Long
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.project_task_idColumn),Long)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.project_task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.proj_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proj_name' in table 'TimeSpentByCustAndStatus_bkp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.proj_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_status() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.proj_statusColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.proj_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_name() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.task_nameColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.task_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_id() As Long
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.project_idColumn),Long)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.project_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_id() As Long
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.task_idColumn),Long)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As Long
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.cust_idColumn),Long)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property round_id() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.round_idColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.round_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_type_id() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.rate_type_idColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.rate_type_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate' in table 'TimeSpentByCustAndStatus_bkp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.iconColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icon' in table 'TimeSpentByCustAndStatus_bkp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.iconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.cust_nameColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_task_name() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.proj_task_nameColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.proj_task_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property roundedSeconds() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.roundedSecondsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'roundedSeconds' in table 'TimeSpentByCustAndStatus_bkp' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.roundedSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskAmt() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus_bkp.taskAmtColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskAmt' in table 'TimeSpentByCustAndStatus_bkp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus_bkp.taskAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeSpanSecondsNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus_bkp.TimeSpanSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeSpanSecondsNull()
            Me(Me.tableTimeSpentByCustAndStatus_bkp.TimeSpanSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isproj_nameNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus_bkp.proj_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setproj_nameNull()
            Me(Me.tableTimeSpentByCustAndStatus_bkp.proj_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus_bkp.rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateNull()
            Me(Me.tableTimeSpentByCustAndStatus_bkp.rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiconNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus_bkp.iconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticonNull()
            Me(Me.tableTimeSpentByCustAndStatus_bkp.iconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsroundedSecondsNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus_bkp.roundedSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetroundedSecondsNull()
            Me(Me.tableTimeSpentByCustAndStatus_bkp.roundedSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskAmtNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus_bkp.taskAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskAmtNull()
            Me(Me.tableTimeSpentByCustAndStatus_bkp.taskAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TimeSpentByCustAndStatusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TimeSpentByCustAndStatusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TimeSpentByCustAndStatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TimeSpentByCustAndStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CustomerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectStatusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProjectStatusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProjectStatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProjectStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectTasksTimeSumRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProjectTasksTimeSumRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProjectTasksTimeSumRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProjectTasksTimeSumRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectTaskRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProjectTaskRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProjectTaskRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProjectTaskRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InvoiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class app_configRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As app_configRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As app_configRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As app_configRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TimeSpentByCustAndStatus_bkpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TimeSpentByCustAndStatus_bkpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TimeSpentByCustAndStatus_bkpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TimeSpentByCustAndStatus_bkpRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub CustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerRowChangeEvent)
    
    Public Delegate Sub InvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceRowChangeEvent)
    
    Public Delegate Sub ProjectStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectStatusRowChangeEvent)
    
    Public Delegate Sub ProjectTaskRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectTaskRowChangeEvent)
    
    Public Delegate Sub ProjectTasksTimeSumRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectTasksTimeSumRowChangeEvent)
    
    Public Delegate Sub TimeSpentByCustAndStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As TimeSpentByCustAndStatusRowChangeEvent)
    
    Public Delegate Sub TimeSpentByCustAndStatus_bkpRowChangeEventHandler(ByVal sender As Object, ByVal e As TimeSpentByCustAndStatus_bkpRowChangeEvent)
    
    Public Delegate Sub app_configRowChangeEventHandler(ByVal sender As Object, ByVal e As app_configRowChangeEvent)
End Class

Namespace dsReportsTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TimeSpentByCustAndStatusTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TimeSpentByCustAndStatus"
            tableMapping.ColumnMappings.Add("TimeSpanSeconds", "TimeSpanSeconds")
            tableMapping.ColumnMappings.Add("project_task_id", "project_task_id")
            tableMapping.ColumnMappings.Add("proj_name", "proj_name")
            tableMapping.ColumnMappings.Add("proj_status", "proj_status")
            tableMapping.ColumnMappings.Add("task_name", "task_name")
            tableMapping.ColumnMappings.Add("project_id", "project_id")
            tableMapping.ColumnMappings.Add("task_id", "task_id")
            tableMapping.ColumnMappings.Add("cust_id", "cust_id")
            tableMapping.ColumnMappings.Add("round_id", "round_id")
            tableMapping.ColumnMappings.Add("rate_type_id", "rate_type_id")
            tableMapping.ColumnMappings.Add("rate", "rate")
            tableMapping.ColumnMappings.Add("icon", "icon")
            tableMapping.ColumnMappings.Add("cust_name", "cust_name")
            tableMapping.ColumnMappings.Add("proj_task_name", "proj_task_name")
            tableMapping.ColumnMappings.Add("roundedSeconds", "roundedSeconds")
            tableMapping.ColumnMappings.Add("taskAmt", "taskAmt")
            tableMapping.ColumnMappings.Add("TimeSpanSeconds_not_billed ", "TimeSpanSeconds_not_billed")
            tableMapping.ColumnMappings.Add("taskAmt_not_Billed", "taskAmt_not_Billed")
            tableMapping.ColumnMappings.Add("RoundedSeconds_not_billed", "RoundedSeconds_not_billed")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.IDEOnlyConnString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     time_sumary.TimeSpanSeconds, time_sumary.project_task_id, project.nam"& _ 
                "e AS proj_name, project_status.name AS proj_status,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         task.name AS"& _ 
                " task_name, project_task.project_id, project_task.task_id, project.cust_id, pro"& _ 
                "ject_task.round_id, project_task.rate_type_id,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          project_task.rate"& _ 
                ", icon.icon, customer.name AS cust_name, project_task.name AS proj_task_name,  "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         time_sumary.RoundedSeconds AS roundedSeconds, CalcJobAmt(projec"& _ 
                "t_task.rate,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       project_task.rate_type_id, time_sumary.Ro"& _ 
                "undedSeconds,time_sumary.RoundedSeconds) AS taskAmt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         ,time_su"& _ 
                "mary_not_billed.TimeSpanSeconds_not_billed "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         ,CalcJobAmt(project_t"& _ 
                "ask.rate, project_task.rate_type_id, time_sumary_not_billed.RoundedSeconds_not_bi"& _ 
                "lled,time_sumary_not_billed.RoundedSeconds_not_billed) AS taskAmt_not_Billed"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "    ,time_sumary_not_billed.RoundedSeconds_not_billed"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         proje"& _ 
                "ct INNER JOIN project_task ON project.project_id = project_task.project_id "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            (SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "   sum(RoundTimeToMinutes(da1.TimeSpanSeconds, round1.round_id, round1.minutes)) "& _ 
                " AS RoundedSeconds"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 ,sum(da1.TimeSpanSeconds) as TimeSpanS"& _ 
                "econds"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 , pt1.project_task_id AS project_task_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "  FROM project_task pt1 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                INNER JOIN daily_activity da1 ON pt"& _ 
                "1.project_task_id = da1.pro_task_id "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 INNER JOIN round_time AS r"& _ 
                "ound1 ON pt1.round_id = round1.round_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             GROUP BY da1.pro_task_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                " ) as time_sumary ON project_task.project_task_id = time_sumary.project_task_id "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                " LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            (SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "  sum(RoundTimeToMinutes(da1.TimeSpanSeconds, round1.round_id, round1.minutes))  AS"& _ 
                " RoundedSeconds_not_billed"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        ,sum(da1.TimeSpanSeconds) a"& _ 
                "s TimeSpanSeconds_not_billed"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                , pt1.project_task_id AS projec"& _ 
                "t_task_id_not_billed"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            FROM project_task pt1 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "         INNER JOIN daily_activity_not_billed da1 ON pt1.project_task_id = da1.pro_t"& _ 
                "ask_id "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 INNER JOIN round_time AS round1 ON pt1.round_id ="& _ 
                " round1.round_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             GROUP BY da1.pro_task_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                " ) as time_sumary_not_billed ON project_task.project_task_id = time_sumary_not_b"& _ 
                "illed.project_task_id_not_billed"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            INNER JOIN task ON project_task."& _ 
                "task_id = task.task_id "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             INNER JOIN icon ON task.icon_id = icon."& _ 
                "icon_id "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             INNER JOIN project_status ON project.status_id"& _ 
                " = project_status.status_id "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             INNER JOIN customer ON project.cu"& _ 
                "st_id = customer.cust_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (project.cust_id = @custId) AND (pro"& _ 
                "ject.status_id = @statusId) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       (project.cust_id = @custId) A"& _ 
                "ND (@statusId = - 1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       (project.status_id = @statusId) AN"& _ 
                "D (@custId = - 1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       (@statusId = - 1) AND (@custId = - "& _ 
                "1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY project.cust_id, project_task.project_id, project_task.task_i"& _ 
                "d"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@custId"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "cust_id"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@statusId"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "status_id"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByCustAndStatus(ByVal dataTable As dsReports.TimeSpentByCustAndStatusDataTable, ByVal custId As Long, ByVal statusId As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(custId,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(statusId,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
