Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>De naam van de ingelogde gebruiker.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Gebruiker() As String
            Get
                Return CType(Me("Gebruiker"), String)
            End Get
            Set(value As String)
                Me("Gebruiker") = value
            End Set
        End Property

        ''' <summary>True als de ingelogde gebruiker een beheerder is.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Type() As Boolean
            Get
                Return CType(Me("Type"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Type") = value
            End Set
        End Property

        ''' <summary>Het adres van de favicon-dienst; getlogo zet de domeinnaam erachter.</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.google.com/s2/favicons?sz=16&domain=")>
        Public ReadOnly Property FaviconUrl() As String
            Get
                Return CType(Me("FaviconUrl"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.GARDELIN.My.MySettings
            Get
                Return Global.GARDELIN.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
