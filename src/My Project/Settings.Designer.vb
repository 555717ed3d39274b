Option Strict On
Option Explicit On

Namespace My
    
    ''' <summary>
    ''' The library's application settings (see Settings.settings). A host program may override
    ''' the service URL in the applicationSettings section of its own configuration file.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8080/Service.asmx")>  _
        Public ReadOnly Property ActualizarArchivos_wsActualizarBackoffice_Service() As String
            Get
                Return CType(Me("ActualizarArchivos_wsActualizarBackoffice_Service"),String)
            End Get
        End Property
    End Class
End Namespace
