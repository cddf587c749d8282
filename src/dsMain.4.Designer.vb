Option Strict Off
Option Explicit On

Partial Public Class dsMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class round_timeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.round_timeRowDeletingEvent) Is Nothing) Then
                RaiseEvent round_timeRowDeleting(Me, New round_timeRowChangeEvent(CType(e.Row,round_timeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeround_timeRow(ByVal row As round_timeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMain = New dsMain()
            xs.Add(ds.GetSchemaSerializable())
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
            attribute2.FixedValue = "round_timeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class project_statusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnstatus_id As Global.System.Data.DataColumn
        
        Private columnicon_id As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columndesc As Global.System.Data.DataColumn
        
        Private columnorder_nr As Global.System.Data.DataColumn
        
        Private columnis_can_change As Global.System.Data.DataColumn
        
        Private columnicon As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "project_status"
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
        Public ReadOnly Property status_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property icon_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicon_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property order_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorder_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property is_can_changeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_can_change
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicon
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As project_statusRow
            Get
                Return CType(Me.Rows(index),project_statusRow)
            End Get
        End Property
        
        Public Event project_statusRowChanging As project_statusRowChangeEventHandler
        
        Public Event project_statusRowChanged As project_statusRowChangeEventHandler
        
        Public Event project_statusRowDeleting As project_statusRowChangeEventHandler
        
        Public Event project_statusRowDeleted As project_statusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addproject_statusRow(ByVal row As project_statusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addproject_statusRow(ByVal status_id As Long, ByVal icon_id As Long, ByVal name As String, ByVal desc As String, ByVal order_nr As Long, ByVal is_can_change As Long, ByVal icon() As Byte) As project_statusRow
            Dim rowproject_statusRow As project_statusRow = CType(Me.NewRow,project_statusRow)
            Dim columnValuesArray() As Object = New Object() {status_id, icon_id, name, desc, order_nr, is_can_change, icon}
            rowproject_statusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowproject_statusRow)
            Return rowproject_statusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBystatus_id(ByVal status_id As Long) As project_statusRow
            Return CType(Me.Rows.Find(New Object() {status_id}),project_statusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As project_statusDataTable = CType(MyBase.Clone,project_statusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New project_statusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnstatus_id = MyBase.Columns("status_id")
            Me.columnicon_id = MyBase.Columns("icon_id")
            Me.columnname = MyBase.Columns("name")
            Me.columndesc = MyBase.Columns("desc")
            Me.columnorder_nr = MyBase.Columns("order_nr")
            Me.columnis_can_change = MyBase.Columns("is_can_change")
            Me.columnicon = MyBase.Columns("icon")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnstatus_id = New Global.System.Data.DataColumn("status_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_id)
            Me.columnicon_id = New Global.System.Data.DataColumn("icon_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon_id)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columndesc = New Global.System.Data.DataColumn("desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc)
            Me.columnorder_nr = New Global.System.Data.DataColumn("order_nr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_nr)
            Me.columnis_can_change = New Global.System.Data.DataColumn("is_can_change", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_can_change)
            Me.columnicon = New Global.System.Data.DataColumn("icon", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnstatus_id}, true))
            Me.columnstatus_id.AllowDBNull = false
            Me.columnstatus_id.Unique = true
            Me.columnicon_id.AllowDBNull = false
            Me.columnname.AllowDBNull = false
            Me.columnname.MaxLength = 2147483647
            Me.columndesc.AllowDBNull = false
            Me.columndesc.MaxLength = 2147483647
            Me.columnorder_nr.AllowDBNull = false
            Me.columnis_can_change.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newproject_statusRow() As project_statusRow
            Return CType(Me.NewRow,project_statusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New project_statusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(project_statusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.project_statusRowChangedEvent) Is Nothing) Then
                RaiseEvent project_statusRowChanged(Me, New project_statusRowChangeEvent(CType(e.Row,project_statusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.project_statusRowChangingEvent) Is Nothing) Then
                RaiseEvent project_statusRowChanging(Me, New project_statusRowChangeEvent(CType(e.Row,project_statusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.project_statusRowDeletedEvent) Is Nothing) Then
                RaiseEvent project_statusRowDeleted(Me, New project_statusRowChangeEvent(CType(e.Row,project_statusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.project_statusRowDeletingEvent) Is Nothing) Then
                RaiseEvent project_statusRowDeleting(Me, New project_statusRowChangeEvent(CType(e.Row,project_statusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeproject_statusRow(ByVal row As project_statusRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMain = New dsMain()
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
            attribute2.FixedValue = "project_statusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class taskDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntask_id As Global.System.Data.DataColumn
        
        Private columnicon_id As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columndesc As Global.System.Data.DataColumn
        
        Private columndefault_rate As Global.System.Data.DataColumn
        
        Private columndefault_rate_type_id As Global.System.Data.DataColumn
        
        Private columndefault_round_id As Global.System.Data.DataColumn
        
        Private columnis_active As Global.System.Data.DataColumn
        
        Private columnstop_if_idle_min As Global.System.Data.DataColumn
        
        Private columnorder_nr As Global.System.Data.DataColumn
        
        Private columnicon As Global.System.Data.DataColumn
        
        Private columnauto_resume_from_idle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "task"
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
        Public ReadOnly Property task_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntask_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property icon_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicon_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property default_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndefault_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property default_rate_type_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndefault_rate_type_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property default_round_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndefault_round_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property is_activeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_active
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stop_if_idle_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstop_if_idle_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property order_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorder_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property auto_resume_from_idleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauto_resume_from_idle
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As taskRow
            Get
                Return CType(Me.Rows(index),taskRow)
            End Get
        End Property
        
        Public Event taskRowChanging As taskRowChangeEventHandler
        
        Public Event taskRowChanged As taskRowChangeEventHandler
        
        Public Event taskRowDeleting As taskRowChangeEventHandler
        
        Public Event taskRowDeleted As taskRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtaskRow(ByVal row As taskRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtaskRow(ByVal icon_id As Long, ByVal name As String, ByVal desc As String, ByVal default_rate As Single, ByVal default_rate_type_id As String, ByVal default_round_id As String, ByVal is_active As Long, ByVal stop_if_idle_min As Long, ByVal order_nr As Long, ByVal icon() As Byte, ByVal auto_resume_from_idle As Boolean) As taskRow
            Dim rowtaskRow As taskRow = CType(Me.NewRow,taskRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, icon_id, name, desc, default_rate, default_rate_type_id, default_round_id, is_active, stop_if_idle_min, order_nr, icon, auto_resume_from_idle}
            rowtaskRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtaskRow)
            Return rowtaskRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytask_id(ByVal task_id As Long) As taskRow
            Return CType(Me.Rows.Find(New Object() {task_id}),taskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As taskDataTable = CType(MyBase.Clone,taskDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New taskDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntask_id = MyBase.Columns("task_id")
            Me.columnicon_id = MyBase.Columns("icon_id")
            Me.columnname = MyBase.Columns("name")
            Me.columndesc = MyBase.Columns("desc")
            Me.columndefault_rate = MyBase.Columns("default_rate")
            Me.columndefault_rate_type_id = MyBase.Columns("default_rate_type_id")
            Me.columndefault_round_id = MyBase.Columns("default_round_id")
            Me.columnis_active = MyBase.Columns("is_active")
            Me.columnstop_if_idle_min = MyBase.Columns("stop_if_idle_min")
            Me.columnorder_nr = MyBase.Columns("order_nr")
            Me.columnicon = MyBase.Columns("icon")
            Me.columnauto_resume_from_idle = MyBase.Columns("auto_resume_from_idle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntask_id = New Global.System.Data.DataColumn("task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_id)
            Me.columnicon_id = New Global.System.Data.DataColumn("icon_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon_id)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columndesc = New Global.System.Data.DataColumn("desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc)
            Me.columndefault_rate = New Global.System.Data.DataColumn("default_rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndefault_rate)
            Me.columndefault_rate_type_id = New Global.System.Data.DataColumn("default_rate_type_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndefault_rate_type_id)
            Me.columndefault_round_id = New Global.System.Data.DataColumn("default_round_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndefault_round_id)
            Me.columnis_active = New Global.System.Data.DataColumn("is_active", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_active)
            Me.columnstop_if_idle_min = New Global.System.Data.DataColumn("stop_if_idle_min", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstop_if_idle_min)
            Me.columnorder_nr = New Global.System.Data.DataColumn("order_nr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_nr)
            Me.columnicon = New Global.System.Data.DataColumn("icon", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon)
            Me.columnauto_resume_from_idle = New Global.System.Data.DataColumn("auto_resume_from_idle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauto_resume_from_idle)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntask_id}, true))
            Me.columntask_id.AutoIncrement = true
            Me.columntask_id.AllowDBNull = false
            Me.columntask_id.Unique = true
            Me.columnicon_id.AllowDBNull = false
            Me.columnname.AllowDBNull = false
            Me.columnname.MaxLength = 2147483647
            Me.columndesc.MaxLength = 2147483647
            Me.columndefault_rate.AllowDBNull = false
            Me.columndefault_rate_type_id.AllowDBNull = false
            Me.columndefault_rate_type_id.MaxLength = 2
            Me.columndefault_round_id.AllowDBNull = false
            Me.columndefault_round_id.MaxLength = 5
            Me.columnis_active.AllowDBNull = false
            Me.columnstop_if_idle_min.AllowDBNull = false
            Me.columnorder_nr.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtaskRow() As taskRow
            Return CType(Me.NewRow,taskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New taskRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(taskRow)
        End Function
        
    End Class
    
End Class
