'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReports"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    Private tableTimeSpentByCustAndStatus As TimeSpentByCustAndStatusDataTable
    
    Private tableCustomer As CustomerDataTable
    
    Private tableProjectStatus As ProjectStatusDataTable
    
    Private tableProjectTasksTimeSum As ProjectTasksTimeSumDataTable
    
    Private tableProjectTask As ProjectTaskDataTable
    
    Private tableInvoice As InvoiceDataTable
    
    Private tableapp_config As app_configDataTable
    
    Private tableTimeSpentByCustAndStatus_bkp As TimeSpentByCustAndStatus_bkpDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TimeSpentByCustAndStatus")) Is Nothing) Then
                MyBase.Tables.Add(New TimeSpentByCustAndStatusDataTable(ds.Tables("TimeSpentByCustAndStatus")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("ProjectStatus")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectStatusDataTable(ds.Tables("ProjectStatus")))
            End If
            If (Not (ds.Tables("ProjectTasksTimeSum")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTasksTimeSumDataTable(ds.Tables("ProjectTasksTimeSum")))
            End If
            If (Not (ds.Tables("ProjectTask")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTaskDataTable(ds.Tables("ProjectTask")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("app_config")) Is Nothing) Then
                MyBase.Tables.Add(New app_configDataTable(ds.Tables("app_config")))
            End If
            If (Not (ds.Tables("TimeSpentByCustAndStatus_bkp")) Is Nothing) Then
                MyBase.Tables.Add(New TimeSpentByCustAndStatus_bkpDataTable(ds.Tables("TimeSpentByCustAndStatus_bkp")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TimeSpentByCustAndStatus() As TimeSpentByCustAndStatusDataTable
        Get
            Return Me.tableTimeSpentByCustAndStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer() As CustomerDataTable
        Get
            Return Me.tableCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectStatus() As ProjectStatusDataTable
        Get
            Return Me.tableProjectStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectTasksTimeSum() As ProjectTasksTimeSumDataTable
        Get
            Return Me.tableProjectTasksTimeSum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectTask() As ProjectTaskDataTable
        Get
            Return Me.tableProjectTask
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoice() As InvoiceDataTable
        Get
            Return Me.tableInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property app_config() As app_configDataTable
        Get
            Return Me.tableapp_config
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TimeSpentByCustAndStatus_bkp() As TimeSpentByCustAndStatus_bkpDataTable
        Get
            Return Me.tableTimeSpentByCustAndStatus_bkp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsReports = CType(MyBase.Clone,dsReports)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TimeSpentByCustAndStatus")) Is Nothing) Then
                MyBase.Tables.Add(New TimeSpentByCustAndStatusDataTable(ds.Tables("TimeSpentByCustAndStatus")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("ProjectStatus")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectStatusDataTable(ds.Tables("ProjectStatus")))
            End If
            If (Not (ds.Tables("ProjectTasksTimeSum")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTasksTimeSumDataTable(ds.Tables("ProjectTasksTimeSum")))
            End If
            If (Not (ds.Tables("ProjectTask")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTaskDataTable(ds.Tables("ProjectTask")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("app_config")) Is Nothing) Then
                MyBase.Tables.Add(New app_configDataTable(ds.Tables("app_config")))
            End If
            If (Not (ds.Tables("TimeSpentByCustAndStatus_bkp")) Is Nothing) Then
                MyBase.Tables.Add(New TimeSpentByCustAndStatus_bkpDataTable(ds.Tables("TimeSpentByCustAndStatus_bkp")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTimeSpentByCustAndStatus = CType(MyBase.Tables("TimeSpentByCustAndStatus"),TimeSpentByCustAndStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTimeSpentByCustAndStatus) Is Nothing) Then
                Me.tableTimeSpentByCustAndStatus.InitVars
            End If
        End If
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableProjectStatus = CType(MyBase.Tables("ProjectStatus"),ProjectStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectStatus) Is Nothing) Then
                Me.tableProjectStatus.InitVars
            End If
        End If
        Me.tableProjectTasksTimeSum = CType(MyBase.Tables("ProjectTasksTimeSum"),ProjectTasksTimeSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectTasksTimeSum) Is Nothing) Then
                Me.tableProjectTasksTimeSum.InitVars
            End If
        End If
        Me.tableProjectTask = CType(MyBase.Tables("ProjectTask"),ProjectTaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectTask) Is Nothing) Then
                Me.tableProjectTask.InitVars
            End If
        End If
        Me.tableInvoice = CType(MyBase.Tables("Invoice"),InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice) Is Nothing) Then
                Me.tableInvoice.InitVars
            End If
        End If
        Me.tableapp_config = CType(MyBase.Tables("app_config"),app_configDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapp_config) Is Nothing) Then
                Me.tableapp_config.InitVars
            End If
        End If
        Me.tableTimeSpentByCustAndStatus_bkp = CType(MyBase.Tables("TimeSpentByCustAndStatus_bkp"),TimeSpentByCustAndStatus_bkpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTimeSpentByCustAndStatus_bkp) Is Nothing) Then
                Me.tableTimeSpentByCustAndStatus_bkp.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsReports"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsReports.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTimeSpentByCustAndStatus = New TimeSpentByCustAndStatusDataTable()
        MyBase.Tables.Add(Me.tableTimeSpentByCustAndStatus)
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableProjectStatus = New ProjectStatusDataTable()
        MyBase.Tables.Add(Me.tableProjectStatus)
        Me.tableProjectTasksTimeSum = New ProjectTasksTimeSumDataTable()
        MyBase.Tables.Add(Me.tableProjectTasksTimeSum)
        Me.tableProjectTask = New ProjectTaskDataTable()
        MyBase.Tables.Add(Me.tableProjectTask)
        Me.tableInvoice = New InvoiceDataTable()
        MyBase.Tables.Add(Me.tableInvoice)
        Me.tableapp_config = New app_configDataTable()
        MyBase.Tables.Add(Me.tableapp_config)
        Me.tableTimeSpentByCustAndStatus_bkp = New TimeSpentByCustAndStatus_bkpDataTable()
        MyBase.Tables.Add(Me.tableTimeSpentByCustAndStatus_bkp)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTimeSpentByCustAndStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProjectStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProjectTasksTimeSum() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProjectTask() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapp_config() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTimeSpentByCustAndStatus_bkp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsReports = New dsReports()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TimeSpentByCustAndStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTimeSpanSeconds As Global.System.Data.DataColumn
        
        Private columnproject_task_id As Global.System.Data.DataColumn
        
        Private columnproj_name As Global.System.Data.DataColumn
        
        Private columnproj_status As Global.System.Data.DataColumn
        
        Private columntask_name As Global.System.Data.DataColumn
        
        Private columnproject_id As Global.System.Data.DataColumn
        
        Private columntask_id As Global.System.Data.DataColumn
        
        Private columncust_id As Global.System.Data.DataColumn
        
        Private columnround_id As Global.System.Data.DataColumn
        
        Private columnrate_type_id As Global.System.Data.DataColumn
        
        Private columnrate As Global.System.Data.DataColumn
        
        Private columnicon As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columnproj_task_name As Global.System.Data.DataColumn
        
        Private columnroundedSeconds As Global.System.Data.DataColumn
        
        Private columntaskAmt As Global.System.Data.DataColumn
        
        Private columnTimeSpanSeconds_not_billed As Global.System.Data.DataColumn
        
        Private columntaskAmt_not_Billed As Global.System.Data.DataColumn
        
        Private columnRoundedSeconds_not_billed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TimeSpentByCustAndStatus"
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
        Public ReadOnly Property TimeSpanSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeSpanSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property project_task_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproject_task_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property proj_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproj_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property proj_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproj_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property task_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntask_name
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
        Public ReadOnly Property cust_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property round_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnround_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rate_type_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_type_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property proj_task_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproj_task_name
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
        Public ReadOnly Property TimeSpanSeconds_not_billedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeSpanSeconds_not_billed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taskAmt_not_BilledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaskAmt_not_Billed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RoundedSeconds_not_billedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundedSeconds_not_billed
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TimeSpentByCustAndStatusRow
            Get
                Return CType(Me.Rows(index),TimeSpentByCustAndStatusRow)
            End Get
        End Property
        
        Public Event TimeSpentByCustAndStatusRowChanging As TimeSpentByCustAndStatusRowChangeEventHandler
        
        Public Event TimeSpentByCustAndStatusRowChanged As TimeSpentByCustAndStatusRowChangeEventHandler
        
        Public Event TimeSpentByCustAndStatusRowDeleting As TimeSpentByCustAndStatusRowChangeEventHandler
        
        Public Event TimeSpentByCustAndStatusRowDeleted As TimeSpentByCustAndStatusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTimeSpentByCustAndStatusRow(ByVal row As TimeSpentByCustAndStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTimeSpentByCustAndStatusRow( _
                    ByVal TimeSpanSeconds As Object, _
                    ByVal project_task_id As Long, _
                    ByVal proj_name As String, _
                    ByVal proj_status As String, _
                    ByVal task_name As String, _
                    ByVal project_id As Long, _
                    ByVal task_id As Long, _
                    ByVal cust_id As Long, _
                    ByVal round_id As String, _
                    ByVal rate_type_id As String, _
                    ByVal rate As Single, _
                    ByVal icon() As Byte, _
                    ByVal cust_name As String, _
                    ByVal proj_task_name As String, _
                    ByVal roundedSeconds As Object, _
                    ByVal taskAmt As Object, _
                    ByVal TimeSpanSeconds_not_billed As Object, _
                    ByVal taskAmt_not_Billed As Object, _
                    ByVal RoundedSeconds_not_billed As Object) As TimeSpentByCustAndStatusRow
            Dim rowTimeSpentByCustAndStatusRow As TimeSpentByCustAndStatusRow = CType(Me.NewRow,TimeSpentByCustAndStatusRow)
            Dim columnValuesArray() As Object = New Object() {TimeSpanSeconds, project_task_id, proj_name, proj_status, task_name, project_id, task_id, cust_id, round_id, rate_type_id, rate, icon, cust_name, proj_task_name, roundedSeconds, taskAmt, TimeSpanSeconds_not_billed, taskAmt_not_Billed, RoundedSeconds_not_billed}
            rowTimeSpentByCustAndStatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTimeSpentByCustAndStatusRow)
            Return rowTimeSpentByCustAndStatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TimeSpentByCustAndStatusDataTable = CType(MyBase.Clone,TimeSpentByCustAndStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TimeSpentByCustAndStatusDataTable()
        End Function
        
    End Class
    
End Class
