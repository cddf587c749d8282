Option Strict Off
Option Explicit On

Partial Public Class dsMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class taskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isauto_resume_from_idleNull() As Boolean
            Return Me.IsNull(Me.tabletask.auto_resume_from_idleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setauto_resume_from_idleNull()
            Me(Me.tabletask.auto_resume_from_idleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class project_activityRow
        Inherits Global.System.Data.DataRow
        
        Private tableproject_activity As project_activityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproject_activity = CType(Me.Table,project_activityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property activity_id() As Long
            Get
                Return CType(Me(Me.tableproject_activity.activity_idColumn),Long)
            End Get
            Set
                Me(Me.tableproject_activity.activity_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_task_id() As Long
            Get
                Return CType(Me(Me.tableproject_activity.project_task_idColumn),Long)
            End Get
            Set
                Me(Me.tableproject_activity.project_task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproject_activity.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'project_activity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproject_activity.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property start_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproject_activity.start_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'start_dt' in table 'project_activity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproject_activity.start_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property end_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproject_activity.end_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'end_dt' in table 'project_activity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproject_activity.end_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duration() As Global.System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableproject_activity.durationColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duration' in table 'project_activity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproject_activity.durationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_taskRow() As project_taskRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("project_task_project_activity")),project_taskRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("project_task_project_activity"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotesNull() As Boolean
            Return Me.IsNull(Me.tableproject_activity.notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotesNull()
            Me(Me.tableproject_activity.notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstart_dtNull() As Boolean
            Return Me.IsNull(Me.tableproject_activity.start_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstart_dtNull()
            Me(Me.tableproject_activity.start_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isend_dtNull() As Boolean
            Return Me.IsNull(Me.tableproject_activity.end_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setend_dtNull()
            Me(Me.tableproject_activity.end_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdurationNull() As Boolean
            Return Me.IsNull(Me.tableproject_activity.durationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdurationNull()
            Me(Me.tableproject_activity.durationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class project_taskRow
        Inherits Global.System.Data.DataRow
        
        Private tableproject_task As project_taskDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproject_task = CType(Me.Table,project_taskDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_task_id() As Long
            Get
                Return CType(Me(Me.tableproject_task.project_task_idColumn),Long)
            End Get
            Set
                Me(Me.tableproject_task.project_task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_id() As Long
            Get
                Return CType(Me(Me.tableproject_task.project_idColumn),Long)
            End Get
            Set
                Me(Me.tableproject_task.project_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_id() As Long
            Get
                Return CType(Me(Me.tableproject_task.task_idColumn),Long)
            End Get
            Set
                Me(Me.tableproject_task.task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property round_id() As String
            Get
                Return CType(Me(Me.tableproject_task.round_idColumn),String)
            End Get
            Set
                Me(Me.tableproject_task.round_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_type_id() As String
            Get
                Return CType(Me(Me.tableproject_task.rate_type_idColumn),String)
            End Get
            Set
                Me(Me.tableproject_task.rate_type_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproject_task.rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate' in table 'project_task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproject_task.rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableproject_task.iconColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icon' in table 'project_task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproject_task.iconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Return CType(Me(Me.tableproject_task.nameColumn),String)
            End Get
            Set
                Me(Me.tableproject_task.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property progress() As Long
            Get
                Return CType(Me(Me.tableproject_task.progressColumn),Long)
            End Get
            Set
                Me(Me.tableproject_task.progressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproject_task.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'project_task' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproject_task.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tableproject_task.rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateNull()
            Me(Me.tableproject_task.rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiconNull() As Boolean
            Return Me.IsNull(Me.tableproject_task.iconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticonNull()
            Me(Me.tableproject_task.iconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotesNull() As Boolean
            Return Me.IsNull(Me.tableproject_task.notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotesNull()
            Me(Me.tableproject_task.notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getproject_activityRows() As project_activityRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("project_task_project_activity")),project_activityRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class task_progressRow
        Inherits Global.System.Data.DataRow
        
        Private tabletask_progress As task_progressDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletask_progress = CType(Me.Table,task_progressDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tp_id() As Object
            Get
                Try 
                    Return CType(Me(Me.tabletask_progress.tp_idColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tp_id' in table 'task_progress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletask_progress.tp_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tp_name() As Object
            Get
                Try 
                    Return CType(Me(Me.tabletask_progress.tp_nameColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tp_name' in table 'task_progress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletask_progress.tp_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istp_idNull() As Boolean
            Return Me.IsNull(Me.tabletask_progress.tp_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settp_idNull()
            Me(Me.tabletask_progress.tp_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istp_nameNull() As Boolean
            Return Me.IsNull(Me.tabletask_progress.tp_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settp_nameNull()
            Me(Me.tabletask_progress.tp_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class invoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableinvoice As invoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvoice = CType(Me.Table,invoiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_id() As Long
            Get
                Return CType(Me(Me.tableinvoice.invoice_idColumn),Long)
            End Get
            Set
                Me(Me.tableinvoice.invoice_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As Long
            Get
                Return CType(Me(Me.tableinvoice.cust_idColumn),Long)
            End Get
            Set
                Me(Me.tableinvoice.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_nr() As String
            Get
                Return CType(Me(Me.tableinvoice.invoice_nrColumn),String)
            End Get
            Set
                Me(Me.tableinvoice.invoice_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_dt() As Date
            Get
                Return CType(Me(Me.tableinvoice.invoice_dtColumn),Date)
            End Get
            Set
                Me(Me.tableinvoice.invoice_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property due_dt() As Date
            Get
                Return CType(Me(Me.tableinvoice.due_dtColumn),Date)
            End Get
            Set
                Me(Me.tableinvoice.due_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchase_order() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.purchase_orderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purchase_order' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.purchase_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_show_tax1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.is_show_tax1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_show_tax1' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.is_show_tax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax1_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.tax1_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax1_name' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.tax1_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax1_perc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.tax1_percColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax1_perc' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.tax1_percColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_show_tax2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.is_show_tax2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_show_tax2' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.is_show_tax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax2_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.tax2_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax2_name' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.tax2_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax2_perc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.tax2_percColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax2_perc' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.tax2_percColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_paid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.is_paidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_paid' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.is_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totalNoTax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableinvoice.totalNoTaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalNoTax' in table 'invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice.totalNoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurchase_orderNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.purchase_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurchase_orderNull()
            Me(Me.tableinvoice.purchase_orderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotesNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotesNull()
            Me(Me.tableinvoice.notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isis_show_tax1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice.is_show_tax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_show_tax1Null()
            Me(Me.tableinvoice.is_show_tax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax1_nameNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.tax1_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax1_nameNull()
            Me(Me.tableinvoice.tax1_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax1_percNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.tax1_percColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax1_percNull()
            Me(Me.tableinvoice.tax1_percColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isis_show_tax2Null() As Boolean
            Return Me.IsNull(Me.tableinvoice.is_show_tax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_show_tax2Null()
            Me(Me.tableinvoice.is_show_tax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax2_nameNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.tax2_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax2_nameNull()
            Me(Me.tableinvoice.tax2_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istax2_percNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.tax2_percColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settax2_percNull()
            Me(Me.tableinvoice.tax2_percColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableinvoice.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isis_paidNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.is_paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_paidNull()
            Me(Me.tableinvoice.is_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNoTaxNull() As Boolean
            Return Me.IsNull(Me.tableinvoice.totalNoTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNoTaxNull()
            Me(Me.tableinvoice.totalNoTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class invoice_detailRow
        Inherits Global.System.Data.DataRow
        
        Private tableinvoice_detail As invoice_detailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvoice_detail = CType(Me.Table,invoice_detailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_detail_id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.invoice_detail_idColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_detail_id' in table 'invoice_detail' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.invoice_detail_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.invoice_idColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_id' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.invoice_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.item_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_desc' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.item_descColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
