Option Strict Off
Option Explicit On

Partial Public Class dsMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class project_taskDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(project_taskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.project_taskRowChangedEvent) Is Nothing) Then
                RaiseEvent project_taskRowChanged(Me, New project_taskRowChangeEvent(CType(e.Row,project_taskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.project_taskRowChangingEvent) Is Nothing) Then
                RaiseEvent project_taskRowChanging(Me, New project_taskRowChangeEvent(CType(e.Row,project_taskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.project_taskRowDeletedEvent) Is Nothing) Then
                RaiseEvent project_taskRowDeleted(Me, New project_taskRowChangeEvent(CType(e.Row,project_taskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.project_taskRowDeletingEvent) Is Nothing) Then
                RaiseEvent project_taskRowDeleting(Me, New project_taskRowChangeEvent(CType(e.Row,project_taskRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeproject_taskRow(ByVal row As project_taskRow)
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
            attribute2.FixedValue = "project_taskDataTable"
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
    Public Class task_progressDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntp_id As Global.System.Data.DataColumn
        
        Private columntp_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "task_progress"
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
        Public ReadOnly Property tp_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntp_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tp_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntp_name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As task_progressRow
            Get
                Return CType(Me.Rows(index),task_progressRow)
            End Get
        End Property
        
        Public Event task_progressRowChanging As task_progressRowChangeEventHandler
        
        Public Event task_progressRowChanged As task_progressRowChangeEventHandler
        
        Public Event task_progressRowDeleting As task_progressRowChangeEventHandler
        
        Public Event task_progressRowDeleted As task_progressRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtask_progressRow(ByVal row As task_progressRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtask_progressRow(ByVal tp_id As Object, ByVal tp_name As Object) As task_progressRow
            Dim rowtask_progressRow As task_progressRow = CType(Me.NewRow,task_progressRow)
            Dim columnValuesArray() As Object = New Object() {tp_id, tp_name}
            rowtask_progressRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtask_progressRow)
            Return rowtask_progressRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As task_progressDataTable = CType(MyBase.Clone,task_progressDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New task_progressDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntp_id = MyBase.Columns("tp_id")
            Me.columntp_name = MyBase.Columns("tp_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntp_id = New Global.System.Data.DataColumn("tp_id", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntp_id)
            Me.columntp_name = New Global.System.Data.DataColumn("tp_name", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntp_name)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtask_progressRow() As task_progressRow
            Return CType(Me.NewRow,task_progressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New task_progressRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(task_progressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.task_progressRowChangedEvent) Is Nothing) Then
                RaiseEvent task_progressRowChanged(Me, New task_progressRowChangeEvent(CType(e.Row,task_progressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.task_progressRowChangingEvent) Is Nothing) Then
                RaiseEvent task_progressRowChanging(Me, New task_progressRowChangeEvent(CType(e.Row,task_progressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.task_progressRowDeletedEvent) Is Nothing) Then
                RaiseEvent task_progressRowDeleted(Me, New task_progressRowChangeEvent(CType(e.Row,task_progressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.task_progressRowDeletingEvent) Is Nothing) Then
                RaiseEvent task_progressRowDeleting(Me, New task_progressRowChangeEvent(CType(e.Row,task_progressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetask_progressRow(ByVal row As task_progressRow)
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
            attribute2.FixedValue = "task_progressDataTable"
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
    Partial Public Class invoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columninvoice_id As Global.System.Data.DataColumn
        
        Private columncust_id As Global.System.Data.DataColumn
        
        Private columninvoice_nr As Global.System.Data.DataColumn
        
        Private columninvoice_dt As Global.System.Data.DataColumn
        
        Private columndue_dt As Global.System.Data.DataColumn
        
        Private columnpurchase_order As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columnis_show_tax1 As Global.System.Data.DataColumn
        
        Private columntax1_name As Global.System.Data.DataColumn
        
        Private columntax1_perc As Global.System.Data.DataColumn
        
        Private columnis_show_tax2 As Global.System.Data.DataColumn
        
        Private columntax2_name As Global.System.Data.DataColumn
        
        Private columntax2_perc As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnis_paid As Global.System.Data.DataColumn
        
        Private columntotalNoTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "invoice"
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
        Public ReadOnly Property invoice_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property due_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndue_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purchase_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurchase_order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property is_show_tax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_show_tax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tax1_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntax1_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tax1_percColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntax1_perc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property is_show_tax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_show_tax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tax2_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntax2_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tax2_percColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntax2_perc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property is_paidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_paid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalNoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalNoTax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As invoiceRow
            Get
                Return CType(Me.Rows(index),invoiceRow)
            End Get
        End Property
        
        Public Event invoiceRowChanging As invoiceRowChangeEventHandler
        
        Public Event invoiceRowChanged As invoiceRowChangeEventHandler
        
        Public Event invoiceRowDeleting As invoiceRowChangeEventHandler
        
        Public Event invoiceRowDeleted As invoiceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddinvoiceRow(ByVal row As invoiceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddinvoiceRow(ByVal cust_id As Long, ByVal invoice_nr As String, ByVal invoice_dt As Date, ByVal due_dt As Date, ByVal purchase_order As String, ByVal notes As String, ByVal is_show_tax1 As Boolean, ByVal tax1_name As String, ByVal tax1_perc As Single, ByVal is_show_tax2 As Boolean, ByVal tax2_name As String, ByVal tax2_perc As Single, ByVal total As Double, ByVal is_paid As Boolean, ByVal totalNoTax As Double) As invoiceRow
            Dim rowinvoiceRow As invoiceRow = CType(Me.NewRow,invoiceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cust_id, invoice_nr, invoice_dt, due_dt, purchase_order, notes, is_show_tax1, tax1_name, tax1_perc, is_show_tax2, tax2_name, tax2_perc, total, is_paid, totalNoTax}
            rowinvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowinvoiceRow)
            Return rowinvoiceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByinvoice_id(ByVal invoice_id As Long) As invoiceRow
            Return CType(Me.Rows.Find(New Object() {invoice_id}),invoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As invoiceDataTable = CType(MyBase.Clone,invoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New invoiceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columninvoice_id = MyBase.Columns("invoice_id")
            Me.columncust_id = MyBase.Columns("cust_id")
            Me.columninvoice_nr = MyBase.Columns("invoice_nr")
            Me.columninvoice_dt = MyBase.Columns("invoice_dt")
            Me.columndue_dt = MyBase.Columns("due_dt")
            Me.columnpurchase_order = MyBase.Columns("purchase_order")
            Me.columnnotes = MyBase.Columns("notes")
            Me.columnis_show_tax1 = MyBase.Columns("is_show_tax1")
            Me.columntax1_name = MyBase.Columns("tax1_name")
            Me.columntax1_perc = MyBase.Columns("tax1_perc")
            Me.columnis_show_tax2 = MyBase.Columns("is_show_tax2")
            Me.columntax2_name = MyBase.Columns("tax2_name")
            Me.columntax2_perc = MyBase.Columns("tax2_perc")
            Me.columntotal = MyBase.Columns("total")
            Me.columnis_paid = MyBase.Columns("is_paid")
            Me.columntotalNoTax = MyBase.Columns("totalNoTax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columninvoice_id = New Global.System.Data.DataColumn("invoice_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_id)
            Me.columncust_id = New Global.System.Data.DataColumn("cust_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_id)
            Me.columninvoice_nr = New Global.System.Data.DataColumn("invoice_nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_nr)
            Me.columninvoice_dt = New Global.System.Data.DataColumn("invoice_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_dt)
            Me.columndue_dt = New Global.System.Data.DataColumn("due_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndue_dt)
            Me.columnpurchase_order = New Global.System.Data.DataColumn("purchase_order", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchase_order)
            Me.columnnotes = New Global.System.Data.DataColumn("notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotes)
            Me.columnis_show_tax1 = New Global.System.Data.DataColumn("is_show_tax1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_show_tax1)
            Me.columntax1_name = New Global.System.Data.DataColumn("tax1_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax1_name)
            Me.columntax1_perc = New Global.System.Data.DataColumn("tax1_perc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax1_perc)
            Me.columnis_show_tax2 = New Global.System.Data.DataColumn("is_show_tax2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_show_tax2)
            Me.columntax2_name = New Global.System.Data.DataColumn("tax2_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax2_name)
            Me.columntax2_perc = New Global.System.Data.DataColumn("tax2_perc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax2_perc)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnis_paid = New Global.System.Data.DataColumn("is_paid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_paid)
            Me.columntotalNoTax = New Global.System.Data.DataColumn("totalNoTax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalNoTax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninvoice_id}, true))
            Me.columninvoice_id.AutoIncrement = true
            Me.columninvoice_id.AllowDBNull = false
            Me.columninvoice_id.Unique = true
            Me.columncust_id.AllowDBNull = false
            Me.columninvoice_nr.AllowDBNull = false
            Me.columninvoice_nr.MaxLength = 30
            Me.columninvoice_dt.AllowDBNull = false
            Me.columndue_dt.AllowDBNull = false
            Me.columnpurchase_order.MaxLength = 30
            Me.columnnotes.MaxLength = 2147483647
            Me.columntax1_name.MaxLength = 30
            Me.columntax2_name.MaxLength = 30
            Me.columnis_paid.DefaultValue = false
            Me.columntotalNoTax.ReadOnly = true
        End Sub
        
    End Class
    
End Class
