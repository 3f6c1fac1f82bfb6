Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.数据库还原工具.My.MySettings
            Get
                Return Global.数据库还原工具.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
