Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property InitialProject() As System.Int64
            Get
                Return CType(Me("InitialProject"),System.Int64)
            End Get
            Set
                Me("InitialProject") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("323, 408")>  _
        Public Property fMainSize() As System.Drawing.Size
            Get
                Return CType(Me("fMainSize"),System.Drawing.Size)
            End Get
            Set
                Me("fMainSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")>  _
        Public Property fMainPos() As System.Drawing.Point
            Get
                Return CType(Me("fMainPos"),System.Drawing.Point)
            End Get
            Set
                Me("fMainPos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fBackupTargetFolder() As System.String
            Get
                Return CType(Me("fBackupTargetFolder"),System.String)
            End Get
            Set
                Me("fBackupTargetFolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property fProjectLastCustomer() As System.Int64
            Get
                Return CType(Me("fProjectLastCustomer"),System.Int64)
            End Get
            Set
                Me("fProjectLastCustomer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("183")>  _
        Public Property fProjectSplit1Distance() As System.Int32
            Get
                Return CType(Me("fProjectSplit1Distance"),System.Int32)
            End Get
            Set
                Me("fProjectSplit1Distance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("80")>  _
        Public Property fProjectSplit2Distance() As System.Int32
            Get
                Return CType(Me("fProjectSplit2Distance"),System.Int32)
            End Get
            Set
                Me("fProjectSplit2Distance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("231")>  _
        Public Property fProjectSplit3Distance() As System.Int32
            Get
                Return CType(Me("fProjectSplit3Distance"),System.Int32)
            End Get
            Set
                Me("fProjectSplit3Distance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("167")>  _
        Public Property fProjectSplit4Distance() As System.Int32
            Get
                Return CType(Me("fProjectSplit4Distance"),System.Int32)
            End Get
            Set
                Me("fProjectSplit4Distance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fProjectStatusFilter() As System.Int32
            Get
                Return CType(Me("fProjectStatusFilter"),System.Int32)
            End Get
            Set
                Me("fProjectStatusFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fReportBetweenDatesDateRange() As System.Int32
            Get
                Return CType(Me("fReportBetweenDatesDateRange"),System.Int32)
            End Get
            Set
                Me("fReportBetweenDatesDateRange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fReportBetweenDatesReport() As System.Int32
            Get
                Return CType(Me("fReportBetweenDatesReport"),System.Int32)
            End Get
            Set
                Me("fReportBetweenDatesReport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fDontShowMsg2() As System.Boolean
            Get
                Return CType(Me("fDontShowMsg2"),System.Boolean)
            End Get
            Set
                Me("fDontShowMsg2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fInvoicer2IncludeDays() As System.Boolean
            Get
                Return CType(Me("fInvoicer2IncludeDays"),System.Boolean)
            End Get
            Set
                Me("fInvoicer2IncludeDays") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fInvoicerNotes() As System.String
            Get
                Return CType(Me("fInvoicerNotes"),System.String)
            End Get
            Set
                Me("fInvoicerNotes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fInvoicerSavePDFInitialDir() As System.String
            Get
                Return CType(Me("fInvoicerSavePDFInitialDir"),System.String)
            End Get
            Set
                Me("fInvoicerSavePDFInitialDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fInvoicerShowTax1() As System.Boolean
            Get
                Return CType(Me("fInvoicerShowTax1"),System.Boolean)
            End Get
            Set
                Me("fInvoicerShowTax1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fInvoicerShowTax2() As System.Boolean
            Get
                Return CType(Me("fInvoicerShowTax2"),System.Boolean)
            End Get
            Set
                Me("fInvoicerShowTax2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Tax 1")>  _
        Public Property fInvoicerTaxName1() As System.String
            Get
                Return CType(Me("fInvoicerTaxName1"),System.String)
            End Get
            Set
                Me("fInvoicerTaxName1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Tax 2")>  _
        Public Property fInvoicerTaxName2() As System.String
            Get
                Return CType(Me("fInvoicerTaxName2"),System.String)
            End Get
            Set
                Me("fInvoicerTaxName2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fInvoicerTaxPercent1() As System.Decimal
            Get
                Return CType(Me("fInvoicerTaxPercent1"),System.Decimal)
            End Get
            Set
                Me("fInvoicerTaxPercent1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property fInvoicerTaxPercent2() As System.Decimal
            Get
                Return CType(Me("fInvoicerTaxPercent2"),System.Decimal)
            End Get
            Set
                Me("fInvoicerTaxPercent2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Due on receipt")>  _
        Public Property fInvoicerTerms() As System.String
            Get
                Return CType(Me("fInvoicerTerms"),System.String)
            End Get
            Set
                Me("fInvoicerTerms") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("data source=stt.db"),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)>  _
        Public ReadOnly Property IDEOnlyConnString() As System.String
            Get
                Return CType(Me("IDEOnlyConnString"),System.String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.stt.My.MySettings
            Get
                Return Global.stt.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
