Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMain"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsMain
    Inherits Global.System.Data.DataSet
    
    Private tableicon As iconDataTable
    
    Private tablecustomer As customerDataTable
    
    Private tableproject As projectDataTable
    
    Private tablerate_type As rate_typeDataTable
    
    Private tableround_time As round_timeDataTable
    
    Private tableproject_status As project_statusDataTable
    
    Private tabletask As taskDataTable
    
    Private tableproject_activity As project_activityDataTable
    
    Private tableproject_task As project_taskDataTable
    
    Private tabletask_progress As task_progressDataTable
    
    Private tableinvoice As invoiceDataTable
    
    Private tableinvoice_detail As invoice_detailDataTable
    
    Private tableapp_config As app_configDataTable
    
    Private relationproject_task_project_activity As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("icon")) Is Nothing) Then
                MyBase.Tables.Add(New iconDataTable(ds.Tables("icon")))
            End If
            If (Not (ds.Tables("customer")) Is Nothing) Then
                MyBase.Tables.Add(New customerDataTable(ds.Tables("customer")))
            End If
            If (Not (ds.Tables("project")) Is Nothing) Then
                MyBase.Tables.Add(New projectDataTable(ds.Tables("project")))
            End If
            If (Not (ds.Tables("rate_type")) Is Nothing) Then
                MyBase.Tables.Add(New rate_typeDataTable(ds.Tables("rate_type")))
            End If
            If (Not (ds.Tables("round_time")) Is Nothing) Then
                MyBase.Tables.Add(New round_timeDataTable(ds.Tables("round_time")))
            End If
            If (Not (ds.Tables("project_status")) Is Nothing) Then
                MyBase.Tables.Add(New project_statusDataTable(ds.Tables("project_status")))
            End If
            If (Not (ds.Tables("task")) Is Nothing) Then
                MyBase.Tables.Add(New taskDataTable(ds.Tables("task")))
            End If
            If (Not (ds.Tables("project_activity")) Is Nothing) Then
                MyBase.Tables.Add(New project_activityDataTable(ds.Tables("project_activity")))
            End If
            If (Not (ds.Tables("project_task")) Is Nothing) Then
                MyBase.Tables.Add(New project_taskDataTable(ds.Tables("project_task")))
            End If
            If (Not (ds.Tables("task_progress")) Is Nothing) Then
                MyBase.Tables.Add(New task_progressDataTable(ds.Tables("task_progress")))
            End If
            If (Not (ds.Tables("invoice")) Is Nothing) Then
                MyBase.Tables.Add(New invoiceDataTable(ds.Tables("invoice")))
            End If
            If (Not (ds.Tables("invoice_detail")) Is Nothing) Then
                MyBase.Tables.Add(New invoice_detailDataTable(ds.Tables("invoice_detail")))
            End If
            If (Not (ds.Tables("app_config")) Is Nothing) Then
                MyBase.Tables.Add(New app_configDataTable(ds.Tables("app_config")))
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
    Public ReadOnly Property icon() As iconDataTable
        Get
            Return Me.tableicon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer() As customerDataTable
        Get
            Return Me.tablecustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property project() As projectDataTable
        Get
            Return Me.tableproject
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rate_type() As rate_typeDataTable
        Get
            Return Me.tablerate_type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property round_time() As round_timeDataTable
        Get
            Return Me.tableround_time
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property project_status() As project_statusDataTable
        Get
            Return Me.tableproject_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property task() As taskDataTable
        Get
            Return Me.tabletask
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property project_activity() As project_activityDataTable
        Get
            Return Me.tableproject_activity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property project_task() As project_taskDataTable
        Get
            Return Me.tableproject_task
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property task_progress() As task_progressDataTable
        Get
            Return Me.tabletask_progress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property invoice() As invoiceDataTable
        Get
            Return Me.tableinvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property invoice_detail() As invoice_detailDataTable
        Get
            Return Me.tableinvoice_detail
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
        Dim cln As dsMain = CType(MyBase.Clone,dsMain)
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
            If (Not (ds.Tables("icon")) Is Nothing) Then
                MyBase.Tables.Add(New iconDataTable(ds.Tables("icon")))
            End If
            If (Not (ds.Tables("customer")) Is Nothing) Then
                MyBase.Tables.Add(New customerDataTable(ds.Tables("customer")))
            End If
            If (Not (ds.Tables("project")) Is Nothing) Then
                MyBase.Tables.Add(New projectDataTable(ds.Tables("project")))
            End If
            If (Not (ds.Tables("rate_type")) Is Nothing) Then
                MyBase.Tables.Add(New rate_typeDataTable(ds.Tables("rate_type")))
            End If
            If (Not (ds.Tables("round_time")) Is Nothing) Then
                MyBase.Tables.Add(New round_timeDataTable(ds.Tables("round_time")))
            End If
            If (Not (ds.Tables("project_status")) Is Nothing) Then
                MyBase.Tables.Add(New project_statusDataTable(ds.Tables("project_status")))
            End If
            If (Not (ds.Tables("task")) Is Nothing) Then
                MyBase.Tables.Add(New taskDataTable(ds.Tables("task")))
            End If
            If (Not (ds.Tables("project_activity")) Is Nothing) Then
                MyBase.Tables.Add(New project_activityDataTable(ds.Tables("project_activity")))
            End If
            If (Not (ds.Tables("project_task")) Is Nothing) Then
                MyBase.Tables.Add(New project_taskDataTable(ds.Tables("project_task")))
            End If
            If (Not (ds.Tables("task_progress")) Is Nothing) Then
                MyBase.Tables.Add(New task_progressDataTable(ds.Tables("task_progress")))
            End If
            If (Not (ds.Tables("invoice")) Is Nothing) Then
                MyBase.Tables.Add(New invoiceDataTable(ds.Tables("invoice")))
            End If
            If (Not (ds.Tables("invoice_detail")) Is Nothing) Then
                MyBase.Tables.Add(New invoice_detailDataTable(ds.Tables("invoice_detail")))
            End If
            If (Not (ds.Tables("app_config")) Is Nothing) Then
                MyBase.Tables.Add(New app_configDataTable(ds.Tables("app_config")))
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
        Me.tableicon = CType(MyBase.Tables("icon"),iconDataTable)
        If (initTable = true) Then
            If (Not (Me.tableicon) Is Nothing) Then
                Me.tableicon.InitVars
            End If
        End If
        Me.tablecustomer = CType(MyBase.Tables("customer"),customerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer) Is Nothing) Then
                Me.tablecustomer.InitVars
            End If
        End If
        Me.tableproject = CType(MyBase.Tables("project"),projectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproject) Is Nothing) Then
                Me.tableproject.InitVars
            End If
        End If
        Me.tablerate_type = CType(MyBase.Tables("rate_type"),rate_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerate_type) Is Nothing) Then
                Me.tablerate_type.InitVars
            End If
        End If
        Me.tableround_time = CType(MyBase.Tables("round_time"),round_timeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableround_time) Is Nothing) Then
                Me.tableround_time.InitVars
            End If
        End If
        Me.tableproject_status = CType(MyBase.Tables("project_status"),project_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproject_status) Is Nothing) Then
                Me.tableproject_status.InitVars
            End If
        End If
        Me.tabletask = CType(MyBase.Tables("task"),taskDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletask) Is Nothing) Then
                Me.tabletask.InitVars
            End If
        End If
        Me.tableproject_activity = CType(MyBase.Tables("project_activity"),project_activityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproject_activity) Is Nothing) Then
                Me.tableproject_activity.InitVars
            End If
        End If
        Me.tableproject_task = CType(MyBase.Tables("project_task"),project_taskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproject_task) Is Nothing) Then
                Me.tableproject_task.InitVars
            End If
        End If
        Me.tabletask_progress = CType(MyBase.Tables("task_progress"),task_progressDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletask_progress) Is Nothing) Then
                Me.tabletask_progress.InitVars
            End If
        End If
        Me.tableinvoice = CType(MyBase.Tables("invoice"),invoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvoice) Is Nothing) Then
                Me.tableinvoice.InitVars
            End If
        End If
        Me.tableinvoice_detail = CType(MyBase.Tables("invoice_detail"),invoice_detailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvoice_detail) Is Nothing) Then
                Me.tableinvoice_detail.InitVars
            End If
        End If
        Me.tableapp_config = CType(MyBase.Tables("app_config"),app_configDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapp_config) Is Nothing) Then
                Me.tableapp_config.InitVars
            End If
        End If
        Me.relationproject_task_project_activity = Me.Relations("project_task_project_activity")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMain"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMain.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("es-AR")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableicon = New iconDataTable()
        MyBase.Tables.Add(Me.tableicon)
        Me.tablecustomer = New customerDataTable()
        MyBase.Tables.Add(Me.tablecustomer)
        Me.tableproject = New projectDataTable()
        MyBase.Tables.Add(Me.tableproject)
        Me.tablerate_type = New rate_typeDataTable()
        MyBase.Tables.Add(Me.tablerate_type)
        Me.tableround_time = New round_timeDataTable()
        MyBase.Tables.Add(Me.tableround_time)
        Me.tableproject_status = New project_statusDataTable()
        MyBase.Tables.Add(Me.tableproject_status)
        Me.tabletask = New taskDataTable()
        MyBase.Tables.Add(Me.tabletask)
        Me.tableproject_activity = New project_activityDataTable()
        MyBase.Tables.Add(Me.tableproject_activity)
        Me.tableproject_task = New project_taskDataTable()
        MyBase.Tables.Add(Me.tableproject_task)
        Me.tabletask_progress = New task_progressDataTable()
        MyBase.Tables.Add(Me.tabletask_progress)
        Me.tableinvoice = New invoiceDataTable()
        MyBase.Tables.Add(Me.tableinvoice)
        Me.tableinvoice_detail = New invoice_detailDataTable()
        MyBase.Tables.Add(Me.tableinvoice_detail)
        Me.tableapp_config = New app_configDataTable()
        MyBase.Tables.Add(Me.tableapp_config)
        Me.relationproject_task_project_activity = New Global.System.Data.DataRelation("project_task_project_activity", New Global.System.Data.DataColumn() {Me.tableproject_task.project_task_idColumn}, New Global.System.Data.DataColumn() {Me.tableproject_activity.project_task_idColumn}, false)
        Me.Relations.Add(Me.relationproject_task_project_activity)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeicon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproject() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerate_type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeround_time() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproject_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetask() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproject_activity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproject_task() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetask_progress() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinvoice_detail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapp_config() As Boolean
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
        Dim ds As dsMain = New dsMain()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub iconRowChangeEventHandler(ByVal sender As Object, ByVal e As iconRowChangeEvent)
    
    Public Delegate Sub customerRowChangeEventHandler(ByVal sender As Object, ByVal e As customerRowChangeEvent)
    
    Public Delegate Sub projectRowChangeEventHandler(ByVal sender As Object, ByVal e As projectRowChangeEvent)
    
    Public Delegate Sub rate_typeRowChangeEventHandler(ByVal sender As Object, ByVal e As rate_typeRowChangeEvent)
    
    Public Delegate Sub round_timeRowChangeEventHandler(ByVal sender As Object, ByVal e As round_timeRowChangeEvent)
    
    Public Delegate Sub project_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As project_statusRowChangeEvent)
    
    Public Delegate Sub taskRowChangeEventHandler(ByVal sender As Object, ByVal e As taskRowChangeEvent)
    
    Public Delegate Sub project_activityRowChangeEventHandler(ByVal sender As Object, ByVal e As project_activityRowChangeEvent)
    
    Public Delegate Sub project_taskRowChangeEventHandler(ByVal sender As Object, ByVal e As project_taskRowChangeEvent)
    
    Public Delegate Sub task_progressRowChangeEventHandler(ByVal sender As Object, ByVal e As task_progressRowChangeEvent)
    
    Public Delegate Sub invoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As invoiceRowChangeEvent)
    
    Public Delegate Sub invoice_detailRowChangeEventHandler(ByVal sender As Object, ByVal e As invoice_detailRowChangeEvent)
    
    Public Delegate Sub app_configRowChangeEventHandler(ByVal sender As Object, ByVal e As app_configRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class iconDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnicon_id As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnicon As Global.System.Data.DataColumn
        
        Private columnis_can_delete As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "icon"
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
        Public ReadOnly Property iconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property is_can_deleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_can_delete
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As iconRow
            Get
                Return CType(Me.Rows(index),iconRow)
            End Get
        End Property
        
        Public Event iconRowChanging As iconRowChangeEventHandler
        
        Public Event iconRowChanged As iconRowChangeEventHandler
        
        Public Event iconRowDeleting As iconRowChangeEventHandler
        
        Public Event iconRowDeleted As iconRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddiconRow(ByVal row As iconRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddiconRow(ByVal name As String, ByVal icon() As Byte, ByVal is_can_delete As Long) As iconRow
            Dim rowiconRow As iconRow = CType(Me.NewRow,iconRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, name, icon, is_can_delete}
            rowiconRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowiconRow)
            Return rowiconRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByicon_id(ByVal icon_id As Long) As iconRow
            Return CType(Me.Rows.Find(New Object() {icon_id}),iconRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As iconDataTable = CType(MyBase.Clone,iconDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New iconDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnicon_id = MyBase.Columns("icon_id")
            Me.columnname = MyBase.Columns("name")
            Me.columnicon = MyBase.Columns("icon")
            Me.columnis_can_delete = MyBase.Columns("is_can_delete")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnicon_id = New Global.System.Data.DataColumn("icon_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon_id)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnicon = New Global.System.Data.DataColumn("icon", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicon)
            Me.columnis_can_delete = New Global.System.Data.DataColumn("is_can_delete", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_can_delete)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnicon_id}, true))
            Me.columnicon_id.AutoIncrement = true
            Me.columnicon_id.AllowDBNull = false
            Me.columnicon_id.Unique = true
            Me.columnname.MaxLength = 2147483647
            Me.columnis_can_delete.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewiconRow() As iconRow
            Return CType(Me.NewRow,iconRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New iconRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(iconRow)
        End Function
    End Class
    
End Class
