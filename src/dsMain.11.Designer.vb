Option Strict Off
Option Explicit On

Partial Public Class dsMain
    Inherits Global.System.Data.DataSet
    
    Partial Public Class invoice_detailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.qtyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unit_price() As Single
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.unit_priceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_price' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.unit_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ref_project_task_id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.ref_project_task_idColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_project_task_id' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.ref_project_task_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ref_from_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.ref_from_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_from_dt' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.ref_from_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ref_to_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.ref_to_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_to_dt' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.ref_to_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property order_nr() As Long
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.order_nrColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'order_nr' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.order_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_detail.totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'invoice_detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_detail.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_detail_idNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.invoice_detail_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_detail_idNull()
            Me(Me.tableinvoice_detail.invoice_detail_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_idNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.invoice_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_idNull()
            Me(Me.tableinvoice_detail.invoice_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_descNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.item_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_descNull()
            Me(Me.tableinvoice_detail.item_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyNull()
            Me(Me.tableinvoice_detail.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_priceNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.unit_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_priceNull()
            Me(Me.tableinvoice_detail.unit_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isref_project_task_idNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.ref_project_task_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setref_project_task_idNull()
            Me(Me.tableinvoice_detail.ref_project_task_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isref_from_dtNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.ref_from_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setref_from_dtNull()
            Me(Me.tableinvoice_detail.ref_from_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isref_to_dtNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.ref_to_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setref_to_dtNull()
            Me(Me.tableinvoice_detail.ref_to_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorder_nrNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.order_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorder_nrNull()
            Me(Me.tableinvoice_detail.order_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_detail.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableinvoice_detail.totalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class app_configRow
        Inherits Global.System.Data.DataRow
        
        Private tableapp_config As app_configDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapp_config = CType(Me.Table,app_configDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property configId() As Long
            Get
                Return CType(Me(Me.tableapp_config.configIdColumn),Long)
            End Get
            Set
                Me(Me.tableapp_config.configIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_backup_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.last_backup_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'last_backup_dt' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.last_backup_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property installation_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.installation_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'installation_dt' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.installation_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property timezone() As Long
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.timezoneColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timezone' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.timezoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_run_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.last_run_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'last_run_dt' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.last_run_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_internet_conn_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.last_internet_conn_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'last_internet_conn_dt' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.last_internet_conn_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbversion() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.dbversionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbversion' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.dbversionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_company() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_companyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_company' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_companyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_profession() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_professionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_profession' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_professionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_address_line1() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_address_line1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_address_line1' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_address_line1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_address_line2() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_address_line2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_address_line2' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_address_line2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_address_city() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_address_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_address_city' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_address_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_address_zipcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_address_zipcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_address_zipcode' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_address_zipcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_address_state_province() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_address_state_provinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_address_state_province' in table 'app_config' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_address_state_provinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_address_country() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_address_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_address_country' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_address_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_invoice_nr() As Long
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.last_invoice_nrColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'last_invoice_nr' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.last_invoice_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_comp_logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_comp_logoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_comp_logo' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_comp_logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_phones() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_phonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_phones' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_phonesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_fax' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_website() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_website' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.user_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_email' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.user_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_nr' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_dt() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_dtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_dt' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_po() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_poColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_po' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_poColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_termsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_terms' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_items() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_itemsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_items' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_itemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_qty() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_qtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_qty' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_unit_price() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_unit_priceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_unit_price' in table 'app_config' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_unit_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_amount() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_amountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_amount' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trans_inv_invoice_subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableapp_config.trans_inv_invoice_subtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trans_inv_invoice_subtotal' in table 'app_config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapp_config.trans_inv_invoice_subtotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
