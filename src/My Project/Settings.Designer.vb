Namespace My
    ' 用户设置: Common.ReadConfig / SaveConfig 读写
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property 模块名称() As String
            Get
                Return CType(Me("模块名称"), String)
            End Get
            Set(ByVal value As String)
                Me("模块名称") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property 模块地址() As Byte
            Get
                Return CType(Me("模块地址"), Byte)
            End Get
            Set(ByVal value As Byte)
                Me("模块地址") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property 通讯方式() As String
            Get
                Return CType(Me("通讯方式"), String)
            End Get
            Set(ByVal value As String)
                Me("通讯方式") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property 工程师密码() As String
            Get
                Return CType(Me("工程师密码"), String)
            End Get
            Set(ByVal value As String)
                Me("工程师密码") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property 技术员密码() As String
            Get
                Return CType(Me("技术员密码"), String)
            End Get
            Set(ByVal value As String)
                Me("技术员密码") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property 技术员权限() As Byte
            Get
                Return CType(Me("技术员权限"), Byte)
            End Get
            Set(ByVal value As Byte)
                Me("技术员权限") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("255")> _
        Public Property 语言() As Byte
            Get
                Return CType(Me("语言"), Byte)
            End Get
            Set(ByVal value As Byte)
                Me("语言") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property 启动时检测更新() As Boolean
            Get
                Return CType(Me("启动时检测更新"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("启动时检测更新") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property 停止位() As Byte
            Get
                Return CType(Me("停止位"), Byte)
            End Get
            Set(ByVal value As Byte)
                Me("停止位") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8765/update.htm")> _
        Public ReadOnly Property 更新网址() As String
            Get
                Return CType(Me("更新网址"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.NorleNix.My.MySettings
            Get
                Return Global.NorleNix.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
