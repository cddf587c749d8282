Option Strict Off
Option Explicit On

Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomerRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomer As CustomerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomer = CType(Me.Table,CustomerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As Object
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.cust_idColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_id' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As Object
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.nameColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_idNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.cust_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_idNull()
            Me(Me.tableCustomer.cust_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tableCustomer.nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectStatus As ProjectStatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectStatus = CType(Me.Table,ProjectStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status_id() As Long
            Get
                Return CType(Me(Me.tableProjectStatus.status_idColumn),Long)
            End Get
            Set
                Me(Me.tableProjectStatus.status_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Return CType(Me(Me.tableProjectStatus.nameColumn),String)
            End Get
            Set
                Me(Me.tableProjectStatus.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProjectStatus.iconColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icon' in table 'ProjectStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectStatus.iconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiconNull() As Boolean
            Return Me.IsNull(Me.tableProjectStatus.iconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticonNull()
            Me(Me.tableProjectStatus.iconColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectTasksTimeSumRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectTasksTimeSum As ProjectTasksTimeSumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectTasksTimeSum = CType(Me.Table,ProjectTasksTimeSumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_task_id() As Long
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.project_task_idColumn),Long)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.project_task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property projtask_name() As String
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.projtask_nameColumn),String)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.projtask_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeSpanSeconds() As Object
            Get
                Try 
                    Return CType(Me(Me.tableProjectTasksTimeSum.TimeSpanSecondsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSpanSeconds' in table 'ProjectTasksTimeSum' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.TimeSpanSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonthYear() As Object
            Get
                Try 
                    Return CType(Me(Me.tableProjectTasksTimeSum.MonthYearColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthYear' in table 'ProjectTasksTimeSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.MonthYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.cust_nameColumn),String)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTasksTimeSum.proj_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proj_name' in table 'ProjectTasksTimeSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.proj_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_id() As Long
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.task_idColumn),Long)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_name() As String
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.task_nameColumn),String)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.task_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProjectTasksTimeSum.iconColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icon' in table 'ProjectTasksTimeSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.iconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As Long
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.cust_idColumn),Long)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_id() As Long
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.project_idColumn),Long)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.project_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property roundedSeconds() As Object
            Get
                Try 
                    Return CType(Me(Me.tableProjectTasksTimeSum.roundedSecondsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'roundedSeconds' in table 'ProjectTasksTimeSum' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.roundedSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskAmt() As Object
            Get
                Try 
                    Return CType(Me(Me.tableProjectTasksTimeSum.taskAmtColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskAmt' in table 'ProjectTasksTimeSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.taskAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property round_id() As String
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.round_idColumn),String)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.round_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProjectTasksTimeSum.rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate' in table 'ProjectTasksTimeSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_type_id() As String
            Get
                Return CType(Me(Me.tableProjectTasksTimeSum.rate_type_idColumn),String)
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.rate_type_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_type_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTasksTimeSum.rate_type_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_type_name' in table 'ProjectTasksTimeSum' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTasksTimeSum.rate_type_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeSpanSecondsNull() As Boolean
            Return Me.IsNull(Me.tableProjectTasksTimeSum.TimeSpanSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeSpanSecondsNull()
            Me(Me.tableProjectTasksTimeSum.TimeSpanSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthYearNull() As Boolean
            Return Me.IsNull(Me.tableProjectTasksTimeSum.MonthYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthYearNull()
            Me(Me.tableProjectTasksTimeSum.MonthYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isproj_nameNull() As Boolean
            Return Me.IsNull(Me.tableProjectTasksTimeSum.proj_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setproj_nameNull()
            Me(Me.tableProjectTasksTimeSum.proj_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiconNull() As Boolean
            Return Me.IsNull(Me.tableProjectTasksTimeSum.iconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticonNull()
            Me(Me.tableProjectTasksTimeSum.iconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsroundedSecondsNull() As Boolean
            Return Me.IsNull(Me.tableProjectTasksTimeSum.roundedSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetroundedSecondsNull()
            Me(Me.tableProjectTasksTimeSum.roundedSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskAmtNull() As Boolean
            Return Me.IsNull(Me.tableProjectTasksTimeSum.taskAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskAmtNull()
            Me(Me.tableProjectTasksTimeSum.taskAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tableProjectTasksTimeSum.rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateNull()
            Me(Me.tableProjectTasksTimeSum.rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_type_nameNull() As Boolean
            Return Me.IsNull(Me.tableProjectTasksTimeSum.rate_type_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_type_nameNull()
            Me(Me.tableProjectTasksTimeSum.rate_type_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectTaskRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectTask As ProjectTaskDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectTask = CType(Me.Table,ProjectTaskDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTask.proj_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proj_name' in table 'ProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTask.proj_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_task_name() As String
            Get
                Return CType(Me(Me.tableProjectTask.proj_task_nameColumn),String)
            End Get
            Set
                Me(Me.tableProjectTask.proj_task_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_name() As String
            Get
                Return CType(Me(Me.tableProjectTask.task_nameColumn),String)
            End Get
            Set
                Me(Me.tableProjectTask.task_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProjectTask.iconColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icon' in table 'ProjectTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTask.iconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_task_id() As Long
            Get
                Return CType(Me(Me.tableProjectTask.project_task_idColumn),Long)
            End Get
            Set
                Me(Me.tableProjectTask.project_task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_id() As Long
            Get
                Return CType(Me(Me.tableProjectTask.project_idColumn),Long)
            End Get
            Set
                Me(Me.tableProjectTask.project_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_id() As Long
            Get
                Return CType(Me(Me.tableProjectTask.task_idColumn),Long)
            End Get
            Set
                Me(Me.tableProjectTask.task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property progress() As Long
            Get
                Return CType(Me(Me.tableProjectTask.progressColumn),Long)
            End Get
            Set
                Me(Me.tableProjectTask.progressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isproj_nameNull() As Boolean
            Return Me.IsNull(Me.tableProjectTask.proj_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setproj_nameNull()
            Me(Me.tableProjectTask.proj_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiconNull() As Boolean
            Return Me.IsNull(Me.tableProjectTask.iconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticonNull()
            Me(Me.tableProjectTask.iconColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoice As InvoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoice = CType(Me.Table,InvoiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_task_id() As Long
            Get
                Return CType(Me(Me.tableInvoice.project_task_idColumn),Long)
            End Get
            Set
                Me(Me.tableInvoice.project_task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property projtask_name() As String
            Get
                Return CType(Me(Me.tableInvoice.projtask_nameColumn),String)
            End Get
            Set
                Me(Me.tableInvoice.projtask_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeSpanSeconds() As Object
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.TimeSpanSecondsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSpanSeconds' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.TimeSpanSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Return CType(Me(Me.tableInvoice.cust_nameColumn),String)
            End Get
            Set
                Me(Me.tableInvoice.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.proj_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proj_name' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.proj_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_id() As Long
            Get
                Return CType(Me(Me.tableInvoice.task_idColumn),Long)
            End Get
            Set
                Me(Me.tableInvoice.task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_name() As String
            Get
                Return CType(Me(Me.tableInvoice.task_nameColumn),String)
            End Get
            Set
                Me(Me.tableInvoice.task_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As Long
            Get
                Return CType(Me(Me.tableInvoice.cust_idColumn),Long)
            End Get
            Set
                Me(Me.tableInvoice.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_id() As Long
            Get
                Return CType(Me(Me.tableInvoice.project_idColumn),Long)
            End Get
            Set
                Me(Me.tableInvoice.project_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property roundedSeconds() As Object
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.roundedSecondsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'roundedSeconds' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.roundedSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskAmt() As Object
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.taskAmtColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskAmt' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.taskAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property round_id() As String
            Get
                Return CType(Me(Me.tableInvoice.round_idColumn),String)
            End Get
            Set
                Me(Me.tableInvoice.round_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_type_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.rate_type_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate_type_name' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.rate_type_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_type_id() As String
            Get
                Return CType(Me(Me.tableInvoice.rate_type_idColumn),String)
            End Get
            Set
                Me(Me.tableInvoice.rate_type_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address_line1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.address_line1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address_line1' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.address_line1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address_line2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.address_line2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address_line2' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.address_line2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address_city() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.address_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address_city' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.address_cityColumn) = value
            End Set
        End Property
    End Class
    
End Class
