Option Strict On
Option Explicit On


Namespace My
    
    '''<summary>
    '''The program's settings. The compiled defaults are the addresses the code was written
    '''for; the shipped App.config points them at this machine.
    '''</summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        '''<summary>
        '''The local database, the same one as Login.connection2.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("port=3305;server=127.0.0.1;user id=root;database=syriria;SslMode=None")>  _
        Public ReadOnly Property syririalocalConnectionString() As String
            Get
                Return CType(Me("syririalocalConnectionString"),String)
            End Get
        End Property
        
        '''<summary>
        '''The central server's SSH host, which the forms also ping to tell whether they are online.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("203.0.113.10")>  _
        Public ReadOnly Property SshHost() As String
            Get
                Return CType(Me("SshHost"),String)
            End Get
        End Property
        
        '''<summary>
        '''The central database's address as the SSH host reaches it (the tunnel's far end).
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10.15.14.54")>  _
        Public ReadOnly Property CentralDbHost() As String
            Get
                Return CType(Me("CentralDbHost"),String)
            End Get
        End Property
        
        '''<summary>
        '''GetData's SSH account on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property GetDataSshUser() As String
            Get
                Return CType(Me("GetDataSshUser"),String)
            End Get
        End Property
        
        '''<summary>
        '''GetData's SSH password on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property GetDataSshPassword() As String
            Get
                Return CType(Me("GetDataSshPassword"),String)
            End Get
        End Property
        
        '''<summary>
        '''Login's SSH account on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property LoginSshUser() As String
            Get
                Return CType(Me("LoginSshUser"),String)
            End Get
        End Property
        
        '''<summary>
        '''Login's SSH password on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property LoginSshPassword() As String
            Get
                Return CType(Me("LoginSshPassword"),String)
            End Get
        End Property
        
        '''<summary>
        '''ReportLoading's SSH account on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property ReportLoadingSshUser() As String
            Get
                Return CType(Me("ReportLoadingSshUser"),String)
            End Get
        End Property
        
        '''<summary>
        '''ReportLoading's SSH password on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property ReportLoadingSshPassword() As String
            Get
                Return CType(Me("ReportLoadingSshPassword"),String)
            End Get
        End Property
        
        '''<summary>
        '''ReportOut's SSH account on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property ReportOutSshUser() As String
            Get
                Return CType(Me("ReportOutSshUser"),String)
            End Get
        End Property
        
        '''<summary>
        '''ReportOut's SSH password on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property ReportOutSshPassword() As String
            Get
                Return CType(Me("ReportOutSshPassword"),String)
            End Get
        End Property
        
        '''<summary>
        '''Revisi's SSH account on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property RevisiSshUser() As String
            Get
                Return CType(Me("RevisiSshUser"),String)
            End Get
        End Property
        
        '''<summary>
        '''Revisi's SSH password on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property RevisiSshPassword() As String
            Get
                Return CType(Me("RevisiSshPassword"),String)
            End Get
        End Property
        
        '''<summary>
        '''RevisiTiket's SSH account on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property RevisiTiketSshUser() As String
            Get
                Return CType(Me("RevisiTiketSshUser"),String)
            End Get
        End Property
        
        '''<summary>
        '''RevisiTiket's SSH password on the central server. It has no compiled default: App.config gives it.
        '''</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property RevisiTiketSshPassword() As String
            Get
                Return CType(Me("RevisiTiketSshPassword"),String)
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
        Friend ReadOnly Property Settings() As Global.SyriRia.My.MySettings
            Get
                Return Global.SyriRia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
