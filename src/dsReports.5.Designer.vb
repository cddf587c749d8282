Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TimeSpentByCustAndStatus_bkpDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event TimeSpentByCustAndStatus_bkpRowChanging As TimeSpentByCustAndStatus_bkpRowChangeEventHandler
        
        Public Event TimeSpentByCustAndStatus_bkpRowChanged As TimeSpentByCustAndStatus_bkpRowChangeEventHandler
        
        Public Event TimeSpentByCustAndStatus_bkpRowDeleting As TimeSpentByCustAndStatus_bkpRowChangeEventHandler
        
        Public Event TimeSpentByCustAndStatus_bkpRowDeleted As TimeSpentByCustAndStatus_bkpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTimeSpentByCustAndStatus_bkpRow(ByVal row As TimeSpentByCustAndStatus_bkpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTimeSpentByCustAndStatus_bkpRow(ByVal TimeSpanSeconds As Object, ByVal project_task_id As Long, ByVal proj_name As String, ByVal proj_status As String, ByVal task_name As String, ByVal project_id As Long, ByVal task_id As Long, ByVal cust_id As Long, ByVal round_id As String, ByVal rate_type_id As String, ByVal rate As Single, ByVal icon() As Byte, ByVal cust_name As String, ByVal proj_task_name As String, ByVal roundedSeconds As Object, ByVal taskAmt As Object) As TimeSpentByCustAndStatus_bkpRow
            Dim rowTimeSpentByCustAndStatus_bkpRow As TimeSpentByCustAndStatus_bkpRow = CType(Me.NewRow,TimeSpentByCustAndStatus_bkpRow)
            Dim columnValuesArray() As Object = New Object() {TimeSpanSeconds, project_task_id, proj_name, proj_status, task_name, project_id, task_id, cust_id, round_id, rate_type_id, rate, icon, cust_name, proj_task_name, roundedSeconds, taskAmt}
            rowTimeSpentByCustAndStatus_bkpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTimeSpentByCustAndStatus_bkpRow)
            Return rowTimeSpentByCustAndStatus_bkpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TimeSpentByCustAndStatus_bkpDataTable = CType(MyBase.Clone,TimeSpentByCustAndStatus_bkpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TimeSpentByCustAndStatus_bkpDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTimeSpanSeconds = MyBase.Columns("TimeSpanSeconds")
            Me.columnproject_task_id = MyBase.Columns("project_task_id")
            Me.columnproj_name = MyBase.Columns("proj_name")
            Me.columnproj_status = MyBase.Columns("proj_status")
            Me.columntask_name = MyBase.Columns("task_name")
            Me.columnproject_id = MyBase.Columns("project_id")
            Me.columntask_id = MyBase.Columns("task_id")
            Me.columncust_id = MyBase.Columns("cust_id")
            Me.columnround_id = MyBase.Columns("round_id")
            Me.columnrate_type_id = MyBase.Columns("rate_type_id")
            Me.columnrate = MyBase.Columns("rate")
            Me.columnicon = MyBase.Columns("icon")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columnproj_task_name = MyBase.Columns("proj_task_name")
            Me.columnroundedSeconds = MyBase.Columns("roundedSeconds")
            Me.columntaskAmt = MyBase.Columns("taskAmt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTimeSpanSeconds = New Global.System.Data.DataColumn("TimeSpanSeconds", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSpanSeconds)
            Me.columnproject_task_id = New Global.System.Data.DataColumn("project_task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject_task_id)
            Me.columnproj_name = New Global.System.Data.DataColumn("proj_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproj_name)
            Me.columnproj_status = New Global.System.Data.DataColumn("proj_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproj_status)
            Me.columntask_name = New Global.System.Data.DataColumn("task_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_name)
            Me.columnproject_id = New Global.System.Data.DataColumn("project_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject_id)
            Me.columntask_id = New Global.System.Data.DataColumn("task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_id)
            Me.columncust_id = New Global.System.Data.DataColumn("cust_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_id)
            Me.columnround_id = New Global.System.Data.DataColumn("round_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnround_id)
            Me.columnrate_type_id = New Global.System.Data.DataColumn("rate_type_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_type_id)
            Me.columnrate = New Global.System.Data.DataColumn("rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columnicon = New Global.System.Data.DataColumn("icon", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon)
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
            Me.columnproj_task_name = New Global.System.Data.DataColumn("proj_task_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproj_task_name)
            Me.columnroundedSeconds = New Global.System.Data.DataColumn("roundedSeconds", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroundedSeconds)
            Me.columntaskAmt = New Global.System.Data.DataColumn("taskAmt", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaskAmt)
            Me.columnproject_task_id.AllowDBNull = false
            Me.columnproj_name.MaxLength = 2147483647
            Me.columnproj_status.AllowDBNull = false
            Me.columnproj_status.MaxLength = 2147483647
            Me.columntask_name.AllowDBNull = false
            Me.columntask_name.MaxLength = 2147483647
            Me.columnproject_id.AllowDBNull = false
            Me.columntask_id.AllowDBNull = false
            Me.columncust_id.AllowDBNull = false
            Me.columnround_id.AllowDBNull = false
            Me.columnround_id.MaxLength = 5
            Me.columnrate_type_id.AllowDBNull = false
            Me.columnrate_type_id.MaxLength = 2
            Me.columncust_name.AllowDBNull = false
            Me.columncust_name.MaxLength = 2147483647
            Me.columnproj_task_name.AllowDBNull = false
            Me.columnproj_task_name.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTimeSpentByCustAndStatus_bkpRow() As TimeSpentByCustAndStatus_bkpRow
            Return CType(Me.NewRow,TimeSpentByCustAndStatus_bkpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TimeSpentByCustAndStatus_bkpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TimeSpentByCustAndStatus_bkpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TimeSpentByCustAndStatus_bkpRowChangedEvent) Is Nothing) Then
                RaiseEvent TimeSpentByCustAndStatus_bkpRowChanged(Me, New TimeSpentByCustAndStatus_bkpRowChangeEvent(CType(e.Row,TimeSpentByCustAndStatus_bkpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TimeSpentByCustAndStatus_bkpRowChangingEvent) Is Nothing) Then
                RaiseEvent TimeSpentByCustAndStatus_bkpRowChanging(Me, New TimeSpentByCustAndStatus_bkpRowChangeEvent(CType(e.Row,TimeSpentByCustAndStatus_bkpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TimeSpentByCustAndStatus_bkpRowDeletedEvent) Is Nothing) Then
                RaiseEvent TimeSpentByCustAndStatus_bkpRowDeleted(Me, New TimeSpentByCustAndStatus_bkpRowChangeEvent(CType(e.Row,TimeSpentByCustAndStatus_bkpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TimeSpentByCustAndStatus_bkpRowDeletingEvent) Is Nothing) Then
                RaiseEvent TimeSpentByCustAndStatus_bkpRowDeleting(Me, New TimeSpentByCustAndStatus_bkpRowChangeEvent(CType(e.Row,TimeSpentByCustAndStatus_bkpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTimeSpentByCustAndStatus_bkpRow(ByVal row As TimeSpentByCustAndStatus_bkpRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsReports = New dsReports
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TimeSpentByCustAndStatus_bkpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TimeSpentByCustAndStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableTimeSpentByCustAndStatus As TimeSpentByCustAndStatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTimeSpentByCustAndStatus = CType(Me.Table,TimeSpentByCustAndStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeSpanSeconds() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.TimeSpanSecondsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSpanSeconds' in table 'TimeSpentByCustAndStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.TimeSpanSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_task_id() As Long
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.project_task_idColumn),Long)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.project_task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.proj_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proj_name' in table 'TimeSpentByCustAndStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.proj_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_status() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.proj_statusColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.proj_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_name() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.task_nameColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.task_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property project_id() As Long
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.project_idColumn),Long)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.project_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property task_id() As Long
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.task_idColumn),Long)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As Long
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.cust_idColumn),Long)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property round_id() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.round_idColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.round_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate_type_id() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.rate_type_idColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.rate_type_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate' in table 'TimeSpentByCustAndStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.iconColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icon' in table 'TimeSpentByCustAndStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.iconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.cust_nameColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proj_task_name() As String
            Get
                Return CType(Me(Me.tableTimeSpentByCustAndStatus.proj_task_nameColumn),String)
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.proj_task_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property roundedSeconds() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.roundedSecondsColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'roundedSeconds' in table 'TimeSpentByCustAndStatus' is DBN" & _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.roundedSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskAmt() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.taskAmtColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskAmt' in table 'TimeSpentByCustAndStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.taskAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeSpanSeconds_not_billed() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.TimeSpanSeconds_not_billedColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeSpanSeconds_not_billed' in table 'TimeSpentByCustAndSta"& _ 
                            "tus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.TimeSpanSeconds_not_billedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskAmt_not_Billed() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.taskAmt_not_BilledColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskAmt_not_Billed' in table 'TimeSpentByCustAndStatus' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.taskAmt_not_BilledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoundedSeconds_not_billed() As Object
            Get
                Try 
                    Return CType(Me(Me.tableTimeSpentByCustAndStatus.RoundedSeconds_not_billedColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundedSeconds_not_billed' in table 'TimeSpentByCustAndStat"& _ 
                            "us' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTimeSpentByCustAndStatus.RoundedSeconds_not_billedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeSpanSecondsNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.TimeSpanSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeSpanSecondsNull()
            Me(Me.tableTimeSpentByCustAndStatus.TimeSpanSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isproj_nameNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.proj_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setproj_nameNull()
            Me(Me.tableTimeSpentByCustAndStatus.proj_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateNull()
            Me(Me.tableTimeSpentByCustAndStatus.rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiconNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.iconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticonNull()
            Me(Me.tableTimeSpentByCustAndStatus.iconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsroundedSecondsNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.roundedSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetroundedSecondsNull()
            Me(Me.tableTimeSpentByCustAndStatus.roundedSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskAmtNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.taskAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskAmtNull()
            Me(Me.tableTimeSpentByCustAndStatus.taskAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeSpanSeconds_not_billedNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.TimeSpanSeconds_not_billedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeSpanSeconds_not_billedNull()
            Me(Me.tableTimeSpentByCustAndStatus.TimeSpanSeconds_not_billedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskAmt_not_BilledNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.taskAmt_not_BilledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskAmt_not_BilledNull()
            Me(Me.tableTimeSpentByCustAndStatus.taskAmt_not_BilledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoundedSeconds_not_billedNull() As Boolean
            Return Me.IsNull(Me.tableTimeSpentByCustAndStatus.RoundedSeconds_not_billedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoundedSeconds_not_billedNull()
            Me(Me.tableTimeSpentByCustAndStatus.RoundedSeconds_not_billedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
