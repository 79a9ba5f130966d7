Namespace My

    'NOTE: This file is auto-generated; do not modify it directly. Every setting is user-scoped.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabLength() As Boolean
            Get
                Return CType(Me("vtabLength"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabLength") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabWeight() As Boolean
            Get
                Return CType(Me("vtabWeight"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabWeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabVolume_lq() As Boolean
            Get
                Return CType(Me("vtabVolume_lq"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabVolume_lq") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabVolume_dry() As Boolean
            Get
                Return CType(Me("vtabVolume_dry"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabVolume_dry") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabVolume_im() As Boolean
            Get
                Return CType(Me("vtabVolume_im"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabVolume_im") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabVolume_cu() As Boolean
            Get
                Return CType(Me("vtabVolume_cu"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabVolume_cu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabTemperature() As Boolean
            Get
                Return CType(Me("vtabTemperature"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabTemperature") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabComputer() As Boolean
            Get
                Return CType(Me("vtabComputer"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabComputer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabTime() As Boolean
            Get
                Return CType(Me("vtabTime"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabVelocity() As Boolean
            Get
                Return CType(Me("vtabVelocity"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabVelocity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabArea() As Boolean
            Get
                Return CType(Me("vtabArea"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabArea") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property vtabCustom() As Boolean
            Get
                Return CType(Me("vtabCustom"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("vtabCustom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AppVersion() As String
            Get
                Return CType(Me("AppVersion"), String)
            End Get
            Set(ByVal value As String)
                Me("AppVersion") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property InstallDate() As String
            Get
                Return CType(Me("InstallDate"), String)
            End Get
            Set(ByVal value As String)
                Me("InstallDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property CustomRatio1() As String
            Get
                Return CType(Me("CustomRatio1"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomRatio1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property CustomRatio2() As String
            Get
                Return CType(Me("CustomRatio2"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomRatio2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Formula() As String
            Get
                Return CType(Me("Formula"), String)
            End Get
            Set(ByVal value As String)
                Me("Formula") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.UnitConversionTool.My.MySettings
            Get
                Return Global.UnitConversionTool.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
