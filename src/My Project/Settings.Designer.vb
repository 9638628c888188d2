' My.Settings, in the shape that the settings designer generates.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()>
        Public Property WindowLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("WindowLocation"), Global.System.Drawing.Point)
            End Get
            Set
                Me("WindowLocation") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()>
        Public Property WindowSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("WindowSize"), Global.System.Drawing.Size)
            End Get
            Set
                Me("WindowSize") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()>
        Public Property RecentFiles() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("RecentFiles"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("RecentFiles") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LicensNamn() As String
            Get
                Return CType(Me("LicensNamn"), String)
            End Get
            Set
                Me("LicensNamn") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LicensNyckel() As String
            Get
                Return CType(Me("LicensNyckel"), String)
            End Get
            Set
                Me("LicensNyckel") = Value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("support@synolor.example")>
        Public ReadOnly Property SupportEmail() As String
            Get
                Return CType(Me("SupportEmail"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8765/manual.html")>
        Public ReadOnly Property ManualUrl() As String
            Get
                Return CType(Me("ManualUrl"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.synolor.My.MySettings
            Get
                Return Global.synolor.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
