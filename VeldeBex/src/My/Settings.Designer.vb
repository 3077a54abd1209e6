' My.Settings: the key that deleting an order or a cash movement asks for. The program's config file
' (VeldeBex.exe.config, applicationSettings section VeldeBex.My.MySettings) can replace its default.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("MCB")>
        Public ReadOnly Property Clave_Eliminar() As String
            Get
                Return CType(Me("Clave_Eliminar"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.VeldeBex.My.MySettings
            Get
                Return Global.VeldeBex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
