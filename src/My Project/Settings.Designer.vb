Namespace My
    'The program's user settings (Settings.settings), read in Form1_Load and saved by the Settings tab.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property TripleDES_Pass() As String
            Get
                Return CType(Me("TripleDES_Pass"), String)
            End Get
            Set
                Me("TripleDES_Pass") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ProgramStart() As Boolean
            Get
                Return CType(Me("ProgramStart"), Boolean)
            End Get
            Set
                Me("ProgramStart") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnonymousUsage() As Boolean
            Get
                Return CType(Me("AnonymousUsage"), Boolean)
            End Get
            Set
                Me("AnonymousUsage") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property KryptosUpdate() As Boolean
            Get
                Return CType(Me("KryptosUpdate"), Boolean)
            End Get
            Set
                Me("KryptosUpdate") = Value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Kryptos.My.MySettings
            Get
                Return Global.Kryptos.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
