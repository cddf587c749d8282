Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Partial Public Class dsMain
    Inherits DataSet
    
    Partial Public Class invoiceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewinvoiceRow() As invoiceRow
            Return CType(Me.NewRow,invoiceRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New invoiceRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(invoiceRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.invoiceRowChangedEvent) Is Nothing) Then
                RaiseEvent invoiceRowChanged(Me, New invoiceRowChangeEvent(CType(e.Row,invoiceRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.invoiceRowChangingEvent) Is Nothing) Then
                RaiseEvent invoiceRowChanging(Me, New invoiceRowChangeEvent(CType(e.Row,invoiceRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.invoiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent invoiceRowDeleted(Me, New invoiceRowChangeEvent(CType(e.Row,invoiceRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.invoiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent invoiceRowDeleting(Me, New invoiceRowChangeEvent(CType(e.Row,invoiceRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveinvoiceRow(ByVal row As invoiceRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As dsMain = New dsMain
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "invoiceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class invoice_detailDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columninvoice_detail_id As DataColumn
        
        Private columninvoice_id As DataColumn
        
        Private columnitem_desc As DataColumn
        
        Private columnqty As DataColumn
        
        Private columnunit_price As DataColumn
        
        Private columnref_project_task_id As DataColumn
        
        Private columnref_from_dt As DataColumn
        
        Private columnref_to_dt As DataColumn
        
        Private columnorder_nr As DataColumn
        
        Private columntotal As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "invoice_detail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_detail_idColumn() As DataColumn
            Get
                Return Me.columninvoice_detail_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_idColumn() As DataColumn
            Get
                Return Me.columninvoice_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item_descColumn() As DataColumn
            Get
                Return Me.columnitem_desc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtyColumn() As DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unit_priceColumn() As DataColumn
            Get
                Return Me.columnunit_price
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ref_project_task_idColumn() As DataColumn
            Get
                Return Me.columnref_project_task_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ref_from_dtColumn() As DataColumn
            Get
                Return Me.columnref_from_dt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ref_to_dtColumn() As DataColumn
            Get
                Return Me.columnref_to_dt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property order_nrColumn() As DataColumn
            Get
                Return Me.columnorder_nr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As invoice_detailRow
            Get
                Return CType(Me.Rows(index),invoice_detailRow)
            End Get
        End Property
        
        Public Event invoice_detailRowChanging As invoice_detailRowChangeEventHandler
        
        Public Event invoice_detailRowChanged As invoice_detailRowChangeEventHandler
        
        Public Event invoice_detailRowDeleting As invoice_detailRowChangeEventHandler
        
        Public Event invoice_detailRowDeleted As invoice_detailRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addinvoice_detailRow(ByVal row As invoice_detailRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addinvoice_detailRow(ByVal invoice_detail_id As Long, ByVal invoice_id As Long, ByVal item_desc As String, ByVal qty As Single, ByVal unit_price As Single, ByVal ref_project_task_id As Long, ByVal ref_from_dt As Date, ByVal ref_to_dt As Date, ByVal order_nr As Long, ByVal total As Decimal) As invoice_detailRow
            Dim rowinvoice_detailRow As invoice_detailRow = CType(Me.NewRow,invoice_detailRow)
            Dim columnValuesArray() As Object = New Object() {invoice_detail_id, invoice_id, item_desc, qty, unit_price, ref_project_task_id, ref_from_dt, ref_to_dt, order_nr, total}
            rowinvoice_detailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowinvoice_detailRow)
            Return rowinvoice_detailRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As invoice_detailDataTable = CType(MyBase.Clone,invoice_detailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New invoice_detailDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columninvoice_detail_id = MyBase.Columns("invoice_detail_id")
            Me.columninvoice_id = MyBase.Columns("invoice_id")
            Me.columnitem_desc = MyBase.Columns("item_desc")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnunit_price = MyBase.Columns("unit_price")
            Me.columnref_project_task_id = MyBase.Columns("ref_project_task_id")
            Me.columnref_from_dt = MyBase.Columns("ref_from_dt")
            Me.columnref_to_dt = MyBase.Columns("ref_to_dt")
            Me.columnorder_nr = MyBase.Columns("order_nr")
            Me.columntotal = MyBase.Columns("total")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columninvoice_detail_id = New DataColumn("invoice_detail_id", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_detail_id)
            Me.columninvoice_id = New DataColumn("invoice_id", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_id)
            Me.columnitem_desc = New DataColumn("item_desc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_desc)
            Me.columnqty = New DataColumn("qty", GetType(Single), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnunit_price = New DataColumn("unit_price", GetType(Single), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_price)
            Me.columnref_project_task_id = New DataColumn("ref_project_task_id", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_project_task_id)
            Me.columnref_from_dt = New DataColumn("ref_from_dt", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_from_dt)
            Me.columnref_to_dt = New DataColumn("ref_to_dt", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_to_dt)
            Me.columnorder_nr = New DataColumn("order_nr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_nr)
            Me.columntotal = New DataColumn("total", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnitem_desc.MaxLength = 2147483647
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newinvoice_detailRow() As invoice_detailRow
            Return CType(Me.NewRow,invoice_detailRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New invoice_detailRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(invoice_detailRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.invoice_detailRowChangedEvent) Is Nothing) Then
                RaiseEvent invoice_detailRowChanged(Me, New invoice_detailRowChangeEvent(CType(e.Row,invoice_detailRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.invoice_detailRowChangingEvent) Is Nothing) Then
                RaiseEvent invoice_detailRowChanging(Me, New invoice_detailRowChangeEvent(CType(e.Row,invoice_detailRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.invoice_detailRowDeletedEvent) Is Nothing) Then
                RaiseEvent invoice_detailRowDeleted(Me, New invoice_detailRowChangeEvent(CType(e.Row,invoice_detailRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.invoice_detailRowDeletingEvent) Is Nothing) Then
                RaiseEvent invoice_detailRowDeleting(Me, New invoice_detailRowChangeEvent(CType(e.Row,invoice_detailRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeinvoice_detailRow(ByVal row As invoice_detailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As dsMain = New dsMain
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "invoice_detailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class app_configDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnconfigId As DataColumn
        
        Private columnlast_backup_dt As DataColumn
        
        Private columninstallation_dt As DataColumn
        
        Private columntimezone As DataColumn
        
        Private columnlast_run_dt As DataColumn
        
        Private columnlast_internet_conn_dt As DataColumn
        
        Private columndbversion As DataColumn
        
        Private columnuser_company As DataColumn
        
        Private columnuser_profession As DataColumn
        
        Private columnuser_name As DataColumn
        
        Private columnuser_address_line1 As DataColumn
        
        Private columnuser_address_line2 As DataColumn
        
        Private columnuser_address_city As DataColumn
        
        Private columnuser_address_zipcode As DataColumn
        
        Private columnuser_address_state_province As DataColumn
        
        Private columnuser_address_country As DataColumn
        
        Private columnlast_invoice_nr As DataColumn
        
        Private columnuser_comp_logo As DataColumn
        
        Private columnuser_phones As DataColumn
        
        Private columnuser_fax As DataColumn
        
        Private columnuser_website As DataColumn
        
        Private columnuser_email As DataColumn
        
        Private columntrans_inv_invoice As DataColumn
        
        Private columntrans_inv_invoice_nr As DataColumn
        
        Private columntrans_inv_invoice_dt As DataColumn
        
        Private columntrans_inv_invoice_po As DataColumn
        
        Private columntrans_inv_invoice_terms As DataColumn
        
        Private columntrans_inv_invoice_items As DataColumn
        
        Private columntrans_inv_invoice_qty As DataColumn
        
        Private columntrans_inv_invoice_unit_price As DataColumn
        
        Private columntrans_inv_invoice_amount As DataColumn
        
        Private columntrans_inv_invoice_subtotal As DataColumn
        
        Private columntrans_inv_invoice_total As DataColumn
        
        Private columntrans_inv_invoice_notes As DataColumn
        
        Private columntrans_inv_invoice_page As DataColumn
        
        Private columntrans_inv_invoice_pageof As DataColumn
        
        Private columntrans_inv_invoice_bill_to As DataColumn
        
        Private columntrans_inv_invoice_days As DataColumn
        
        Private columntrans_inv_invoice_due_receipt As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "app_config"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property configIdColumn() As DataColumn
            Get
                Return Me.columnconfigId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_backup_dtColumn() As DataColumn
            Get
                Return Me.columnlast_backup_dt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property installation_dtColumn() As DataColumn
            Get
                Return Me.columninstallation_dt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property timezoneColumn() As DataColumn
            Get
                Return Me.columntimezone
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_run_dtColumn() As DataColumn
            Get
                Return Me.columnlast_run_dt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_internet_conn_dtColumn() As DataColumn
            Get
                Return Me.columnlast_internet_conn_dt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbversionColumn() As DataColumn
            Get
                Return Me.columndbversion
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_companyColumn() As DataColumn
            Get
                Return Me.columnuser_company
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_professionColumn() As DataColumn
            Get
                Return Me.columnuser_profession
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_nameColumn() As DataColumn
            Get
                Return Me.columnuser_name
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_line1Column() As DataColumn
            Get
                Return Me.columnuser_address_line1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_line2Column() As DataColumn
            Get
                Return Me.columnuser_address_line2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_cityColumn() As DataColumn
            Get
                Return Me.columnuser_address_city
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_zipcodeColumn() As DataColumn
            Get
                Return Me.columnuser_address_zipcode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_state_provinceColumn() As DataColumn
            Get
                Return Me.columnuser_address_state_province
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_countryColumn() As DataColumn
            Get
                Return Me.columnuser_address_country
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_invoice_nrColumn() As DataColumn
            Get
                Return Me.columnlast_invoice_nr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_comp_logoColumn() As DataColumn
            Get
                Return Me.columnuser_comp_logo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_phonesColumn() As DataColumn
            Get
                Return Me.columnuser_phones
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_faxColumn() As DataColumn
            Get
                Return Me.columnuser_fax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_websiteColumn() As DataColumn
            Get
                Return Me.columnuser_website
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_emailColumn() As DataColumn
            Get
                Return Me.columnuser_email
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoiceColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_nrColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_nr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_dtColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_dt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_poColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_po
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_termsColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_terms
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_itemsColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_items
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_qtyColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_qty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_unit_priceColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_unit_price
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_amountColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_amount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_subtotalColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_subtotal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_totalColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_total
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_notesColumn() As DataColumn
            Get
                Return Me.columntrans_inv_invoice_notes
            End Get
        End Property
        
    End Class
    
End Class
