Namespace My

    ' The pages the four panes had open when the program last closed; Form1_Load reopens them.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.google.co.jp/")>
        Public Property url1() As String
            Get
                Return CType(Me("url1"), String)
            End Get
            Set(value As String)
                Me("url1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.google.co.jp/")>
        Public Property url2() As String
            Get
                Return CType(Me("url2"), String)
            End Get
            Set(value As String)
                Me("url2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.google.co.jp/")>
        Public Property url3() As String
            Get
                Return CType(Me("url3"), String)
            End Get
            Set(value As String)
                Me("url3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.google.co.jp/")>
        Public Property url4() As String
            Get
                Return CType(Me("url4"), String)
            End Get
            Set(value As String)
                Me("url4") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.WebBrowser4.My.MySettings
            Get
                Return Global.WebBrowser4.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
