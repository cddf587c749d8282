Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnproject_task_id As Global.System.Data.DataColumn
        
        Private columnprojtask_name As Global.System.Data.DataColumn
        
        Private columnTimeSpanSeconds As Global.System.Data.DataColumn
        
        Private columncust_name As Global.System.Data.DataColumn
        
        Private columnproj_name As Global.System.Data.DataColumn
        
        Private columntask_id As Global.System.Data.DataColumn
        
        Private columntask_name As Global.System.Data.DataColumn
        
        Private columncust_id As Global.System.Data.DataColumn
        
        Private columnproject_id As Global.System.Data.DataColumn
        
        Private columnroundedSeconds As Global.System.Data.DataColumn
        
        Private columntaskAmt As Global.System.Data.DataColumn
        
        Private columnround_id As Global.System.Data.DataColumn
        
        Private columnrate_type_name As Global.System.Data.DataColumn
        
        Private columnrate As Global.System.Data.DataColumn
        
        Private columnrate_type_id As Global.System.Data.DataColumn
        
        Private columnaddress_line1 As Global.System.Data.DataColumn
        
        Private columnaddress_line2 As Global.System.Data.DataColumn
        
        Private columnaddress_city As Global.System.Data.DataColumn
        
        Private columnaddress_state_province As Global.System.Data.DataColumn
        
        Private columnaddress_zipcode As Global.System.Data.DataColumn
        
        Private columnaddress_country As Global.System.Data.DataColumn
        
        Private columnday As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Invoice"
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
        Public ReadOnly Property rate_type_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate_type_name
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
        Public ReadOnly Property address_line1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress_line1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property address_line2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress_line2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property address_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property address_state_provinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress_state_province
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property address_zipcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress_zipcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property address_countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress_country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnday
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvoiceRow
            Get
                Return CType(Me.Rows(index),InvoiceRow)
            End Get
        End Property
        
        Public Event InvoiceRowChanging As InvoiceRowChangeEventHandler
        
        Public Event InvoiceRowChanged As InvoiceRowChangeEventHandler
        
        Public Event InvoiceRowDeleting As InvoiceRowChangeEventHandler
        
        Public Event InvoiceRowDeleted As InvoiceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInvoiceRow(ByVal row As InvoiceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInvoiceRow(ByVal projtask_name As String, ByVal TimeSpanSeconds As Object, ByVal cust_name As String, ByVal proj_name As String, ByVal task_name As String, ByVal cust_id As Long, ByVal roundedSeconds As Object, ByVal taskAmt As Object, ByVal round_id As String, ByVal rate_type_name As String, ByVal rate As Single, ByVal rate_type_id As String, ByVal address_line1 As String, ByVal address_line2 As String, ByVal address_city As String, ByVal address_state_province As String, ByVal address_zipcode As String, ByVal address_country As String, ByVal day As Object) As InvoiceRow
            Dim rowInvoiceRow As InvoiceRow = CType(Me.NewRow,InvoiceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, projtask_name, TimeSpanSeconds, cust_name, proj_name, Nothing, task_name, cust_id, Nothing, roundedSeconds, taskAmt, round_id, rate_type_name, rate, rate_type_id, address_line1, address_line2, address_city, address_state_province, address_zipcode, address_country, day}
            rowInvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInvoiceRow)
            Return rowInvoiceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceDataTable = CType(MyBase.Clone,InvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnproject_task_id = MyBase.Columns("project_task_id")
            Me.columnprojtask_name = MyBase.Columns("projtask_name")
            Me.columnTimeSpanSeconds = MyBase.Columns("TimeSpanSeconds")
            Me.columncust_name = MyBase.Columns("cust_name")
            Me.columnproj_name = MyBase.Columns("proj_name")
            Me.columntask_id = MyBase.Columns("task_id")
            Me.columntask_name = MyBase.Columns("task_name")
            Me.columncust_id = MyBase.Columns("cust_id")
            Me.columnproject_id = MyBase.Columns("project_id")
            Me.columnroundedSeconds = MyBase.Columns("roundedSeconds")
            Me.columntaskAmt = MyBase.Columns("taskAmt")
            Me.columnround_id = MyBase.Columns("round_id")
            Me.columnrate_type_name = MyBase.Columns("rate_type_name")
            Me.columnrate = MyBase.Columns("rate")
            Me.columnrate_type_id = MyBase.Columns("rate_type_id")
            Me.columnaddress_line1 = MyBase.Columns("address_line1")
            Me.columnaddress_line2 = MyBase.Columns("address_line2")
            Me.columnaddress_city = MyBase.Columns("address_city")
            Me.columnaddress_state_province = MyBase.Columns("address_state_province")
            Me.columnaddress_zipcode = MyBase.Columns("address_zipcode")
            Me.columnaddress_country = MyBase.Columns("address_country")
            Me.columnday = MyBase.Columns("day")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnproject_task_id = New Global.System.Data.DataColumn("project_task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject_task_id)
            Me.columnprojtask_name = New Global.System.Data.DataColumn("projtask_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprojtask_name)
            Me.columnTimeSpanSeconds = New Global.System.Data.DataColumn("TimeSpanSeconds", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeSpanSeconds)
            Me.columncust_name = New Global.System.Data.DataColumn("cust_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_name)
            Me.columnproj_name = New Global.System.Data.DataColumn("proj_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproj_name)
            Me.columntask_id = New Global.System.Data.DataColumn("task_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_id)
            Me.columntask_name = New Global.System.Data.DataColumn("task_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_name)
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
            Me.columnrate_type_name = New Global.System.Data.DataColumn("rate_type_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_type_name)
            Me.columnrate = New Global.System.Data.DataColumn("rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columnrate_type_id = New Global.System.Data.DataColumn("rate_type_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate_type_id)
            Me.columnaddress_line1 = New Global.System.Data.DataColumn("address_line1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress_line1)
            Me.columnaddress_line2 = New Global.System.Data.DataColumn("address_line2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress_line2)
            Me.columnaddress_city = New Global.System.Data.DataColumn("address_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress_city)
            Me.columnaddress_state_province = New Global.System.Data.DataColumn("address_state_province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress_state_province)
            Me.columnaddress_zipcode = New Global.System.Data.DataColumn("address_zipcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress_zipcode)
            Me.columnaddress_country = New Global.System.Data.DataColumn("address_country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress_country)
            Me.columnday = New Global.System.Data.DataColumn("day", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnday)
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
            Me.columnrate_type_name.MaxLength = 2147483647
            Me.columnrate_type_id.AllowDBNull = false
            Me.columnrate_type_id.MaxLength = 2
            Me.columnaddress_line1.MaxLength = 2147483647
            Me.columnaddress_line2.MaxLength = 2147483647
            Me.columnaddress_city.MaxLength = 2147483647
            Me.columnaddress_state_province.MaxLength = 2147483647
            Me.columnaddress_zipcode.MaxLength = 2147483647
            Me.columnaddress_country.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInvoiceRow() As InvoiceRow
            Return CType(Me.NewRow,InvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvoiceRowChangedEvent) Is Nothing) Then
                RaiseEvent InvoiceRowChanged(Me, New InvoiceRowChangeEvent(CType(e.Row,InvoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvoiceRowChangingEvent) Is Nothing) Then
                RaiseEvent InvoiceRowChanging(Me, New InvoiceRowChangeEvent(CType(e.Row,InvoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvoiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvoiceRowDeleted(Me, New InvoiceRowChangeEvent(CType(e.Row,InvoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvoiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvoiceRowDeleting(Me, New InvoiceRowChangeEvent(CType(e.Row,InvoiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInvoiceRow(ByVal row As InvoiceRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "InvoiceDataTable"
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
    Public Class app_configDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnconfigid As Global.System.Data.DataColumn
        
        Private columnlast_backup_dt As Global.System.Data.DataColumn
        
        Private columninstallation_dt As Global.System.Data.DataColumn
        
        Private columntimezone As Global.System.Data.DataColumn
        
        Private columnlast_run_dt As Global.System.Data.DataColumn
        
        Private columnlast_internet_conn_dt As Global.System.Data.DataColumn
        
        Private columndbversion As Global.System.Data.DataColumn
        
        Private columnuser_company As Global.System.Data.DataColumn
        
        Private columnuser_profession As Global.System.Data.DataColumn
        
        Private columnuser_name As Global.System.Data.DataColumn
        
        Private columnuser_address_line1 As Global.System.Data.DataColumn
        
        Private columnuser_address_line2 As Global.System.Data.DataColumn
        
        Private columnuser_address_zipcode As Global.System.Data.DataColumn
        
        Private columnuser_address_state_province As Global.System.Data.DataColumn
        
        Private columnuser_address_country As Global.System.Data.DataColumn
        
        Private columnlast_invoice_nr As Global.System.Data.DataColumn
        
        Private columnuser_address_city As Global.System.Data.DataColumn
        
        Private columnuser_comp_logo As Global.System.Data.DataColumn
        
        Private columnuser_phones As Global.System.Data.DataColumn
        
        Private columnuser_fax As Global.System.Data.DataColumn
        
        Private columnuser_website As Global.System.Data.DataColumn
        
        Private columnuser_email As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "app_config"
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
        Public ReadOnly Property configidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconfigid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_backup_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_backup_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property installation_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninstallation_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property timezoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimezone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_run_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_run_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_internet_conn_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_internet_conn_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbversion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_companyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_company
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_professionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_profession
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_line1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_address_line1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_line2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_address_line2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_zipcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_address_zipcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_state_provinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_address_state_province
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_address_country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_invoice_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_invoice_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_address_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_address_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_comp_logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_comp_logo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_phonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_phones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_websiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_website
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_email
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
        Public Overloads Function Addapp_configRow(ByVal last_backup_dt As Date, ByVal installation_dt As Date, ByVal timezone As Long, ByVal last_run_dt As Date, ByVal last_internet_conn_dt As Date, ByVal dbversion As String, ByVal user_company As String, ByVal user_profession As String, ByVal user_name As String, ByVal user_address_line1 As String, ByVal user_address_line2 As String, ByVal user_address_zipcode As String, ByVal user_address_state_province As String, ByVal user_address_country As String, ByVal last_invoice_nr As Long, ByVal user_address_city As String, ByVal user_comp_logo() As Byte, ByVal user_phones As String, ByVal user_fax As String, ByVal user_website As String, ByVal user_email As String) As app_configRow
            Dim rowapp_configRow As app_configRow = CType(Me.NewRow,app_configRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, last_backup_dt, installation_dt, timezone, last_run_dt, last_internet_conn_dt, dbversion, user_company, user_profession, user_name, user_address_line1, user_address_line2, user_address_zipcode, user_address_state_province, user_address_country, last_invoice_nr, user_address_city, user_comp_logo, user_phones, user_fax, user_website, user_email}
            rowapp_configRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowapp_configRow)
            Return rowapp_configRow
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
            Me.columnconfigid = MyBase.Columns("configid")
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
            Me.columnuser_address_zipcode = MyBase.Columns("user_address_zipcode")
            Me.columnuser_address_state_province = MyBase.Columns("user_address_state_province")
            Me.columnuser_address_country = MyBase.Columns("user_address_country")
            Me.columnlast_invoice_nr = MyBase.Columns("last_invoice_nr")
            Me.columnuser_address_city = MyBase.Columns("user_address_city")
            Me.columnuser_comp_logo = MyBase.Columns("user_comp_logo")
            Me.columnuser_phones = MyBase.Columns("user_phones")
            Me.columnuser_fax = MyBase.Columns("user_fax")
            Me.columnuser_website = MyBase.Columns("user_website")
            Me.columnuser_email = MyBase.Columns("user_email")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnconfigid = New Global.System.Data.DataColumn("configid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconfigid)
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
            Me.columnuser_address_zipcode = New Global.System.Data.DataColumn("user_address_zipcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_zipcode)
            Me.columnuser_address_state_province = New Global.System.Data.DataColumn("user_address_state_province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_state_province)
            Me.columnuser_address_country = New Global.System.Data.DataColumn("user_address_country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_country)
            Me.columnlast_invoice_nr = New Global.System.Data.DataColumn("last_invoice_nr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_invoice_nr)
            Me.columnuser_address_city = New Global.System.Data.DataColumn("user_address_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_address_city)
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
            Me.columnconfigid.AutoIncrement = true
            Me.columnconfigid.AllowDBNull = false
            Me.columndbversion.MaxLength = 50
            Me.columnuser_company.MaxLength = 2147483647
            Me.columnuser_profession.MaxLength = 2147483647
            Me.columnuser_name.MaxLength = 2147483647
            Me.columnuser_address_line1.MaxLength = 2147483647
            Me.columnuser_address_line2.MaxLength = 2147483647
            Me.columnuser_address_zipcode.MaxLength = 2147483647
            Me.columnuser_address_state_province.MaxLength = 2147483647
            Me.columnuser_address_country.MaxLength = 2147483647
            Me.columnuser_address_city.MaxLength = 2147483647
            Me.columnuser_phones.MaxLength = 2147483647
            Me.columnuser_fax.MaxLength = 2147483647
            Me.columnuser_website.MaxLength = 2147483647
            Me.columnuser_email.MaxLength = 2147483647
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
            If (Not (Me.app_configRowChangedEvent) Is Nothing) Then
                RaiseEvent app_configRowChanged(Me, New app_configRowChangeEvent(CType(e.Row,app_configRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.app_configRowChangingEvent) Is Nothing) Then
                RaiseEvent app_configRowChanging(Me, New app_configRowChangeEvent(CType(e.Row,app_configRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.app_configRowDeletedEvent) Is Nothing) Then
                RaiseEvent app_configRowDeleted(Me, New app_configRowChangeEvent(CType(e.Row,app_configRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.app_configRowDeletingEvent) Is Nothing) Then
                RaiseEvent app_configRowDeleting(Me, New app_configRowChangeEvent(CType(e.Row,app_configRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeapp_configRow(ByVal row As app_configRow)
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
            attribute2.FixedValue = "app_configDataTable"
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
    Partial Public Class TimeSpentByCustAndStatus_bkpDataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TimeSpentByCustAndStatus_bkp"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TimeSpentByCustAndStatus_bkpRow
            Get
                Return CType(Me.Rows(index),TimeSpentByCustAndStatus_bkpRow)
            End Get
        End Property
        
    End Class
    
End Class
