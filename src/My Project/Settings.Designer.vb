Namespace My

    ''' <summary>
    ''' The program's user-scoped settings: the path of the file opened, and which save path the
    ''' next save takes (0 normal, 1 after Set Max).
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property opnedfile() As String
            Get
                Return CType(Me("opnedfile"), String)
            End Get
            Set(ByVal value As String)
                Me("opnedfile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property SaveType() As Integer
            Get
                Return CType(Me("SaveType"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SaveType") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.evleVik.My.MySettings
            Get
                Return Global.evleVik.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
