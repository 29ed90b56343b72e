Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://codeload.github.com/sample-author/Caltevex-mibelia-Files/zip/master")>
        Public Property DLSource() As String
            Get
                Return CType(Me("DLSource"), String)
            End Get
            Set
                Me("DLSource") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("C:\R06\Caltevex-mibelia-Files.zip")>
        Public Property DLFile() As String
            Get
                Return CType(Me("DLFile"), String)
            End Get
            Set
                Me("DLFile") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("\Caltevex-mibelia-Files-master")>
        Public Property DesktopCheck() As String
            Get
                Return CType(Me("DesktopCheck"), String)
            End Get
            Set
                Me("DesktopCheck") = Value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1.0.0")>
        Public ReadOnly Property VersionNumber() As String
            Get
                Return CType(Me("VersionNumber"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.Dorsatra.My.MySettings
            Get
                Return Global.Dorsatra.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
