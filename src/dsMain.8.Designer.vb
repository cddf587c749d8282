Option Strict Off
Option Explicit On

Partial Public Class dsMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class app_configDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_pageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrans_inv_invoice_page
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_pageofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrans_inv_invoice_pageof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_bill_toColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrans_inv_invoice_bill_to
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrans_inv_invoice_days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trans_inv_invoice_due_receiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrans_inv_invoice_due_receipt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As app_configRow
            Get
                Return CType(Me.Rows(index),app_configRow)
            End Get
        End Property
        
        Public Event app_configRowChanging As app_configRowChangeEventHandler
        
        Public Event app_configRowChanged As app_configRowChangeEventHandler
        
        Public Event app_configRowDeleting As app_configRowChangeEventHandler
        
        Public Event app_configRowDeleted As app_configRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addapp_configRow(ByVal row As app_configRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addapp_configRow( _
                    ByVal configId As Long,  _
                    ByVal last_backup_dt As Date,  _
                    ByVal installation_dt As Date,  _
                    ByVal timezone As Long,  _
                    ByVal last_run_dt As Date,  _
                    ByVal last_internet_conn_dt As Date,  _
                    ByVal dbversion As String,  _
                    ByVal user_company As String,  _
                    ByVal user_profession As String,  _
                    ByVal user_name As String,  _
                    ByVal user_address_line1 As String,  _
                    ByVal user_address_line2 As String,  _
                    ByVal user_address_city As String,  _
                    ByVal user_address_zipcode As String,  _
                    ByVal user_address_state_province As String,  _
                    ByVal user_address_country As String,  _
                    ByVal last_invoice_nr As Long,  _
                    ByVal user_comp_logo() As Byte,  _
                    ByVal user_phones As String,  _
                    ByVal user_fax As String,  _
                    ByVal user_website As String,  _
                    ByVal user_email As String,  _
                    ByVal trans_inv_invoice As String,  _
                    ByVal trans_inv_invoice_nr As String,  _
                    ByVal trans_inv_invoice_dt As String,  _
                    ByVal trans_inv_invoice_po As String,  _
                    ByVal trans_inv_invoice_terms As String,  _
                    ByVal trans_inv_invoice_items As String,  _
                    ByVal trans_inv_invoice_qty As String,  _
                    ByVal trans_inv_invoice_unit_price As String,  _
                    ByVal trans_inv_invoice_amount As String,  _
                    ByVal trans_inv_invoice_subtotal As String,  _
                    ByVal trans_inv_invoice_total As String,  _
                    ByVal trans_inv_invoice_notes As String,  _
                    ByVal trans_inv_invoice_page As String,  _
                    ByVal trans_inv_invoice_pageof As String,  _
                    ByVal trans_inv_invoice_bill_to As String,  _
                    ByVal trans_inv_invoice_days As String,  _
                    ByVal trans_inv_invoice_due_receipt As String) As app_configRow
            Dim rowapp_configRow As app_configRow = CType(Me.NewRow,app_configRow)
            Dim columnValuesArray() As Object = New Object() {configId, last_backup_dt, installation_dt, timezone, last_run_dt, last_internet_conn_dt, dbversion, user_company, user_profession, user_name, user_address_line1, user_address_line2, user_address_city, user_address_zipcode, user_address_state_province, user_address_country, last_invoice_nr, user_comp_logo, user_phones, user_fax, user_website, user_email, trans_inv_invoice, trans_inv_invoice_nr, trans_inv_invoice_dt, trans_inv_invoice_po, trans_inv_invoice_terms, trans_inv_invoice_items, trans_inv_invoice_qty, trans_inv_invoice_unit_price, trans_inv_invoice_amount, trans_inv_invoice_subtotal, trans_inv_invoice_total, trans_inv_invoice_notes, trans_inv_invoice_page, trans_inv_invoice_pageof, trans_inv_invoice_bill_to, trans_inv_invoice_days, trans_inv_invoice_due_receipt}
            rowapp_configRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowapp_configRow)
            Return rowapp_configRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByconfigId(ByVal configId As Long) As app_configRow
            Return CType(Me.Rows.Find(New Object() {configId}),app_configRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As app_configDataTable = CType(MyBase.Clone,app_configDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New app_configDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnconfigId = MyBase.Columns("configId")
            Me.columnlast_backup_dt = MyBase.Columns("last_backup_dt")
            Me.columninstallation_dt = MyBase.Columns("installation_dt")
            Me.columntimezone = MyBase.Columns("timezone")
            Me.columnlast_run_dt = MyBase.Columns("last_run_dt")
            Me.columnlast_internet_conn_dt = MyBase.Columns("last_internet_conn_dt")
            Me.columndbversion = MyBase.Columns("dbversion")
            Me.columnuser_company = MyBase.Columns("user_company")
            Me.columnuser_profession = MyBase.Columns("user_profession")
            Me.columnuser_name = MyBase.Columns("user_name")
            Me.columnuser_address_line1 = MyBase.Columns("user_address_line1")
            Me.columnuser_address_line2 = MyBase.Columns("user_address_line2")
            Me.columnuser_address_city = MyBase.Columns("user_address_city")
            Me.columnuser_address_zipcode = MyBase.Columns("user_address_zipcode")
            Me.columnuser_address_state_province = MyBase.Columns("user_address_state_province")
            Me.columnuser_address_country = MyBase.Columns("user_address_country")
            Me.columnlast_invoice_nr = MyBase.Columns("last_invoice_nr")
            Me.columnuser_comp_logo = MyBase.Columns("user_comp_logo")
            Me.columnuser_phones = MyBase.Columns("user_phones")
            Me.columnuser_fax = MyBase.Columns("user_fax")
            Me.columnuser_website = MyBase.Columns("user_website")
            Me.columnuser_email = MyBase.Columns("user_email")
            Me.columntrans_inv_invoice = MyBase.Columns("trans_inv_invoice")
            Me.columntrans_inv_invoice_nr = MyBase.Columns("trans_inv_invoice_nr")
            Me.columntrans_inv_invoice_dt = MyBase.Columns("trans_inv_invoice_dt")
            Me.columntrans_inv_invoice_po = MyBase.Columns("trans_inv_invoice_po")
            Me.columntrans_inv_invoice_terms = MyBase.Columns("trans_inv_invoice_terms")
            Me.columntrans_inv_invoice_items = MyBase.Columns("trans_inv_invoice_items")
            Me.columntrans_inv_invoice_qty = MyBase.Columns("trans_inv_invoice_qty")
            Me.columntrans_inv_invoice_unit_price = MyBase.Columns("trans_inv_invoice_unit_price")
            Me.columntrans_inv_invoice_amount = MyBase.Columns("trans_inv_invoice_amount")
            Me.columntrans_inv_invoice_subtotal = MyBase.Columns("trans_inv_invoice_subtotal")
            Me.columntrans_inv_invoice_total = MyBase.Columns("trans_inv_invoice_total")
            Me.columntrans_inv_invoice_notes = MyBase.Columns("trans_inv_invoice_notes")
            Me.columntrans_inv_invoice_page = MyBase.Columns("trans_inv_invoice_page")
            Me.columntrans_inv_invoice_pageof = MyBase.Columns("trans_inv_invoice_pageof")
            Me.columntrans_inv_invoice_bill_to = MyBase.Columns("trans_inv_invoice_bill_to")
            Me.columntrans_inv_invoice_days = MyBase.Columns("trans_inv_invoice_days")
            Me.columntrans_inv_invoice_due_receipt = MyBase.Columns("trans_inv_invoice_due_receipt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnconfigId = New Global.System.Data.DataColumn("configId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconfigId)
            Me.columnlast_backup_dt = New Global.System.Data.DataColumn("last_backup_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_backup_dt)
            Me.columninstallation_dt = New Global.System.Data.DataColumn("installation_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninstallation_dt)
            Me.columntimezone = New Global.System.Data.DataColumn("timezone", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimezone)
            Me.columnlast_run_dt = New Global.System.Data.DataColumn("last_run_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_run_dt)
            Me.columnlast_internet_conn_dt = New Global.System.Data.DataColumn("last_internet_conn_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_internet_conn_dt)
            Me.columndbversion = New Global.System.Data.DataColumn("dbversion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbversion)
            Me.columnuser_company = New Global.System.Data.DataColumn("user_company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_company)
            Me.columnuser_profession = New Global.System.Data.DataColumn("user_profession", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_profession)
            Me.columnuser_name = New Global.System.Data.DataColumn("user_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_name)
            Me.columnuser_address_line1 = New Global.System.Data.DataColumn("user_address_line1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_line1)
            Me.columnuser_address_line2 = New Global.System.Data.DataColumn("user_address_line2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_line2)
            Me.columnuser_address_city = New Global.System.Data.DataColumn("user_address_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_city)
            Me.columnuser_address_zipcode = New Global.System.Data.DataColumn("user_address_zipcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_zipcode)
            Me.columnuser_address_state_province = New Global.System.Data.DataColumn("user_address_state_province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_state_province)
            Me.columnuser_address_country = New Global.System.Data.DataColumn("user_address_country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_country)
            Me.columnlast_invoice_nr = New Global.System.Data.DataColumn("last_invoice_nr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_invoice_nr)
            Me.columnuser_comp_logo = New Global.System.Data.DataColumn("user_comp_logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_comp_logo)
            Me.columnuser_phones = New Global.System.Data.DataColumn("user_phones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_phones)
            Me.columnuser_fax = New Global.System.Data.DataColumn("user_fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_fax)
            Me.columnuser_website = New Global.System.Data.DataColumn("user_website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_website)
            Me.columnuser_email = New Global.System.Data.DataColumn("user_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_email)
            Me.columntrans_inv_invoice = New Global.System.Data.DataColumn("trans_inv_invoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice)
            Me.columntrans_inv_invoice_nr = New Global.System.Data.DataColumn("trans_inv_invoice_nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_nr)
            Me.columntrans_inv_invoice_dt = New Global.System.Data.DataColumn("trans_inv_invoice_dt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_dt)
            Me.columntrans_inv_invoice_po = New Global.System.Data.DataColumn("trans_inv_invoice_po", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_po)
            Me.columntrans_inv_invoice_terms = New Global.System.Data.DataColumn("trans_inv_invoice_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_terms)
            Me.columntrans_inv_invoice_items = New Global.System.Data.DataColumn("trans_inv_invoice_items", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_items)
            Me.columntrans_inv_invoice_qty = New Global.System.Data.DataColumn("trans_inv_invoice_qty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_qty)
            Me.columntrans_inv_invoice_unit_price = New Global.System.Data.DataColumn("trans_inv_invoice_unit_price", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_unit_price)
            Me.columntrans_inv_invoice_amount = New Global.System.Data.DataColumn("trans_inv_invoice_amount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_amount)
            Me.columntrans_inv_invoice_subtotal = New Global.System.Data.DataColumn("trans_inv_invoice_subtotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_subtotal)
            Me.columntrans_inv_invoice_total = New Global.System.Data.DataColumn("trans_inv_invoice_total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_total)
            Me.columntrans_inv_invoice_notes = New Global.System.Data.DataColumn("trans_inv_invoice_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_notes)
            Me.columntrans_inv_invoice_page = New Global.System.Data.DataColumn("trans_inv_invoice_page", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_page)
            Me.columntrans_inv_invoice_pageof = New Global.System.Data.DataColumn("trans_inv_invoice_pageof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_pageof)
            Me.columntrans_inv_invoice_bill_to = New Global.System.Data.DataColumn("trans_inv_invoice_bill_to", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_bill_to)
            Me.columntrans_inv_invoice_days = New Global.System.Data.DataColumn("trans_inv_invoice_days", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_days)
            Me.columntrans_inv_invoice_due_receipt = New Global.System.Data.DataColumn("trans_inv_invoice_due_receipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_inv_invoice_due_receipt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnconfigId}, true))
            Me.columnconfigId.AllowDBNull = false
            Me.columnconfigId.Unique = true
            Me.columndbversion.MaxLength = 50
            Me.columnuser_company.MaxLength = 2147483647
            Me.columnuser_profession.MaxLength = 2147483647
            Me.columnuser_name.MaxLength = 2147483647
            Me.columnuser_address_line1.MaxLength = 2147483647
            Me.columnuser_address_line2.MaxLength = 2147483647
            Me.columnuser_address_city.MaxLength = 2147483647
            Me.columnuser_address_zipcode.MaxLength = 2147483647
            Me.columnuser_address_state_province.MaxLength = 2147483647
            Me.columnuser_address_country.MaxLength = 2147483647
            Me.columnuser_phones.MaxLength = 2147483647
            Me.columnuser_fax.MaxLength = 2147483647
            Me.columnuser_website.MaxLength = 2147483647
            Me.columnuser_email.MaxLength = 2147483647
            Me.columntrans_inv_invoice.MaxLength = 2147483647
            Me.columntrans_inv_invoice_nr.MaxLength = 2147483647
            Me.columntrans_inv_invoice_dt.MaxLength = 2147483647
            Me.columntrans_inv_invoice_po.MaxLength = 2147483647
            Me.columntrans_inv_invoice_terms.MaxLength = 2147483647
            Me.columntrans_inv_invoice_items.MaxLength = 2147483647
            Me.columntrans_inv_invoice_qty.MaxLength = 2147483647
            Me.columntrans_inv_invoice_unit_price.MaxLength = 2147483647
            Me.columntrans_inv_invoice_amount.MaxLength = 2147483647
            Me.columntrans_inv_invoice_subtotal.MaxLength = 2147483647
            Me.columntrans_inv_invoice_total.MaxLength = 2147483647
            Me.columntrans_inv_invoice_notes.MaxLength = 2147483647
            Me.columntrans_inv_invoice_page.MaxLength = 2147483647
            Me.columntrans_inv_invoice_pageof.MaxLength = 2147483647
            Me.columntrans_inv_invoice_bill_to.MaxLength = 2147483647
            Me.columntrans_inv_invoice_days.MaxLength = 2147483647
            Me.columntrans_inv_invoice_due_receipt.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newapp_configRow() As app_configRow
            Return CType(Me.NewRow,app_configRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New app_configRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(app_configRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent app_configRowChanged(Me, New app_configRowChangeEvent(CType(e.Row,app_configRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent app_configRowChanging(Me, New app_configRowChangeEvent(CType(e.Row,app_configRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent app_configRowDeleted(Me, New app_configRowChangeEvent(CType(e.Row,app_configRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent app_configRowDeleting(Me, New app_configRowChangeEvent(CType(e.Row,app_configRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeapp_configRow(ByVal row As app_configRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsMain = New dsMain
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
            attribute2.FixedValue = "app_configDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class iconRow
        Inherits Global.System.Data.DataRow
        
        Private tableicon As iconDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableicon = CType(Me.Table,iconDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icon_id() As Long
            Get
                Return CType(Me(Me.tableicon.icon_idColumn),Long)
            End Get
            Set
                Me(Me.tableicon.icon_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tableicon.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'icon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicon.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icon() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableicon.iconColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icon' in table 'icon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableicon.iconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_can_delete() As Long
            Get
                Return CType(Me(Me.tableicon.is_can_deleteColumn),Long)
            End Get
            Set
                Me(Me.tableicon.is_can_deleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableicon.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tableicon.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiconNull() As Boolean
            Return Me.IsNull(Me.tableicon.iconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticonNull()
            Me(Me.tableicon.iconColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class customerRow
        Inherits Global.System.Data.DataRow
        
        Private tablecustomer As customerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecustomer = CType(Me.Table,customerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As Long
            Get
                Return CType(Me(Me.tablecustomer.cust_idColumn),Long)
            End Get
            Set
                Me(Me.tablecustomer.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Return CType(Me(Me.tablecustomer.nameColumn),String)
            End Get
            Set
                Me(Me.tablecustomer.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [desc]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address_line1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecustomer.address_line1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address_line1' in table 'customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecustomer.address_line1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
