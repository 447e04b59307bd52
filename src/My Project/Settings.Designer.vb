Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' Where the company database is: the SQL Server address (host,port) and the database name,
    ''' with the SQL login the program connects as.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1,14330")> _
        Public Property SERVER() As String
            Get
                Return CType(Me("SERVER"), String)
            End Get
            Set(ByVal value As String)
                Me("SERVER") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("CALVENEX")> _
        Public Property DATABASE() As String
            Get
                Return CType(Me("DATABASE"), String)
            End Get
            Set(ByVal value As String)
                Me("DATABASE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("calvenex")> _
        Public Property DBUSER() As String
            Get
                Return CType(Me("DBUSER"), String)
            End Get
            Set(ByVal value As String)
                Me("DBUSER") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DBPASSWORD() As String
            Get
                Return CType(Me("DBPASSWORD"), String)
            End Get
            Set(ByVal value As String)
                Me("DBPASSWORD") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Calvenex.My.MySettings
            Get
                Return Global.Calvenex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
