Namespace My

    ''' <summary>The launcher's settings: the applicationSettings in GarleTix.exe.config (src/App.config),
    ''' with the defaults below where that file leaves one out.</summary>
    Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' One shared instance, wrapped by Synchronized so that reads and writes of its values are
        ''' serialized across threads. Indexer writes, such as those LoginTests makes, change what
        ''' every later read returns.
        ''' </summary>
        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        ''' <summary>The admin account that login_admin checks.</summary>
        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("launcheradmin")>
        Public ReadOnly Property AdminUsername As String
            Get
                ' The indexer looks the value up by the property's name, so the string must match
                ' it exactly. CStr turns the stored object back into text.
                Return CStr(Me("AdminUsername"))
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSetting(), Global.System.Configuration.DefaultSettingValue("PASSWORD_PLACEHOLDER")>
        Public ReadOnly Property AdminPassword As String
            Get
                Return CStr(Me("AdminPassword"))
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty
        ''' <summary>
        ''' Returns the same Default instance, so My.Settings and MySettings.Default are one object.
        ''' </summary>
        Friend ReadOnly Property Settings As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
