Option Strict Off
Option Explicit On

Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectStatusRowChanged(Me, New ProjectStatusRowChangeEvent(CType(e.Row,ProjectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectStatusRowChanging(Me, New ProjectStatusRowChangeEvent(CType(e.Row,ProjectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectStatusRowDeleted(Me, New ProjectStatusRowChangeEvent(CType(e.Row,ProjectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectStatusRowDeleting(Me, New ProjectStatusRowChangeEvent(CType(e.Row,ProjectStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProjectStatusRow(ByVal row As ProjectStatusRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReports = New dsReports()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProjectStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ProjectTasksTimeSumDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnproject_task_id As Global.System.Data.DataColumn
        
        Private columnprojtask_name As Global.System.Data.DataColumn
        
        Private columnTimeSpanSeconds As Global.System.Data.DataColumn
        
        Private columnMonthYear As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columnproj_name As Global.System.Data.DataColumn
        
        Private columntask_id As Global.System.Data.DataColumn
        
        Private columntask_name As Global.System.Data.DataColumn
        
        Private columnicon As Global.System.Data.DataColumn
        
        Private columncust_id As Global.System.Data.DataColumn
        
        Private columnproject_id As Global.System.Data.DataColumn
        
        Private columnroundedSeconds As Global.System.Data.DataColumn
        
        Private columntaskAmt As Global.System.Data.DataColumn
        
        Private columnround_id As Global.System.Data.DataColumn
        
        Private columnrate As Global.System.Data.DataColumn
        
        Private columnrate_type_id As Global.System.Data.DataColumn
        
        Private columnrate_type_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectTasksTimeSum"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property project_task_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproject_task_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property projtask_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprojtask_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeSpanSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeSpanSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property proj_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproj_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property task_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntask_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property task_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntask_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property project_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproject_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property roundedSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroundedSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taskAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaskAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property round_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnround_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_type_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_type_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_type_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_type_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectTasksTimeSumRow
            Get
                Return CType(Me.Rows(index),ProjectTasksTimeSumRow)
            End Get
        End Property
        
        Public Event ProjectTasksTimeSumRowChanging As ProjectTasksTimeSumRowChangeEventHandler
        
        Public Event ProjectTasksTimeSumRowChanged As ProjectTasksTimeSumRowChangeEventHandler
        
        Public Event ProjectTasksTimeSumRowDeleting As ProjectTasksTimeSumRowChangeEventHandler
        
        Public Event ProjectTasksTimeSumRowDeleted As ProjectTasksTimeSumRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectTasksTimeSumRow(ByVal row As ProjectTasksTimeSumRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProjectTasksTimeSumRow( _
                    ByVal projtask_name As String,  _
                    ByVal TimeSpanSeconds As Object,  _
                    ByVal MonthYear As Object,  _
                    ByVal cust_name As String,  _
                    ByVal proj_name As String,  _
                    ByVal task_name As String,  _
                    ByVal icon() As Byte,  _
                    ByVal cust_id As Long,  _
                    ByVal roundedSeconds As Object,  _
                    ByVal taskAmt As Object,  _
                    ByVal round_id As String,  _
                    ByVal rate As Single,  _
                    ByVal rate_type_id As String,  _
                    ByVal rate_type_name As String) As ProjectTasksTimeSumRow
            Dim rowProjectTasksTimeSumRow As ProjectTasksTimeSumRow = CType(Me.NewRow,ProjectTasksTimeSumRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, projtask_name, TimeSpanSeconds, MonthYear, cust_name, proj_name, Nothing, task_name, icon, cust_id, Nothing, roundedSeconds, taskAmt, round_id, rate, rate_type_id, rate_type_name}
            rowProjectTasksTimeSumRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectTasksTimeSumRow)
            Return rowProjectTasksTimeSumRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectTasksTimeSumDataTable = CType(MyBase.Clone,ProjectTasksTimeSumDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectTasksTimeSumDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnproject_task_id = MyBase.Columns("project_task_id")
            Me.columnprojtask_name = MyBase.Columns("projtask_name")
            Me.columnTimeSpanSeconds = MyBase.Columns("TimeSpanSeconds")
            Me.columnMonthYear = MyBase.Columns("MonthYear")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columnproj_name = MyBase.Columns("proj_name")
            Me.columntask_id = MyBase.Columns("task_id")
            Me.columntask_name = MyBase.Columns("task_name")
            Me.columnicon = MyBase.Columns("icon")
            Me.columncust_id = MyBase.Columns("cust_id")
            Me.columnproject_id = MyBase.Columns("project_id")
            Me.columnroundedSeconds = MyBase.Columns("roundedSeconds")
            Me.columntaskAmt = MyBase.Columns("taskAmt")
            Me.columnround_id = MyBase.Columns("round_id")
            Me.columnrate = MyBase.Columns("rate")
            Me.columnrate_type_id = MyBase.Columns("rate_type_id")
            Me.columnrate_type_name = MyBase.Columns("rate_type_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnproject_task_id = New Global.System.Data.DataColumn("project_task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject_task_id)
            Me.columnprojtask_name = New Global.System.Data.DataColumn("projtask_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprojtask_name)
            Me.columnTimeSpanSeconds = New Global.System.Data.DataColumn("TimeSpanSeconds", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSpanSeconds)
            Me.columnMonthYear = New Global.System.Data.DataColumn("MonthYear", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthYear)
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
            Me.columnproj_name = New Global.System.Data.DataColumn("proj_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproj_name)
            Me.columntask_id = New Global.System.Data.DataColumn("task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_id)
            Me.columntask_name = New Global.System.Data.DataColumn("task_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_name)
            Me.columnicon = New Global.System.Data.DataColumn("icon", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon)
            Me.columncust_id = New Global.System.Data.DataColumn("cust_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_id)
            Me.columnproject_id = New Global.System.Data.DataColumn("project_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject_id)
            Me.columnroundedSeconds = New Global.System.Data.DataColumn("roundedSeconds", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroundedSeconds)
            Me.columntaskAmt = New Global.System.Data.DataColumn("taskAmt", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaskAmt)
            Me.columnround_id = New Global.System.Data.DataColumn("round_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnround_id)
            Me.columnrate = New Global.System.Data.DataColumn("rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columnrate_type_id = New Global.System.Data.DataColumn("rate_type_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_type_id)
            Me.columnrate_type_name = New Global.System.Data.DataColumn("rate_type_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_type_name)
            Me.columnproject_task_id.AutoIncrement = true
            Me.columnproject_task_id.AllowDBNull = false
            Me.columnprojtask_name.AllowDBNull = false
            Me.columnprojtask_name.MaxLength = 2147483647
            Me.columncust_name.AllowDBNull = false
            Me.columncust_name.MaxLength = 2147483647
            Me.columnproj_name.MaxLength = 2147483647
            Me.columntask_id.AutoIncrement = true
            Me.columntask_id.AllowDBNull = false
            Me.columntask_name.AllowDBNull = false
            Me.columntask_name.MaxLength = 2147483647
            Me.columncust_id.AllowDBNull = false
            Me.columnproject_id.AutoIncrement = true
            Me.columnproject_id.AllowDBNull = false
            Me.columnround_id.AllowDBNull = false
            Me.columnround_id.MaxLength = 5
            Me.columnrate_type_id.AllowDBNull = false
            Me.columnrate_type_id.MaxLength = 2
            Me.columnrate_type_name.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProjectTasksTimeSumRow() As ProjectTasksTimeSumRow
            Return CType(Me.NewRow,ProjectTasksTimeSumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectTasksTimeSumRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectTasksTimeSumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectTasksTimeSumRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectTasksTimeSumRowChanged(Me, New ProjectTasksTimeSumRowChangeEvent(CType(e.Row,ProjectTasksTimeSumRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectTasksTimeSumRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectTasksTimeSumRowChanging(Me, New ProjectTasksTimeSumRowChangeEvent(CType(e.Row,ProjectTasksTimeSumRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectTasksTimeSumRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectTasksTimeSumRowDeleted(Me, New ProjectTasksTimeSumRowChangeEvent(CType(e.Row,ProjectTasksTimeSumRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectTasksTimeSumRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectTasksTimeSumRowDeleting(Me, New ProjectTasksTimeSumRowChangeEvent(CType(e.Row,ProjectTasksTimeSumRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProjectTasksTimeSumRow(ByVal row As ProjectTasksTimeSumRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReports = New dsReports()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProjectTasksTimeSumDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProjectTaskDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnproj_name As Global.System.Data.DataColumn
        
        Private columnproj_task_name As Global.System.Data.DataColumn
        
        Private columntask_name As Global.System.Data.DataColumn
        
        Private columnicon As Global.System.Data.DataColumn
        
        Private columnproject_task_id As Global.System.Data.DataColumn
        
        Private columnproject_id As Global.System.Data.DataColumn
        
        Private columntask_id As Global.System.Data.DataColumn
        
        Private columnprogress As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectTask"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property proj_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproj_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property proj_task_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproj_task_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property task_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntask_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property project_task_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproject_task_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property project_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproject_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property task_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntask_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property progressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectTaskRow
            Get
                Return CType(Me.Rows(index),ProjectTaskRow)
            End Get
        End Property
        
        Public Event ProjectTaskRowChanging As ProjectTaskRowChangeEventHandler
        
        Public Event ProjectTaskRowChanged As ProjectTaskRowChangeEventHandler
        
        Public Event ProjectTaskRowDeleting As ProjectTaskRowChangeEventHandler
        
        Public Event ProjectTaskRowDeleted As ProjectTaskRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectTaskRow(ByVal row As ProjectTaskRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProjectTaskRow(ByVal proj_name As String, ByVal proj_task_name As String, ByVal task_name As String, ByVal icon() As Byte, ByVal project_task_id As Long, ByVal project_id As Long, ByVal task_id As Long, ByVal progress As Long) As ProjectTaskRow
            Dim rowProjectTaskRow As ProjectTaskRow = CType(Me.NewRow,ProjectTaskRow)
            Dim columnValuesArray() As Object = New Object() {proj_name, proj_task_name, task_name, icon, project_task_id, project_id, task_id, progress}
            rowProjectTaskRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectTaskRow)
            Return rowProjectTaskRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectTaskDataTable = CType(MyBase.Clone,ProjectTaskDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectTaskDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnproj_name = MyBase.Columns("proj_name")
            Me.columnproj_task_name = MyBase.Columns("proj_task_name")
            Me.columntask_name = MyBase.Columns("task_name")
            Me.columnicon = MyBase.Columns("icon")
            Me.columnproject_task_id = MyBase.Columns("project_task_id")
            Me.columnproject_id = MyBase.Columns("project_id")
            Me.columntask_id = MyBase.Columns("task_id")
            Me.columnprogress = MyBase.Columns("progress")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnproj_name = New Global.System.Data.DataColumn("proj_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproj_name)
            Me.columnproj_task_name = New Global.System.Data.DataColumn("proj_task_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproj_task_name)
            Me.columntask_name = New Global.System.Data.DataColumn("task_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_name)
            Me.columnicon = New Global.System.Data.DataColumn("icon", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon)
            Me.columnproject_task_id = New Global.System.Data.DataColumn("project_task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject_task_id)
            Me.columnproject_id = New Global.System.Data.DataColumn("project_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject_id)
            Me.columntask_id = New Global.System.Data.DataColumn("task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_id)
            Me.columnprogress = New Global.System.Data.DataColumn("progress", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogress)
            Me.columnproj_name.MaxLength = 2147483647
            Me.columnproj_task_name.AllowDBNull = false
            Me.columnproj_task_name.MaxLength = 2147483647
            Me.columntask_name.AllowDBNull = false
            Me.columntask_name.MaxLength = 2147483647
            Me.columnproject_task_id.AllowDBNull = false
            Me.columnproject_id.AllowDBNull = false
            Me.columntask_id.AllowDBNull = false
            Me.columnprogress.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProjectTaskRow() As ProjectTaskRow
            Return CType(Me.NewRow,ProjectTaskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectTaskRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectTaskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectTaskRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectTaskRowChanged(Me, New ProjectTaskRowChangeEvent(CType(e.Row,ProjectTaskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectTaskRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectTaskRowChanging(Me, New ProjectTaskRowChangeEvent(CType(e.Row,ProjectTaskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectTaskRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectTaskRowDeleted(Me, New ProjectTaskRowChangeEvent(CType(e.Row,ProjectTaskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectTaskRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectTaskRowDeleting(Me, New ProjectTaskRowChangeEvent(CType(e.Row,ProjectTaskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProjectTaskRow(ByVal row As ProjectTaskRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReports = New dsReports()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProjectTaskDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
