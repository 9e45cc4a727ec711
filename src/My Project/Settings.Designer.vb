' The project's settings (My.Settings): one user-scoped setting for each name that Form1 binds or reads.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SelectFile() As Boolean
            Get
                Return CType(Me("SelectFile"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SelectFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property SelectWeb() As Boolean
            Get
                Return CType(Me("SelectWeb"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SelectWeb") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Units_Inch() As Boolean
            Get
                Return CType(Me("Units_Inch"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Units_Inch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Units_mm() As Boolean
            Get
                Return CType(Me("Units_mm"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Units_mm") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property FileLocation() As String
            Get
                Return CType(Me("FileLocation"), String)
            End Get
            Set(ByVal value As String)
                Me("FileLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property WebLocation() As String
            Get
                Return CType(Me("WebLocation"), String)
            End Get
            Set(ByVal value As String)
                Me("WebLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("15")> _
        Public Property NumCol() As Integer
            Get
                Return CType(Me("NumCol"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NumCol") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("12")> _
        Public Property RainfallLocation() As Integer
            Get
                Return CType(Me("RainfallLocation"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("RainfallLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("15")> _
        Public Property EToLocation() As Integer
            Get
                Return CType(Me("EToLocation"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EToLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property EffectiveRate() As Integer
            Get
                Return CType(Me("EffectiveRate"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EffectiveRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Threshold() As Decimal
            Get
                Return CType(Me("Threshold"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Threshold") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property MaxETo() As Decimal
            Get
                Return CType(Me("MaxETo"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("MaxETo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property RainfallTodayExtra() As Decimal
            Get
                Return CType(Me("RainfallTodayExtra"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("RainfallTodayExtra") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToJAN() As Decimal
            Get
                Return CType(Me("EToJAN"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToJAN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToFEB() As Decimal
            Get
                Return CType(Me("EToFEB"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToFEB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToMAR() As Decimal
            Get
                Return CType(Me("EToMAR"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToMAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToAPR() As Decimal
            Get
                Return CType(Me("EToAPR"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToAPR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToMAY() As Decimal
            Get
                Return CType(Me("EToMAY"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToMAY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToJUN() As Decimal
            Get
                Return CType(Me("EToJUN"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToJUN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToJUL() As Decimal
            Get
                Return CType(Me("EToJUL"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToJUL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToAUG() As Decimal
            Get
                Return CType(Me("EToAUG"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToAUG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToSEP() As Decimal
            Get
                Return CType(Me("EToSEP"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToSEP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToOCT() As Decimal
            Get
                Return CType(Me("EToOCT"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToOCT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToNOV() As Decimal
            Get
                Return CType(Me("EToNOV"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToNOV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property EToDEC() As Decimal
            Get
                Return CType(Me("EToDEC"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("EToDEC") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.DorraRio.My.MySettings
            Get
                Return Global.DorraRio.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
