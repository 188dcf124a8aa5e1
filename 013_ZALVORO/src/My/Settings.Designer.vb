Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        ''' <summary>
        ''' Base address of the GPN services in production (environment 0); CGpnGen appends
        ''' "XRNImpl/XRNImplService" for service X.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/")>  _
        Public ReadOnly Property EnderecoServicosProducao() As String
            Get
                Return CType(Me("EnderecoServicosProducao"),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Base address of the GPN services in development (environment 1); CGpnGen appends
        ''' "XRNImpl/XRNImplService" for service X.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/")>  _
        Public ReadOnly Property EnderecoServicosDesenvolvimento() As String
            Get
                Return CType(Me("EnderecoServicosDesenvolvimento"),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Base address of the GPN services in acceptance (environment 2); CGpnGen appends
        ''' "XRNImpl/XRNImplService" for service X.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/")>  _
        Public ReadOnly Property EnderecoServicosHomologacao() As String
            Get
                Return CType(Me("EnderecoServicosHomologacao"),String)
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
        Friend ReadOnly Property Settings() As Global.ZALVORO.My.MySettings
            Get
                Return Global.ZALVORO.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
