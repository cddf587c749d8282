Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address_state_province() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.address_state_provinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address_state_province' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.address_state_provinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address_zipcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.address_zipcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address_zipcode' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.address_zipcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address_country() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.address_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address_country' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.address_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property day() As Object
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.dayColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'day' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeSpanSecondsNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.TimeSpanSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeSpanSecondsNull()
            Me(Me.tableInvoice.TimeSpanSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isproj_nameNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.proj_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setproj_nameNull()
            Me(Me.tableInvoice.proj_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsroundedSecondsNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.roundedSecondsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetroundedSecondsNull()
            Me(Me.tableInvoice.roundedSecondsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskAmtNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.taskAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskAmtNull()
            Me(Me.tableInvoice.taskAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Israte_type_nameNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.rate_type_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrate_type_nameNull()
            Me(Me.tableInvoice.rate_type_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateNull()
            Me(Me.tableInvoice.rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress_line1Null() As Boolean
            Return Me.IsNull(Me.tableInvoice.address_line1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress_line1Null()
            Me(Me.tableInvoice.address_line1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress_line2Null() As Boolean
            Return Me.IsNull(Me.tableInvoice.address_line2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress_line2Null()
            Me(Me.tableInvoice.address_line2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress_cityNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.address_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress_cityNull()
            Me(Me.tableInvoice.address_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress_state_provinceNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.address_state_provinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress_state_provinceNull()
            Me(Me.tableInvoice.address_state_provinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress_zipcodeNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.address_zipcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress_zipcodeNull()
            Me(Me.tableInvoice.address_zipcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddress_countryNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.address_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddress_countryNull()
            Me(Me.tableInvoice.address_countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdayNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.dayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdayNull()
            Me(Me.tableInvoice.dayColumn) = Global.System.Convert.DBNull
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
        Public Property configid() As Long
            Get
                Return CType(Me(Me.tableapp_config.configidColumn),Long)
            End Get
            Set
                Me(Me.tableapp_config.configidColumn) = value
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_address_state_province' in table 'app_config' is DBNull.", e)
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
        Public Function Islast_backup_dtNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.last_backup_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlast_backup_dtNull()
            Me(Me.tableapp_config.last_backup_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinstallation_dtNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.installation_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinstallation_dtNull()
            Me(Me.tableapp_config.installation_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimezoneNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.timezoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimezoneNull()
            Me(Me.tableapp_config.timezoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islast_run_dtNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.last_run_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlast_run_dtNull()
            Me(Me.tableapp_config.last_run_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islast_internet_conn_dtNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.last_internet_conn_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlast_internet_conn_dtNull()
            Me(Me.tableapp_config.last_internet_conn_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbversionNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.dbversionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbversionNull()
            Me(Me.tableapp_config.dbversionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_companyNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_companyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_companyNull()
            Me(Me.tableapp_config.user_companyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_professionNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_professionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_professionNull()
            Me(Me.tableapp_config.user_professionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_nameNull()
            Me(Me.tableapp_config.user_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_address_line1Null() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_address_line1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_address_line1Null()
            Me(Me.tableapp_config.user_address_line1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_address_line2Null() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_address_line2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_address_line2Null()
            Me(Me.tableapp_config.user_address_line2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_address_zipcodeNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_address_zipcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_address_zipcodeNull()
            Me(Me.tableapp_config.user_address_zipcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_address_state_provinceNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_address_state_provinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_address_state_provinceNull()
            Me(Me.tableapp_config.user_address_state_provinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_address_countryNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_address_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_address_countryNull()
            Me(Me.tableapp_config.user_address_countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islast_invoice_nrNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.last_invoice_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlast_invoice_nrNull()
            Me(Me.tableapp_config.last_invoice_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_address_cityNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_address_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_address_cityNull()
            Me(Me.tableapp_config.user_address_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_comp_logoNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_comp_logoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_comp_logoNull()
            Me(Me.tableapp_config.user_comp_logoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_phonesNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_phonesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_phonesNull()
            Me(Me.tableapp_config.user_phonesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_faxNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_faxNull()
            Me(Me.tableapp_config.user_faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_websiteNull() As Boolean
            Return Me.IsNull(Me.tableapp_config.user_websiteColumn)
        End Function
        
    End Class
    
End Class
