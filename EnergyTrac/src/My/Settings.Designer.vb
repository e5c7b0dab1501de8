Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local)\EnergyTrac;Initial Catalog=ET2000TS;Integrated Security=True")>  _
        Public ReadOnly Property ET2000TSConnectionString() As String
            Get
                Return CType(Me("ET2000TSConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Dsn=Belnerex;uid=ecommerce")>  _
        Public ReadOnly Property ConnectionString1() As String
            Get
                Return CType(Me("ConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("/q /ACTION=Install /FEATURES=SQLEngine /INSTANCENAME=EnergyTrac /SQLSVCACCOUNT=""NT"& _ 
            " AUTHORITY\SYSTEM""  /SQLSVCSTARTUPTYPE=Automatic /SQLSYSADMINACCOUNTS=""builtin\admi"& _ 
            "nistrators"" /AGTSVCACCOUNT=""NT AUTHORITY\SYSTEM"" /IACCEPTSQLSERVERLICENSETERMS /H"& _ 
            "IDECONSOLE /ADDCURRENTUSERASSQLADMIN")>  _
        Public ReadOnly Property winxp() As String
            Get
                Return CType(Me("winxp"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("/q /ACTION=Install /FEATURES=SQLEngine /INSTANCENAME=EnergyTrac /SQLSVCACCOUNT=""NT"& _ 
            " AUTHORITY\NETWORK SERVICE""  /SQLSVCSTARTUPTYPE=Automatic /SQLSYSADMINACCOUNTS=""bui"& _ 
            "ltin\administrators"" /AGTSVCACCOUNT=""NT AUTHORITY\NETWORK SERVICE"" /IACCEPTSQLSER"& _ 
            "VERLICENSETERMS /HIDECONSOLE /ADDCURRENTUSERASSQLADMIN")>  _
        Public ReadOnly Property Win7() As String
            Get
                Return CType(Me("Win7"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Energy_Trac.My.MySettings
            Get
                Return Global.Energy_Trac.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
