Option Strict Off
Option Explicit On

Namespace dsMainTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class projectTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As System.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "project"
            tableMapping.ColumnMappings.Add("project_id", "project_id")
            tableMapping.ColumnMappings.Add("status_id", "status_id")
            tableMapping.ColumnMappings.Add("cust_id", "cust_id")
            tableMapping.ColumnMappings.Add("name", "name")
            tableMapping.ColumnMappings.Add("invoice_nr", "invoice_nr")
            tableMapping.ColumnMappings.Add("po_nr", "po_nr")
            tableMapping.ColumnMappings.Add("created_dt", "created_dt")
            tableMapping.ColumnMappings.Add("default_task_id", "default_task_id")
            tableMapping.ColumnMappings.Add("icon", "icon")
            tableMapping.ColumnMappings.Add("desc", "desc1")
            tableMapping.ColumnMappings.Add("desc2", "desc2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [project] WHERE (([project_id] = @Original_project_id))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_project_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "project_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO project"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (project_id, statu"& _
                "s_id, cust_id, name, [desc], invoice_nr, po_nr, created_dt, default_task_id, des"& _
                "c2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (@project_id, @stat"& _
                "us_id, @cust_id, @name, @desc, @invoice_nr, @po_nr, @created_dt, @default_task_id"& _
                ", @desc2)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@project_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "project_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@status_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "status_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@cust_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "cust_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@name"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@desc"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "desc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@invoice_nr"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "invoice_nr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@po_nr"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "po_nr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@created_dt"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "created_dt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@default_task_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "default_task_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@desc2"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "desc2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    project"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              status_id = @status_id, cu"& _
                "st_id = @cust_id, name = @name, [desc] = @desc, invoice_nr = @invoice_nr, po_nr ="& _
                " @po_nr, created_dt = @created_dt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _
                "    default_task_id = @default_task_id, desc2 = @desc2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (projec"& _
                "t_id = @Original_project_id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@status_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "status_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@cust_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "cust_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@name"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@desc"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "desc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@invoice_nr"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "invoice_nr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@po_nr"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "po_nr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@created_dt"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "created_dt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@default_task_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "default_task_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@desc2"
            param.DbType = System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "desc2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_project_id"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "project_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection
            Me._connection.ConnectionString = My.MySettings.Default.IDEOnlyConnString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(3) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     project.project_id, project.status_id, project.cust_id, project.name, proj"& _
                "ect.[desc], project.invoice_nr, project.po_nr, project.created_dt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _
                "               project.default_task_id, icon.icon, project.desc2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         "& _
                "project INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      project_status ON project.status_id = project_"& _
                "status.status_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      icon ON project_status.icon_id = i"& _
                "con.icon_id"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     project.project_id, project.status_id, project.cust_id, project.name, proj"& _
                "ect.[desc], project.invoice_nr, project.po_nr, project.created_dt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _
                "               project.default_task_id, icon.icon, project.desc2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         "& _
                "project INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      project_status ON project.status_id = project_"& _
                "status.status_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      icon ON project_status.icon_id = i"& _
                "con.icon_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (project.cust_id = @custId) AND (project.status_id <> "& _
                "5) AND (@statusFlag = 0) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (project.cust_id = @custId) AND (pro"& _
                "ject.status_id = 5) AND (@statusFlag = 1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (project.cust_id = @cu"& _
                "stId) AND (@statusFlag = 2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY project.created_dt"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@custId"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "cust_id"
            Me._commandCollection(1).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@statusFlag"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 1024
            param.SourceColumn = ""
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     project.project_id, project.status_id, project.cust_id, project.name, proj"& _
                "ect.[desc], project.invoice_nr, project.po_nr, project.created_dt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _
                "               project.default_task_id, icon.icon, project.desc2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         "& _
                "project INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      project_status ON project.status_id = project_"& _
                "status.status_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      icon ON project_status.icon_id = i"& _
                "con.icon_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (project.cust_id = @custId) AND (project.status_id = @"& _
                "statusId) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (project.cust_id = @custId) AND (@statusId = 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY pro"& _
                "ject.status_id, project.created_dt"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@custId"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "cust_id"
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@statusId"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "status_id"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New System.Data.SQLite.SQLiteCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     project.project_id, project.status_id, project.cust_id, '(' || customer.nam"& _
                "e || ') ' || project.name AS name, project.[desc], project.invoice_nr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _
                "               project.po_nr, project.created_dt, project.default_task_id, icon.icon, "& _
                "project.desc2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         project INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      proj"& _
                "ect_status ON project.status_id = project_status.status_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _
                "   icon ON project_status.icon_id = icon.icon_id INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _
                "       customer ON project.cust_id = customer.cust_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (project.status_id = @statu"& _
                "sId)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY name"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@statusId"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "status_id"
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsMain.projectDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsMain.projectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsMain.projectDataTable = New dsMain.projectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustIdStatusFlag(ByVal dataTable As dsMain.projectDataTable, ByVal custId As Long, ByVal statusFlag As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(custId,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(statusFlag,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCustIdStatusFlag(ByVal custId As Long, ByVal statusFlag As Long) As dsMain.projectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(custId,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(statusFlag,Long)
            Dim dataTable As dsMain.projectDataTable = New dsMain.projectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustIdStatusId(ByVal dataTable As dsMain.projectDataTable, ByVal custId As Long, ByVal statusId As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(custId,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(statusId,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByStatus(ByVal dataTable As dsMain.projectDataTable, ByVal statusId As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(statusId,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByStatus(ByVal statusId As Long) As dsMain.projectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(statusId,Long)
            Dim dataTable As dsMain.projectDataTable = New dsMain.projectDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsMain.projectDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsMain) As Integer
            Return Me.Adapter.Update(dataSet, "project")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
