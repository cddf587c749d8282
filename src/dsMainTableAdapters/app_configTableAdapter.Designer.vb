Namespace dsMainTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class app_configTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "app_config"
            tableMapping.ColumnMappings.Add("configId", "configId")
            tableMapping.ColumnMappings.Add("last_backup_dt", "last_backup_dt")
            tableMapping.ColumnMappings.Add("installation_dt", "installation_dt")
            tableMapping.ColumnMappings.Add("timezone", "timezone")
            tableMapping.ColumnMappings.Add("last_run_dt", "last_run_dt")
            tableMapping.ColumnMappings.Add("last_internet_conn_dt", "last_internet_conn_dt")
            tableMapping.ColumnMappings.Add("dbversion", "dbversion")
            tableMapping.ColumnMappings.Add("user_company", "user_company")
            tableMapping.ColumnMappings.Add("user_profession", "user_profession")
            tableMapping.ColumnMappings.Add("user_name", "user_name")
            tableMapping.ColumnMappings.Add("user_address_line1", "user_address_line1")
            tableMapping.ColumnMappings.Add("user_address_line2", "user_address_line2")
            tableMapping.ColumnMappings.Add("user_address_city", "user_address_city")
            tableMapping.ColumnMappings.Add("user_address_zipcode", "user_address_zipcode")
            tableMapping.ColumnMappings.Add("user_address_state_province", "user_address_state_province")
            tableMapping.ColumnMappings.Add("user_address_country", "user_address_country")
            tableMapping.ColumnMappings.Add("last_invoice_nr", "last_invoice_nr")
            tableMapping.ColumnMappings.Add("user_comp_logo", "user_comp_logo")
            tableMapping.ColumnMappings.Add("user_phones", "user_phones")
            tableMapping.ColumnMappings.Add("user_fax", "user_fax")
            tableMapping.ColumnMappings.Add("user_website", "user_website")
            tableMapping.ColumnMappings.Add("user_email", "user_email")
            tableMapping.ColumnMappings.Add("trans_inv_invoice", "trans_inv_invoice")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_nr", "trans_inv_invoice_nr")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_dt", "trans_inv_invoice_dt")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_po", "trans_inv_invoice_po")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_terms", "trans_inv_invoice_terms")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_items", "trans_inv_invoice_items")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_qty", "trans_inv_invoice_qty")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_unit_price", "trans_inv_invoice_unit_price")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_amount", "trans_inv_invoice_amount")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_subtotal", "trans_inv_invoice_subtotal")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_total", "trans_inv_invoice_total")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_notes", "trans_inv_invoice_notes")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_page", "trans_inv_invoice_page")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_pageof", "trans_inv_invoice_pageof")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_bill_to", "trans_inv_invoice_bill_to")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_days", "trans_inv_invoice_days")
            tableMapping.ColumnMappings.Add("trans_inv_invoice_due_receipt", "trans_inv_invoice_due_receipt")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [app_config] WHERE (([configId] = @Original_configId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_configId"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "configId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [app_config] ([configId], [last_backup_dt], [installation_dt], [tim"& _ 
                "ezone], [last_run_dt], [last_internet_conn_dt], [dbversion], [user_company], [us"& _ 
                "er_profession], [user_name], [user_address_line1], [user_address_line2], [user_"& _ 
                "address_city], [user_address_zipcode], [user_address_state_province], [user_add"& _ 
                "ress_country], [last_invoice_nr], [user_comp_logo], [user_phones], [user_fax], "& _ 
                "[user_website], [user_email], [trans_inv_invoice], [trans_inv_invoice_nr], [tran"& _ 
                "s_inv_invoice_dt], [trans_inv_invoice_po], [trans_inv_invoice_terms], [trans_inv"& _ 
                "_invoice_items], [trans_inv_invoice_qty], [trans_inv_invoice_unit_price], [trans"& _ 
                "_inv_invoice_amount], [trans_inv_invoice_subtotal], [trans_inv_invoice_total], ["& _ 
                "trans_inv_invoice_notes], [trans_inv_invoice_page], [trans_inv_invoice_pageof], "& _ 
                "[trans_inv_invoice_bill_to], [trans_inv_invoice_days], [trans_inv_invoice_due_receipt]) VALUES (@configId, @last_backup_dt, @installation_d"& _ 
                "t, @timezone, @last_run_dt, @last_internet_conn_dt, @dbversion, @user_company, @"& _ 
                "user_profession, @user_name, @user_address_line1, @user_address_line2, @user_add"& _ 
                "ress_city, @user_address_zipcode, @user_address_state_province, @user_address_co"& _ 
                "untry, @last_invoice_nr, @user_comp_logo, @user_phones, @user_fax, @user_website"& _ 
                ", @user_email, @trans_inv_invoice, @trans_inv_invoice_nr, @trans_inv_invoice_dt,"& _ 
                " @trans_inv_invoice_po, @trans_inv_invoice_terms, @trans_inv_invoice_items, @tran"& _ 
                "s_inv_invoice_qty, @trans_inv_invoice_unit_price, @trans_inv_invoice_amount, @tr"& _ 
                "ans_inv_invoice_subtotal, @trans_inv_invoice_total, @trans_inv_invoice_notes, @t"& _ 
                "rans_inv_invoice_page, @trans_inv_invoice_pageof, @trans_inv_invoice_bill_to, @trans_inv_invoice_days, @trans_inv_invoice_due_receipt)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@configId"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "configId"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@last_backup_dt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "last_backup_dt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@installation_dt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "installation_dt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@timezone"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "timezone"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@last_run_dt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "last_run_dt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@last_internet_conn_dt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "last_internet_conn_dt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbversion"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "dbversion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_company"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_company"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_profession"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_profession"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_line1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_address_line1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_line2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_address_line2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_city"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_address_city"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_zipcode"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_address_zipcode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_state_province"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_address_state_province"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_country"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_address_country"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@last_invoice_nr"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "last_invoice_nr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_comp_logo"
            param.DbType = Global.System.Data.DbType.Binary
            param.DbType = Global.System.Data.DbType.Binary
            param.SourceColumn = "user_comp_logo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_phones"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_phones"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_fax"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_fax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_website"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_website"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_email"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "user_email"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_nr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_nr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_dt"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_dt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_po"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_po"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_terms"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_terms"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_items"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_items"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_qty"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_qty"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_unit_price"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_unit_price"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_amount"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_amount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_subtotal"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_subtotal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_total"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_total"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_notes"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_notes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_page"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_page"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_pageof"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_pageof"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_bill_to"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_bill_to"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_days"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_days"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_due_receipt"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "trans_inv_invoice_due_receipt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    app_config"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              configId = @configId, last_backup_dt = @la"& _ 
                "st_backup_dt, installation_dt = @installation_dt, timezone = @timezone, last_run"& _ 
                "_dt = @last_run_dt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      last_internet_conn_dt = @last_internet_co"& _ 
                "nn_dt, dbversion = @dbversion, user_company = @user_company, user_profession = @"& _ 
                "user_profession, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      user_name = @user_name, user_address_line1 = @"& _ 
                "user_address_line1, user_address_line2 = @user_address_line2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "user_address_city = @user_address_city, user_address_zipcode = @user_address_"& _ 
                "zipcode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      user_address_state_province = @user_address_state_"& _ 
                "province, user_address_country = @user_address_country, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "last_invoice_nr = @last_invoice_nr, user_comp_logo = @user_comp_logo, "& _ 
                "user_phones = @user_phones, user_fax = @user_fax, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "user_website = @user_website, user_email = @user_email, trans_inv_invoice = @tr"& _ 
                "ans_inv_invoice, trans_inv_invoice_nr = @trans_inv_invoice_nr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "trans_inv_invoice_dt = @trans_inv_invoice_dt, trans_inv_invoice_po = @tra"& _ 
                "ns_inv_invoice_po, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      trans_inv_invoice_terms = @trans_inv_invoice"& _ 
                "_terms, trans_inv_invoice_items = @trans_inv_invoice_items, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "trans_inv_invoice_qty = @trans_inv_invoice_qty, trans_inv_invoice_unit_pr"& _ 
                "ice = @trans_inv_invoice_unit_price, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      trans_inv_invoice_amount = @t"& _ 
                "rans_inv_invoice_amount, trans_inv_invoice_subtotal = @trans_inv_invoice_subtotal"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      trans_inv_invoice_total = @trans_inv_invoice_total, tr"& _ 
                "ans_inv_invoice_notes = @trans_inv_invoice_notes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      trans_inv"& _ 
                "_invoice_page = @trans_inv_invoice_page, trans_inv_invoice_pageof = @trans_inv_in"& _ 
                "voice_pageof, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      trans_inv_invoice_bill_to = @trans_inv_invoice_bi"& _ 
                "ll_to, trans_inv_invoice_days = @trans_inv_invoice_days, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      t"& _ 
                "rans_inv_invoice_due_receipt = @trans_inv_invoice_due_receipt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (confi"& _ 
                "gId = @Original_configId)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@configId"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "configId"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@last_backup_dt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "last_backup_dt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@installation_dt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "installation_dt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@timezone"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "timezone"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@last_run_dt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "last_run_dt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@last_internet_conn_dt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "last_internet_conn_dt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbversion"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 50
            param.SourceColumn = "dbversion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_company"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_company"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_profession"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_profession"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_name"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_line1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_address_line1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_line2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_address_line2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_city"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_address_city"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_zipcode"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_address_zipcode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_state_province"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_address_state_province"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_address_country"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_address_country"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@last_invoice_nr"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "last_invoice_nr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_comp_logo"
            param.DbType = Global.System.Data.DbType.Binary
            param.DbType = Global.System.Data.DbType.Binary
            param.Size = 2147483647
            param.SourceColumn = "user_comp_logo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_phones"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_phones"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_fax"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_fax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_website"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_website"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@user_email"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "user_email"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_nr"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_nr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_dt"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_dt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_po"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_po"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_terms"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_terms"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_items"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_items"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_qty"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_qty"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_unit_price"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_unit_price"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_amount"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_amount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_subtotal"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_subtotal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_total"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_total"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_notes"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_notes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_page"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_page"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_pageof"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_pageof"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_bill_to"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_bill_to"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_days"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_days"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@trans_inv_invoice_due_receipt"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "trans_inv_invoice_due_receipt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_configId"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "configId"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=C:\DEV\MTT\vs\stt3.0\SimpleTaskTimer\bin\Release\stt.db;Password=YOUR_DB_PASSWORD"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     configId, last_backup_dt, installation_dt, timezone, last_run_dt, last_i"& _ 
                "nternet_conn_dt, dbversion, user_company, user_profession, user_name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "user_address_line1, user_address_line2, user_address_city, user_address"& _ 
                "_zipcode, user_address_state_province, user_address_country, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "last_invoice_nr, user_comp_logo, user_phones, user_fax, user_website, use"& _ 
                "r_email, trans_inv_invoice, trans_inv_invoice_nr, trans_inv_invoice_dt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "trans_inv_invoice_po, trans_inv_invoice_terms, trans_inv_invoice_items, tr"& _ 
                "ans_inv_invoice_qty, trans_inv_invoice_unit_price, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "trans_inv_invoice_amount, trans_inv_invoice_subtotal, trans_inv_invoice_total, t"& _ 
                "rans_inv_invoice_notes, trans_inv_invoice_page, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      trans_inv_invoic"& _ 
                "e_pageof, trans_inv_invoice_bill_to, trans_inv_invoice_days, trans_inv_invoice_du"& _ 
                "e_receipt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         app_config"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsMain.app_configDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsMain.app_configDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsMain.app_configDataTable = New dsMain.app_configDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsMain.app_configDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsMain) As Integer
            Return Me.Adapter.Update(dataSet, "app_config")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
