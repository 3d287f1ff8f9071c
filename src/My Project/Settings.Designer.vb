Namespace My

    ' The language choice of Start, one user-scoped flag for each of its six buttons.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default]() As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property Rdbt1() As Boolean
            Get
                Return CType(Me("Rdbt1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Rdbt1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Rdbt2() As Boolean
            Get
                Return CType(Me("Rdbt2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Rdbt2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Rdbt3() As Boolean
            Get
                Return CType(Me("Rdbt3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Rdbt3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Rdbt4() As Boolean
            Get
                Return CType(Me("Rdbt4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Rdbt4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Rdbt5() As Boolean
            Get
                Return CType(Me("Rdbt5"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Rdbt5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Rdbt6() As Boolean
            Get
                Return CType(Me("Rdbt6"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Rdbt6") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.COLORsmart_Config_130.My.MySettings
            Get
                Return Global.COLORsmart_Config_130.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
